' Holds one typed in-memory table, M_HtsTekiyogakuMeisaiMeisai, inside a typed DataSet, with typed
' table, row and row-event classes nested in it and the table keyed on JimushoID, NaibuID and
' MeisaiID. The DataSet either builds the fixed schema in InitClass or rebuilds it from a
' serialized schema or from read XML, and after each rebuild InitVars must run so the cached table
' field and the 25 cached column fields point at the live objects. Each typed row reads and writes
' its fields by the names of those cached columns. The table forwards row events as typed events
' carrying the row and its DataRowAction. Removing a table or relation calls SchemaChanged, which
' runs InitVars again.
Option Strict Off
Option Explicit On

Imports Jalnorex.Pap05.Framework.Library
Imports System.ComponentModel


Namespace Pap05.Hts.Data2025
'''<summary>
'''HtsTekiyogakuMeisaiMeisaiData のクラスです。
'''</summary>
<ToolboxItem(True), _
 DesignerCategoryAttribute("code"), _
 System.Serializable(), _
 System.Diagnostics.DebuggerStepThrough()> _
Public Class HtsTekiyogakuMeisaiMeisaiData
    Inherits DataSet

    '型付きデータセットのタイプ名
    Public Const TypeDataSetId As String = "HtsTekiyogakuMeisaiMeisaiData"


#Region "プライベートデータ変数"

    'テーブル変数
    Private tableM_HtsTekiyogakuMeisaiMeisai As M_HtsTekiyogakuMeisaiMeisaiDataTable

#End Region

    '''<summary>
    '''HtsTekiyogakuMeisaiMeisaiData のコンストラクタ
    '''</summary>
    Public Sub New()
        ' InitClass builds the table before the handlers below are attached, so adding the table
        ' does not reach SchemaChanged; SchemaChanged ignores additions anyway and acts only on
        ' removals.
        MyBase.New()

        '初期化
        InitClass()

        'スキーマ変更通知の取得
        Dim schemaChangedDelegate As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged

        '通知の追加
        AddHandler Me.Tables.CollectionChanged, schemaChangedDelegate
        ' Tables and Relations share one handler, so removing a relation also re-runs InitVars;
        ' that is harmless, because InitVars only re-reads the table field and its columns by
        ' name.
        AddHandler Me.Relations.CollectionChanged, schemaChangedDelegate
    End Sub

    '''<summary>
    '''HtsTekiyogakuMeisaiMeisaiData のコンストラクタ (シリアル化情報の取得）
    '''</summary>
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        ' Deserialization path: the stored XmlSchema value decides whether the schema is rebuilt
        ' from the stream or created fresh by InitClass. In both branches the row data is loaded
        ' afterwards by GetSerializationData, and the schema-change handlers are attached last.
        MyBase.New()

        '直列化されたデータの取得
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)

        ' When the stored schema value is Nothing, the else branch builds the fixed schema from
        ' InitClass instead of reading one.
        If Not strSchema Is Nothing Then

            'スキーマのデータ取得
            Dim ds As DataSet = New DataSet()
            ' The schema text is parsed into a scratch DataSet first, so that the typed table can
            ' be created from it by name and everything else merged into this instance afterwards.
            Dim schemaReader As System.Xml.XmlTextReader = New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema))
            ' With XmlResolver set to Nothing, the reader does not resolve external resources
            ' referenced from the schema text.
            schemaReader.XmlResolver = Nothing
            ds.ReadXmlSchema(schemaReader)

            '［M_HtsTekiyogakuMeisaiMeisai］テーブルの追加
            If (Not ds.Tables("M_HtsTekiyogakuMeisaiMeisai") Is Nothing) Then
                ' The typed table constructor used here copies only table-level settings and
                ' creates no columns; the columns arrive later through Merge. If the stored schema
                ' has no table of this name, nothing is added, and after InitVars the table field
                ' is Nothing.
                Me.Tables.Add(New M_HtsTekiyogakuMeisaiMeisaiDataTable(ds.Tables("M_HtsTekiyogakuMeisaiMeisai")))
            End If
            ' InitClass never runs in this branch, so every DataSet-level setting here, including
            ' the name and namespace used when writing XML, comes from the stored schema.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            ' EnforceConstraints taken from the stream decides whether the composite unique key on
            ' JimushoID, NaibuID and MeisaiID is checked as rows are loaded and added later.
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Merge with MissingSchemaAction.Add adds the stored columns to the still empty typed
            ' table and adds any other tables or relations the scratch DataSet holds;
            ' preserveChanges False lets incoming values win. InitVars must follow, or the column
            ' fields stay Nothing.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)

            '変数の初期化
            Me.InitVars()
        Else
            'DataSet本体の場合
            '初期化
            Me.InitClass()
        End If

        '直列化されたデータの取得
        Me.GetSerializationData(info, context)

        'スキーマ変更の通知作成
        Dim schemaChangedDelegate As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged

        '通知の追加
        AddHandler Me.Tables.CollectionChanged, schemaChangedDelegate
        ' The handlers are attached only after GetSerializationData, so loading the schema and
        ' data during deserialization never reaches SchemaChanged.
        AddHandler Me.Relations.CollectionChanged, schemaChangedDelegate
    End Sub


#Region "テーブグループプロパティ"

    '''<summary>
    '''M_HtsTekiyogakuMeisaiMeisaiプロパティの取得
    '''</summary>
    <BrowsableAttribute(False), _
     DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property M_HtsTekiyogakuMeisaiMeisai() As M_HtsTekiyogakuMeisaiMeisaiDataTable
        Get
            ' Returns the field that InitClass or InitVars set. It is Nothing when the current
            ' schema holds no table of this name, and it is only current if InitVars ran after the
            ' last rebuild of the Tables collection.
            Return Me.tableM_HtsTekiyogakuMeisaiMeisai
        End Get
    End Property


#End Region

#Region "メソッド"

    '''<summary>
    '''DataSet のコピーを作成します。
    '''</summary>
    Public Overrides Function Clone() As DataSet

        'クローンに設定
        Dim cln As HtsTekiyogakuMeisaiMeisaiData = CType(MyBase.Clone, HtsTekiyogakuMeisaiMeisaiData)

        '変数の初期化
        cln.InitVars()

        ' The base clone fills the new instance's Tables collection itself, so the clone's cached
        ' table field and column fields are re-read by name through InitVars before it is
        ' returned; the clone carries schema but no rows.
        Return cln
    End Function

    '''<summary>
    '''スキーマのシリアル化が必要かどうかを通知します。
    '''</summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        ' Returning False keeps the designer's code serializer from writing the Tables collection;
        ' the schema comes from InitClass at construction instead.
        Return False
    End Function

    '''<summary>
    '''スキーマのシリアル化が必要かどうかを通知します。
    '''</summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        ' Same for Relations; InitClass defines no relations, so there is nothing to write out.
        Return False
    End Function

    '''<summary>
    '''XML スキーマを読み込みます。
    '''</summary>
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As System.Xml.XmlReader)
        'データのリセット
        MyBase.Reset()

        'データの読み込み
        Dim ds As DataSet = New DataSet()
        ' The incoming XML is read into a scratch DataSet rather than into this one: MyBase.Reset
        ' has just emptied this instance, and the typed table is then recreated by name and the
        ' content merged in, the same steps as the deserialization constructor.
        ds.ReadXml(reader)

        ' If the XML carries no table of this name, no typed table is created, and InitVars at the
        ' end leaves the table field Nothing.
        If (Not ds.Tables("M_HtsTekiyogakuMeisaiMeisai") Is Nothing) Then
            Me.Tables.Add(New M_HtsTekiyogakuMeisaiMeisaiDataTable(ds.Tables("M_HtsTekiyogakuMeisaiMeisai")))
        End If
        ' Every DataSet-level setting carried by the XML replaces the one this instance had
        ' before, EnforceConstraints included, so a document that turns constraints off also
        ' switches off the key check.
        Me.DataSetName = ds.DataSetName
        Me.Prefix = ds.Prefix
        Me.Namespace = ds.Namespace
        Me.Locale = ds.Locale
        Me.CaseSensitive = ds.CaseSensitive
        Me.EnforceConstraints = ds.EnforceConstraints
        ' Merge with MissingSchemaAction.Add brings the XML's columns and rows into the recreated
        ' typed table and adds any extra tables the document holds.
        Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
        ' InitVars binds the column fields to the merged columns by name; a column absent from the
        ' XML leaves its field Nothing, and row properties that use that field then fail with a
        ' NullReferenceException.
        Me.InitVars()
    End Sub

    '''<summary>
    '''XML スキーマを作成します。
    '''</summary>
    Protected Overrides Function GetSchemaSerializable() As System.Xml.Schema.XmlSchema
        ' The schema is written into memory and read back as an XmlSchema object, without touching
        ' any file.
        Dim stream As System.IO.MemoryStream = New System.IO.MemoryStream()
        Me.WriteXmlSchema(New System.Xml.XmlTextWriter(stream, Nothing))
        ' Rewinding is required: after WriteXmlSchema the stream position is at its end, and
        ' reading from there would find no schema.
        stream.Position = 0
        ' With no validation handler passed, a schema error surfaces as an exception from
        ' XmlSchema.Read instead of being reported through a callback.
        Return System.Xml.Schema.XmlSchema.Read(New System.Xml.XmlTextReader(stream), Nothing)
    End Function

    '''<summary>
    '''変数の初期化
    '''</summary>
    Friend Sub InitVars()
        '［M_HtsTekiyogakuMeisaiMeisai］テーブル
        Me.tableM_HtsTekiyogakuMeisaiMeisai = CType(Me.Tables("M_HtsTekiyogakuMeisaiMeisai"), M_HtsTekiyogakuMeisaiMeisaiDataTable)
        ' This InitVars refreshes both levels, first the table field above and then the table's
        ' own column fields. A table registered under this name must be of the typed class or the
        ' CType above fails; when no such table exists, the field is Nothing and the column step
        ' is skipped.
        If (Not Me.tableM_HtsTekiyogakuMeisaiMeisai Is Nothing) Then
            Me.tableM_HtsTekiyogakuMeisaiMeisai.InitVars()
        End If
    End Sub

    '''<summary>
    '''HtsTekiyogakuMeisaiMeisaiDataの初期化
    '''</summary>
    Private Sub InitClass()
        '型付データセットのタイプ名
        Me.DataSetName = "HtsTekiyogakuMeisaiMeisaiData"
        '接頭辞の設定
        Me.Prefix = ""
        'ロケールの設定
        Me.Locale = New System.Globalization.CultureInfo("en-US")

        '大文字と小文字の区別の設定
        Me.CaseSensitive = False
        '制約の強化を指定
        Me.EnforceConstraints = True

        '［M_HtsTekiyogakuMeisaiMeisai］テーブルの生成
        Me.tableM_HtsTekiyogakuMeisaiMeisai = New M_HtsTekiyogakuMeisaiMeisaiDataTable()
        ' Fixed schema: en-US locale, case-insensitive comparison and enforced constraints, all
        ' inherited by the table. With CaseSensitive False, JimushoID values 'a01' and 'A01' count
        ' as the same key, so a row ('A01', 1, 1) is rejected when ('a01', 1, 1) already exists.
        Me.Tables.Add(Me.tableM_HtsTekiyogakuMeisaiMeisai)
    End Sub

    ''' <summary>
    ''' A ShouldSerialize method named after the table property that returns False tells the
    ''' designer not to write that property out as code.
    ''' </summary>
    Private Function ShouldSerializeM_HtsTekiyogakuMeisaiMeisai() As Boolean
        Return False
    End Function


    ''' <summary>
    ''' Acts only on removals: after a table or relation leaves the set, the cached table field
    ''' could still point at an object no longer in it, so InitVars re-reads it by name. Additions
    ''' leave the field unchanged.
    ''' </summary>
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars()
        End If
    End Sub

#End Region

#Region "デリゲート定義"

    '''<summary>
    '''[M_HtsTekiyogakuMeisaiMeisai]テーブルの行変更イベントを処理するメソッドを表します。
    '''</summary>
    Public Delegate Sub M_HtsTekiyogakuMeisaiMeisaiRowChangeEventHandler(ByVal sender As Object, ByVal e As M_HtsTekiyogakuMeisaiMeisaiRowChangeEvent)

#End Region

    '''<summary>
    '''M_HtsTekiyogakuMeisaiMeisaiDataTable　のクラスです。
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class M_HtsTekiyogakuMeisaiMeisaiDataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable

#Region "プライベートデータ変数"

        ''' <summary>
        ''' Column fields set by InitClass on a fresh table and refreshed by InitVars after clone or
        ''' merge; the row class reads each column's name through them on every property access, so
        ''' any of them left Nothing breaks the matching row property.
        ''' </summary>
        Private columnJimushoID As DataColumn
        Private columnNaibuID As DataColumn
        Private columnMeisaiID As DataColumn
        Private columnSochihoName As DataColumn
        Private columnTekiyojokoJoMae As DataColumn
        Private columnTekiyojokoJo As DataColumn
        Private columnTekiyojokoJoKo As DataColumn
        Private columnTekiyoJokoKo As DataColumn
        Private columnTekiyoJokoKoGo As DataColumn
        Private columnTekiyojokoGo As DataColumn
        Private columnTekiyojokoGoIko As DataColumn
        Private columnBeppyoName As DataColumn
        Private columnBeppyoNumber As DataColumn
        Private columnKobanName As DataColumn
        Private columnKubunNumber As DataColumn
        Private columnKubunNumberKbn As DataColumn
        Private columnTekiyogaku As DataColumn
        Private columnTekiyogakuKbn As DataColumn
        Private columnTenkiKbn As DataColumn
        Private columnTekiyoMeisaiID As DataColumn
        Private columnNaibuKubunNumber As DataColumn
        Private columnKubunNumberSub As DataColumn
        Private columnRowVersion As DataColumn
        Private columnLastUpdateUserID As DataColumn
        Private columnLastUpdateTime As DataColumn

#End Region

#Region "コンストラクタ"

        ''' <summary>
        ''' Fresh-table path: the base gets the table name and InitClass builds all 25 columns and
        ''' the key. The name must stay identical to the one the DataSet looks up in InitVars, the
        ''' deserialization constructor and ReadXmlSerializable.
        ''' </summary>
        Friend Sub New()
            MyBase.New("M_HtsTekiyogakuMeisaiMeisai")
            Me.InitClass()
        End Sub

        ''' <summary>
        ''' Settings-copy path used while rebuilding from a stored schema or read XML: no columns
        ''' are created, and the column fields stay Nothing until the DataSet merges columns in and
        ''' calls InitVars. The source table must belong to a DataSet, because its settings are
        ''' compared with table.DataSet.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            ' CaseSensitive, Locale and Namespace are copied only where the source table differs
            ' from its own DataSet; otherwise this table keeps inheriting from the DataSet it
            ' joins. Example: source DataSet and table both CaseSensitive False, so nothing is
            ' copied and the table follows its new owner.
            If table.CaseSensitive <> table.DataSet.CaseSensitive Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their text names, so 'en-US' against 'en-US' counts as equal
            ' and no locale is copied.
            If table.Locale.ToString <> table.DataSet.Locale.ToString Then
                Me.Locale = table.Locale
            End If
            If table.Namespace <> table.DataSet.Namespace Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix, MinimumCapacity and DisplayExpression are copied without any comparison.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub

#End Region

#Region "プロパティ"

        ''' <summary>
        ''' Same value as Rows.Count; rows marked Deleted but not yet accepted are still in Rows and
        ''' are counted.
        ''' </summary>
        <BrowsableAttribute(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        '列オブジェクトのプロパティ
        Friend ReadOnly Property JimushoIDColumn() As DataColumn
            Get
                ' The column accessors are Friend, so only code in this assembly reaches the
                ' DataColumn objects; each returns Nothing if InitVars found no column of that
                ' name.
                Return Me.columnJimushoID
            End Get
        End Property

        Friend ReadOnly Property NaibuIDColumn() As DataColumn
            Get
                ' Second part of the composite key, stored as Int32.
                Return Me.columnNaibuID
            End Get
        End Property

        Friend ReadOnly Property MeisaiIDColumn() As DataColumn
            Get
                ' Third and last key column; FindByJimushoIDNaibuIDMeisaiID expects its value in
                ' this last position.
                Return Me.columnMeisaiID
            End Get
        End Property

        Friend ReadOnly Property SochihoNameColumn() As DataColumn
            Get
                Return Me.columnSochihoName
            End Get
        End Property

        Friend ReadOnly Property TekiyojokoJoMaeColumn() As DataColumn
            Get
                Return Me.columnTekiyojokoJoMae
            End Get
        End Property

        Friend ReadOnly Property TekiyojokoJoColumn() As DataColumn
            Get
                Return Me.columnTekiyojokoJo
            End Get
        End Property

        Friend ReadOnly Property TekiyojokoJoKoColumn() As DataColumn
            Get
                Return Me.columnTekiyojokoJoKo
            End Get
        End Property

        Friend ReadOnly Property TekiyoJokoKoColumn() As DataColumn
            Get
                Return Me.columnTekiyoJokoKo
            End Get
        End Property

        Friend ReadOnly Property TekiyoJokoKoGoColumn() As DataColumn
            Get
                Return Me.columnTekiyoJokoKoGo
            End Get
        End Property

        Friend ReadOnly Property TekiyojokoGoColumn() As DataColumn
            Get
                Return Me.columnTekiyojokoGo
            End Get
        End Property

        Friend ReadOnly Property TekiyojokoGoIkoColumn() As DataColumn
            Get
                Return Me.columnTekiyojokoGoIko
            End Get
        End Property

        Friend ReadOnly Property BeppyoNameColumn() As DataColumn
            Get
                Return Me.columnBeppyoName
            End Get
        End Property

        Friend ReadOnly Property BeppyoNumberColumn() As DataColumn
            Get
                ' BeppyoNumber is stored as String, not as a number, so values compare as text
                ' under the DataSet's en-US, case-insensitive rules.
                Return Me.columnBeppyoNumber
            End Get
        End Property

        Friend ReadOnly Property KobanNameColumn() As DataColumn
            Get
                Return Me.columnKobanName
            End Get
        End Property

        Friend ReadOnly Property KubunNumberColumn() As DataColumn
            Get
                Return Me.columnKubunNumber
            End Get
        End Property

        Friend ReadOnly Property KubunNumberKbnColumn() As DataColumn
            Get
                Return Me.columnKubunNumberKbn
            End Get
        End Property

        Friend ReadOnly Property TekiyogakuColumn() As DataColumn
            Get
                ' The only Decimal column of the table; its row getter goes through
                ' NullReplace.NDec.
                Return Me.columnTekiyogaku
            End Get
        End Property

        Friend ReadOnly Property TekiyogakuKbnColumn() As DataColumn
            Get
                Return Me.columnTekiyogakuKbn
            End Get
        End Property

        Friend ReadOnly Property TenkiKbnColumn() As DataColumn
            Get
                Return Me.columnTenkiKbn
            End Get
        End Property

        Friend ReadOnly Property TekiyoMeisaiIDColumn() As DataColumn
            Get
                Return Me.columnTekiyoMeisaiID
            End Get
        End Property

        Friend ReadOnly Property NaibuKubunNumberColumn() As DataColumn
            Get
                Return Me.columnNaibuKubunNumber
            End Get
        End Property

        Friend ReadOnly Property KubunNumberSubColumn() As DataColumn
            Get
                Return Me.columnKubunNumberSub
            End Get
        End Property

        Friend ReadOnly Property RowVersionColumn() As DataColumn
            Get
                ' Returns the column marked ReadOnly in InitClass, which accepts a value only
                ' while a row is detached.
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
                ' Last of the 25 columns; its position matches the last element of the value array
                ' in AddM_HtsTekiyogakuMeisaiMeisaiRow.
                Return Me.columnLastUpdateTime
            End Get
        End Property


        '行オブジェクトのプロパティ
        Public Default ReadOnly Property Item(ByVal index As Integer) As M_HtsTekiyogakuMeisaiMeisaiRow
            Get
                ' Indexes Rows by position, not by key. The cast holds because NewRowFromBuilder
                ' makes every row of this table a typed row; an index outside 0 to Count - 1
                ' throws IndexOutOfRangeException from the row collection.
                Return CType(Me.Rows(index), M_HtsTekiyogakuMeisaiMeisaiRow)
            End Get
        End Property

#End Region

#Region "イベント"

        ''' <summary>
        ''' Each typed event is raised by the matching On override only after the base DataTable
        ''' event, and only when a handler is attached.
        ''' </summary>
        Public Event M_HtsTekiyogakuMeisaiMeisaiRowChanged As M_HtsTekiyogakuMeisaiMeisaiRowChangeEventHandler
        Public Event M_HtsTekiyogakuMeisaiMeisaiRowChanging As M_HtsTekiyogakuMeisaiMeisaiRowChangeEventHandler
        Public Event M_HtsTekiyogakuMeisaiMeisaiRowDeleted As M_HtsTekiyogakuMeisaiMeisaiRowChangeEventHandler
        Public Event M_HtsTekiyogakuMeisaiMeisaiRowDeleting As M_HtsTekiyogakuMeisaiMeisaiRowChangeEventHandler
#End Region

#Region "メソッド"

        ''' <summary>
        ''' Adds a row already built, normally one from NewM_HtsTekiyogakuMeisaiMeisaiRow; Rows.Add
        ''' refuses a row that already belongs to this or another table by throwing an
        ''' ArgumentException.
        ''' </summary>
        Public Overloads Sub AddM_HtsTekiyogakuMeisaiMeisaiRow(ByVal row As M_HtsTekiyogakuMeisaiMeisaiRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Creates, fills and adds a row in one call and returns the added row; the three key
        ''' parameters must be unique together, and JimushoID must not be Nothing.
        ''' </summary>
        Public Overloads Function AddM_HtsTekiyogakuMeisaiMeisaiRow(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal MeisaiID As Integer, ByVal SochihoName As String, ByVal TekiyojokoJoMae As String, ByVal TekiyojokoJo As String, ByVal TekiyojokoJoKo As String, ByVal TekiyoJokoKo As String, ByVal TekiyoJokoKoGo As String, ByVal TekiyojokoGo As String, ByVal TekiyojokoGoIko As String, ByVal BeppyoName As String, ByVal BeppyoNumber As String, ByVal KobanName As String, ByVal KubunNumber As String, ByVal KubunNumberKbn As Boolean, ByVal Tekiyogaku As Decimal, ByVal TekiyogakuKbn As Boolean, ByVal TenkiKbn As Boolean, ByVal TekiyoMeisaiID As Integer, ByVal NaibuKubunNumber As String, ByVal KubunNumberSub As Integer, ByVal RowVersion As Byte(), ByVal LastUpdateUserID As String, ByVal LastUpdateTime As DateTime) As M_HtsTekiyogakuMeisaiMeisaiRow

            ' NewRow goes through NewRowFromBuilder, so the cast to the typed row holds.
            Dim newM_HtsTekiyogakuMeisaiMeisaiRow As M_HtsTekiyogakuMeisaiMeisaiRow = CType(Me.NewRow, M_HtsTekiyogakuMeisaiMeisaiRow)

            ' ItemArray assigns by position, so this order must match the column order built in
            ' InitClass: element 0 goes to JimushoID, element 16 (Tekiyogaku) to the Decimal
            ' column, element 22 to RowVersion and element 24 to LastUpdateTime. Two entries of
            ' the same type swapped here would be stored in each other's columns without any
            ' error.
            Dim columnValuesArray As Object() = New Object() {JimushoID, NaibuID, MeisaiID, SochihoName, TekiyojokoJoMae, TekiyojokoJo, TekiyojokoJoKo, TekiyoJokoKo, TekiyoJokoKoGo, TekiyojokoGo, TekiyojokoGoIko, BeppyoName, BeppyoNumber, KobanName, KubunNumber, KubunNumberKbn, Tekiyogaku, TekiyogakuKbn, TenkiKbn, TekiyoMeisaiID, NaibuKubunNumber, KubunNumberSub, RowVersion, LastUpdateUserID, LastUpdateTime}
            ' The row is still detached at this point, so the ReadOnly RowVersion column accepts
            ' its value; after Rows.Add the same column refuses changes through the indexer.
            newM_HtsTekiyogakuMeisaiMeisaiRow.ItemArray = columnValuesArray
            ' While EnforceConstraints is True, as InitClass sets it, Rows.Add checks the
            ' composite key: a second row with the same JimushoID, NaibuID and MeisaiID raises
            ' ConstraintException and is not added.
            Me.Rows.Add(newM_HtsTekiyogakuMeisaiMeisaiRow)
            Return newM_HtsTekiyogakuMeisaiMeisaiRow
        End Function


        Public Function FindByJimushoIDNaibuIDMeisaiID(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal MeisaiID As Integer) As M_HtsTekiyogakuMeisaiMeisaiRow
            ' Uses the primary key set through the UniqueConstraint in InitClass, so the values go
            ' in key order JimushoID, NaibuID, MeisaiID. Returns Nothing when no row matches;
            ' JimushoID matches without regard to case, so 'A01' finds a row stored as 'a01'.
            Return CType(Me.Rows.Find(New Object() {JimushoID, NaibuID, MeisaiID}), M_HtsTekiyogakuMeisaiMeisaiRow)
        End Function

        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            ' Makes the table usable in For Each, yielding the typed rows; rows marked Deleted but
            ' not yet accepted are included, and reading their current values through the typed
            ' properties throws DeletedRowInaccessibleException.
            Return Me.Rows.GetEnumerator()
        End Function

        '''<summary>
        '''DataTable のコピーを作成します。
        '''</summary>
        Public Overrides Function Clone() As DataTable
            ' The base clone fills the instance from CreateInstance with its own copy of the
            ' columns, so InitVars rebinds the fields by name; the result holds schema only, no
            ' rows.
            Dim cln As M_HtsTekiyogakuMeisaiMeisaiDataTable = CType(MyBase.Clone, M_HtsTekiyogakuMeisaiMeisaiDataTable)
            cln.InitVars()
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As DataTable
            ' Base DataTable operations that need a new instance of this table, such as Clone, get
            ' it here, so they produce the typed class with typed rows.
            Return New M_HtsTekiyogakuMeisaiMeisaiDataTable()
        End Function

        Friend Sub InitVars()
            ' Binds each field to the column of the same name in the current collection; a missing
            ' name yields Nothing for that field instead of an error. The names must stay
            ' identical to those used in InitClass, since both the DataSet's InitVars and Clone
            ' depend on them.
            Me.columnJimushoID = MyBase.Columns("JimushoID")
            Me.columnNaibuID = MyBase.Columns("NaibuID")
            Me.columnMeisaiID = MyBase.Columns("MeisaiID")
            Me.columnSochihoName = MyBase.Columns("SochihoName")
            Me.columnTekiyojokoJoMae = MyBase.Columns("TekiyojokoJoMae")
            Me.columnTekiyojokoJo = MyBase.Columns("TekiyojokoJo")
            Me.columnTekiyojokoJoKo = MyBase.Columns("TekiyojokoJoKo")
            Me.columnTekiyoJokoKo = MyBase.Columns("TekiyoJokoKo")
            Me.columnTekiyoJokoKoGo = MyBase.Columns("TekiyoJokoKoGo")
            Me.columnTekiyojokoGo = MyBase.Columns("TekiyojokoGo")
            Me.columnTekiyojokoGoIko = MyBase.Columns("TekiyojokoGoIko")
            Me.columnBeppyoName = MyBase.Columns("BeppyoName")
            Me.columnBeppyoNumber = MyBase.Columns("BeppyoNumber")
            Me.columnKobanName = MyBase.Columns("KobanName")
            Me.columnKubunNumber = MyBase.Columns("KubunNumber")
            Me.columnKubunNumberKbn = MyBase.Columns("KubunNumberKbn")
            Me.columnTekiyogaku = MyBase.Columns("Tekiyogaku")
            Me.columnTekiyogakuKbn = MyBase.Columns("TekiyogakuKbn")
            Me.columnTenkiKbn = MyBase.Columns("TenkiKbn")
            Me.columnTekiyoMeisaiID = MyBase.Columns("TekiyoMeisaiID")
            Me.columnNaibuKubunNumber = MyBase.Columns("NaibuKubunNumber")
            Me.columnKubunNumberSub = MyBase.Columns("KubunNumberSub")
            Me.columnRowVersion = MyBase.Columns("RowVersion")
            Me.columnLastUpdateUserID = MyBase.Columns("LastUpdateUserID")
            Me.columnLastUpdateTime = MyBase.Columns("LastUpdateTime")
        End Sub

        Private Sub InitClass()
            ' Builds the fixed schema in this order, which defines the ItemArray positions used by
            ' AddM_HtsTekiyogakuMeisaiMeisaiRow; every column is mapped as an XML element and has
            ' no expression.
            Me.columnJimushoID = New DataColumn("JimushoID", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJimushoID)
            Me.columnNaibuID = New DataColumn("NaibuID", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNaibuID)
            Me.columnMeisaiID = New DataColumn("MeisaiID", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMeisaiID)
            Me.columnSochihoName = New DataColumn("SochihoName", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSochihoName)
            Me.columnTekiyojokoJoMae = New DataColumn("TekiyojokoJoMae", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTekiyojokoJoMae)
            Me.columnTekiyojokoJo = New DataColumn("TekiyojokoJo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTekiyojokoJo)
            Me.columnTekiyojokoJoKo = New DataColumn("TekiyojokoJoKo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTekiyojokoJoKo)
            Me.columnTekiyoJokoKo = New DataColumn("TekiyoJokoKo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTekiyoJokoKo)
            Me.columnTekiyoJokoKoGo = New DataColumn("TekiyoJokoKoGo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTekiyoJokoKoGo)
            Me.columnTekiyojokoGo = New DataColumn("TekiyojokoGo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTekiyojokoGo)
            Me.columnTekiyojokoGoIko = New DataColumn("TekiyojokoGoIko", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTekiyojokoGoIko)
            Me.columnBeppyoName = New DataColumn("BeppyoName", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBeppyoName)
            Me.columnBeppyoNumber = New DataColumn("BeppyoNumber", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBeppyoNumber)
            Me.columnKobanName = New DataColumn("KobanName", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKobanName)
            Me.columnKubunNumber = New DataColumn("KubunNumber", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKubunNumber)
            Me.columnKubunNumberKbn = New DataColumn("KubunNumberKbn", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKubunNumberKbn)
            Me.columnTekiyogaku = New DataColumn("Tekiyogaku", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTekiyogaku)
            Me.columnTekiyogakuKbn = New DataColumn("TekiyogakuKbn", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTekiyogakuKbn)
            Me.columnTenkiKbn = New DataColumn("TenkiKbn", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTenkiKbn)
            Me.columnTekiyoMeisaiID = New DataColumn("TekiyoMeisaiID", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTekiyoMeisaiID)
            Me.columnNaibuKubunNumber = New DataColumn("NaibuKubunNumber", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNaibuKubunNumber)
            Me.columnKubunNumberSub = New DataColumn("KubunNumberSub", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKubunNumberSub)
            ' The RowVersion column holds a Byte array object; DataTable compares such values by
            ' reference, not by content.
            Me.columnRowVersion = New DataColumn("RowVersion", GetType(System.Byte()), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRowVersion)
            Me.columnLastUpdateUserID = New DataColumn("LastUpdateUserID", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdateUserID)
            Me.columnLastUpdateTime = New DataColumn("LastUpdateTime", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdateTime)
            ' Passing True makes this unique constraint the table's primary key, which is what
            ' Rows.Find in FindByJimushoIDNaibuIDMeisaiID needs. Example: rows ('J1', 1, 1) and
            ' ('J1', 1, 2) coexist, while a second ('J1', 1, 1) is rejected.
            Me.Constraints.Add(New UniqueConstraint("HtsTekiyogakuMeisaiMeisaiDataKey1", New DataColumn() {Me.columnJimushoID, Me.columnNaibuID, Me.columnMeisaiID}, True))
            ' The key columns refuse DBNull; every other column keeps the default that allows it,
            ' and the row class offers IsNull and SetNull methods for each of those.
            Me.columnJimushoID.AllowDBNull = False
            Me.columnNaibuID.AllowDBNull = False
            Me.columnMeisaiID.AllowDBNull = False
            ' ReadOnly still lets a value be placed while a row is detached, but blocks changes
            ' through the indexer once the row is in the table.
            Me.columnRowVersion.ReadOnly = True
        End Sub

        '行オブジェクトの作成メソッド
        Public Function NewM_HtsTekiyogakuMeisaiMeisaiRow() As M_HtsTekiyogakuMeisaiMeisaiRow
            ' Creates a detached typed row with this table's columns and defaults; it is not in
            ' Rows until AddM_HtsTekiyogakuMeisaiMeisaiRow or Rows.Add is called.
            Return CType(Me.NewRow, M_HtsTekiyogakuMeisaiMeisaiRow)
        End Function

        '行オブジェクトの生成メソッド
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' Every row this table creates is built here, which is what makes the casts to
            ' M_HtsTekiyogakuMeisaiMeisaiRow in this class and in the row events hold.
            Return New M_HtsTekiyogakuMeisaiMeisaiRow(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            ' Tells the base table which row class to use for the row arrays it creates, for
            ' example the result of Select.
            Return GetType(M_HtsTekiyogakuMeisaiMeisaiRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As System.Data.DataRowChangeEventArgs)
            ' The base event fires first, then the typed one; testing the event's hidden backing
            ' field for Nothing skips building event arguments when no handler is attached.
            MyBase.OnRowChanged(e)
            If (Not Me.M_HtsTekiyogakuMeisaiMeisaiRowChangedEvent Is Nothing) Then
                RaiseEvent M_HtsTekiyogakuMeisaiMeisaiRowChanged(Me, New M_HtsTekiyogakuMeisaiMeisaiRowChangeEvent(CType(e.Row, M_HtsTekiyogakuMeisaiMeisaiRow), e.Action))
            End If
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As System.Data.DataRowChangeEventArgs)
            ' Changing fires before the change takes effect; an exception thrown by a handler
            ' propagates out of the row operation that caused it.
            MyBase.OnRowChanging(e)
            If (Not Me.M_HtsTekiyogakuMeisaiMeisaiRowChangingEvent Is Nothing) Then
                RaiseEvent M_HtsTekiyogakuMeisaiMeisaiRowChanging(Me, New M_HtsTekiyogakuMeisaiMeisaiRowChangeEvent(CType(e.Row, M_HtsTekiyogakuMeisaiMeisaiRow), e.Action))
            End If
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As System.Data.DataRowChangeEventArgs)
            ' Deleted fires after Delete; the row passed on is then in the Deleted state and its
            ' current values can no longer be read.
            MyBase.OnRowDeleted(e)
            If (Not Me.M_HtsTekiyogakuMeisaiMeisaiRowDeletedEvent Is Nothing) Then
                RaiseEvent M_HtsTekiyogakuMeisaiMeisaiRowDeleted(Me, New M_HtsTekiyogakuMeisaiMeisaiRowChangeEvent(CType(e.Row, M_HtsTekiyogakuMeisaiMeisaiRow), e.Action))
            End If
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As System.Data.DataRowChangeEventArgs)
            ' Deleting fires before the row is marked deleted, while its current values can still
            ' be read.
            MyBase.OnRowDeleting(e)
            If (Not Me.M_HtsTekiyogakuMeisaiMeisaiRowDeletingEvent Is Nothing) Then
                RaiseEvent M_HtsTekiyogakuMeisaiMeisaiRowDeleting(Me, New M_HtsTekiyogakuMeisaiMeisaiRowChangeEvent(CType(e.Row, M_HtsTekiyogakuMeisaiMeisaiRow), e.Action))
            End If
        End Sub

        Public Sub RemoveM_HtsTekiyogakuMeisaiMeisaiRow(ByVal row As M_HtsTekiyogakuMeisaiMeisaiRow)
            ' Rows.Remove takes the row out of the collection at once, whereas Delete only marks
            ' it until AcceptChanges; a removed row is no longer reported to code that looks for
            ' deleted rows.
            Me.Rows.Remove(row)
        End Sub


#End Region

    End Class

    '''<summary>
    '''行にアクセスしてカスタマイズするための関数が用意されたDataRowクラスです。
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class M_HtsTekiyogakuMeisaiMeisaiRow
        Inherits DataRow

#Region "プライベートデータ変数"

        ''' <summary>
        ''' Owning table cached at construction; every property reaches its column through it and
        ''' looks the value up by the column's name.
        ''' </summary>
        Private tableM_HtsTekiyogakuMeisaiMeisai As M_HtsTekiyogakuMeisaiMeisaiDataTable

#End Region

#Region "コンストラクタ"

        '''<summary>
        '''M_HtsTekiyogakuMeisaiMeisaiRow のコンストラクタ
        '''</summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' The builder comes from this table's NewRowFromBuilder, so Me.Table is of the typed
            ' class when this cast runs.
            Me.tableM_HtsTekiyogakuMeisaiMeisai = CType(Me.Table, M_HtsTekiyogakuMeisaiMeisaiDataTable)
        End Sub

#End Region

#Region "プロパティ"

        'JimushoID:
        '      型: String
        '       規制: Unique, AllowDBNull = false
        Public Property NJimushoID() As Object
            Get
                ' Properties whose names start with N return the raw stored object, DBNull
                ' included, with no conversion; their setters store the given object as it is, so
                ' they can also write DBNull.Value.
                Return Me(Me.tableM_HtsTekiyogakuMeisaiMeisai.JimushoIDColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableM_HtsTekiyogakuMeisaiMeisai.JimushoIDColumn.ColumnName) = Value
            End Set
        End Property

        Public Property JimushoID() As String
            Get
                ' The key getter has no Try block, unlike the nullable columns; the column cannot
                ' hold DBNull once the row is in the table, and the value is passed through
                ' NullReplace.NStr.
                Return NullReplace.NStr(Me(Me.tableM_HtsTekiyogakuMeisaiMeisai.JimushoIDColumn.ColumnName))
            End Get
            Set(ByVal Value As String)
                ' Changing a key value on a row already in the table is checked against the
                ' composite key; a duplicate raises ConstraintException and the old value stays.
                Me(Me.tableM_HtsTekiyogakuMeisaiMeisai.JimushoIDColumn.ColumnName) = Value
            End Set
        End Property


        'NaibuID:
        '      型: Integer
        '       規制: Unique, AllowDBNull = false
        Public Property NNaibuID() As Object
            Get
                Return Me(Me.tableM_HtsTekiyogakuMeisaiMeisai.NaibuIDColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableM_HtsTekiyogakuMeisaiMeisai.NaibuIDColumn.ColumnName) = Value
            End Set
        End Property

        Public Property NaibuID() As Integer
            Get
                ' Second key column, read through NullReplace.NInt and returned as a plain
                ' Integer.
                Return NullReplace.NInt(Me(Me.tableM_HtsTekiyogakuMeisaiMeisai.NaibuIDColumn.ColumnName))
            End Get
            Set(ByVal Value As Integer)
                Me(Me.tableM_HtsTekiyogakuMeisaiMeisai.NaibuIDColumn.ColumnName) = Value
            End Set
        End Property


        'MeisaiID:
        '      型: Integer
        '       規制: Unique, AllowDBNull = false
        Public Property NMeisaiID() As Object
            Get
                Return Me(Me.tableM_HtsTekiyogakuMeisaiMeisai.MeisaiIDColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableM_HtsTekiyogakuMeisaiMeisai.MeisaiIDColumn.ColumnName) = Value
            End Set
        End Property

        Public Property MeisaiID() As Integer
            Get
                Return NullReplace.NInt(Me(Me.tableM_HtsTekiyogakuMeisaiMeisai.MeisaiIDColumn.ColumnName))
            End Get
            Set(ByVal Value As Integer)
                ' Setting MeisaiID on an added row re-checks the key; for example, changing ('J1',
                ' 1, 2) to MeisaiID 1 fails when ('J1', 1, 1) exists.
                Me(Me.tableM_HtsTekiyogakuMeisaiMeisai.MeisaiIDColumn.ColumnName) = Value
            End Set
        End Property


        'SochihoName:
        '      型: String
        '       規制: AllowDBNull = true
        Public Property NSochihoName() As Object
            Get
                Return Me(Me.tableM_HtsTekiyogakuMeisaiMeisai.SochihoNameColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableM_HtsTekiyogakuMeisaiMeisai.SochihoNameColumn.ColumnName) = Value
            End Set
        End Property


        Public Property SochihoName() As String
            Get
                Try
                    ' Only an InvalidCastException from this read is caught and rethrown as
                    ' StrongTypingException with the original as inner exception; any other
                    ' exception passes through unchanged. To tell a stored DBNull apart from a
                    ' converted value, check IsSochihoNameNull first.
                    Return NullReplace.NStr(Me(Me.tableM_HtsTekiyogakuMeisaiMeisai.SochihoNameColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("?l?? DBNull ???????A?擾????????B", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableM_HtsTekiyogakuMeisaiMeisai.SochihoNameColumn.ColumnName) = Value
            End Set
        End Property

        'TekiyojokoJoMae:
        '      型: String
        '       規制: AllowDBNull = true
        Public Property NTekiyojokoJoMae() As Object
            Get
                Return Me(Me.tableM_HtsTekiyogakuMeisaiMeisai.TekiyojokoJoMaeColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableM_HtsTekiyogakuMeisaiMeisai.TekiyojokoJoMaeColumn.ColumnName) = Value
            End Set
        End Property


        Public Property TekiyojokoJoMae() As String
            Get
                Try
                    ' Same pattern as SochihoName: the value goes through NullReplace.NStr, and
                    ' IsTekiyojokoJoMaeNull is the test for DBNull.
                    Return NullReplace.NStr(Me(Me.tableM_HtsTekiyogakuMeisaiMeisai.TekiyojokoJoMaeColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("?l?? DBNull ???????A?擾????????B", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableM_HtsTekiyogakuMeisaiMeisai.TekiyojokoJoMaeColumn.ColumnName) = Value
            End Set
        End Property

        'TekiyojokoJo:
        '      型: String
        '       規制: AllowDBNull = true
        Public Property NTekiyojokoJo() As Object
            Get
                Return Me(Me.tableM_HtsTekiyogakuMeisaiMeisai.TekiyojokoJoColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableM_HtsTekiyogakuMeisaiMeisai.TekiyojokoJoColumn.ColumnName) = Value
            End Set
        End Property


        Public Property TekiyojokoJo() As String
            Get
                Try
                    ' String read through NullReplace.NStr; only an InvalidCastException is
                    ' rewrapped here.
                    Return NullReplace.NStr(Me(Me.tableM_HtsTekiyogakuMeisaiMeisai.TekiyojokoJoColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("?l?? DBNull ???????A?擾????????B", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableM_HtsTekiyogakuMeisaiMeisai.TekiyojokoJoColumn.ColumnName) = Value
            End Set
        End Property

        'TekiyojokoJoKo:
        '      型: String
        '       規制: AllowDBNull = true
        Public Property NTekiyojokoJoKo() As Object
            Get
                Return Me(Me.tableM_HtsTekiyogakuMeisaiMeisai.TekiyojokoJoKoColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableM_HtsTekiyogakuMeisaiMeisai.TekiyojokoJoKoColumn.ColumnName) = Value
            End Set
        End Property


        Public Property TekiyojokoJoKo() As String
            Get
                Try
                    ' Same conversion and rewrapping as the other String columns; check
                    ' IsTekiyojokoJoKoNull to detect DBNull.
                    Return NullReplace.NStr(Me(Me.tableM_HtsTekiyogakuMeisaiMeisai.TekiyojokoJoKoColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("?l?? DBNull ???????A?擾????????B", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableM_HtsTekiyogakuMeisaiMeisai.TekiyojokoJoKoColumn.ColumnName) = Value
            End Set
        End Property

        'TekiyoJokoKo:
        '      型: String
        '       規制: AllowDBNull = true
        Public Property NTekiyoJokoKo() As Object
            Get
                Return Me(Me.tableM_HtsTekiyogakuMeisaiMeisai.TekiyoJokoKoColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableM_HtsTekiyogakuMeisaiMeisai.TekiyoJokoKoColumn.ColumnName) = Value
            End Set
        End Property


        Public Property TekiyoJokoKo() As String
            Get
                Try
                    ' String column; its own DBNull test is IsTekiyoJokoKoNull.
                    Return NullReplace.NStr(Me(Me.tableM_HtsTekiyogakuMeisaiMeisai.TekiyoJokoKoColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("?l?? DBNull ???????A?擾????????B", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableM_HtsTekiyogakuMeisaiMeisai.TekiyoJokoKoColumn.ColumnName) = Value
            End Set
        End Property

        'TekiyoJokoKoGo:
        '      型: String
        '       規制: AllowDBNull = true
        Public Property NTekiyoJokoKoGo() As Object
            Get
                Return Me(Me.tableM_HtsTekiyogakuMeisaiMeisai.TekiyoJokoKoGoColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableM_HtsTekiyogakuMeisaiMeisai.TekiyoJokoKoGoColumn.ColumnName) = Value
            End Set
        End Property


        Public Property TekiyoJokoKoGo() As String
            Get
                Try
                    ' String column; its own DBNull test is IsTekiyoJokoKoGoNull.
                    Return NullReplace.NStr(Me(Me.tableM_HtsTekiyogakuMeisaiMeisai.TekiyoJokoKoGoColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("?l?? DBNull ???????A?擾????????B", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableM_HtsTekiyogakuMeisaiMeisai.TekiyoJokoKoGoColumn.ColumnName) = Value
            End Set
        End Property

        'TekiyojokoGo:
        '      型: String
        '       規制: AllowDBNull = true
        Public Property NTekiyojokoGo() As Object
            Get
                Return Me(Me.tableM_HtsTekiyogakuMeisaiMeisai.TekiyojokoGoColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableM_HtsTekiyogakuMeisaiMeisai.TekiyojokoGoColumn.ColumnName) = Value
            End Set
        End Property


        Public Property TekiyojokoGo() As String
            Get
                Try
                    ' String column; its own DBNull test is IsTekiyojokoGoNull.
                    Return NullReplace.NStr(Me(Me.tableM_HtsTekiyogakuMeisaiMeisai.TekiyojokoGoColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("?l?? DBNull ???????A?擾????????B", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableM_HtsTekiyogakuMeisaiMeisai.TekiyojokoGoColumn.ColumnName) = Value
            End Set
        End Property

        'TekiyojokoGoIko:
        '      型: String
        '       規制: AllowDBNull = true
        Public Property NTekiyojokoGoIko() As Object
            Get
                Return Me(Me.tableM_HtsTekiyogakuMeisaiMeisai.TekiyojokoGoIkoColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableM_HtsTekiyogakuMeisaiMeisai.TekiyojokoGoIkoColumn.ColumnName) = Value
            End Set
        End Property


        Public Property TekiyojokoGoIko() As String
            Get
                Try
                    ' String column; its own DBNull test is IsTekiyojokoGoIkoNull.
                    Return NullReplace.NStr(Me(Me.tableM_HtsTekiyogakuMeisaiMeisai.TekiyojokoGoIkoColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("?l?? DBNull ???????A?擾????????B", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableM_HtsTekiyogakuMeisaiMeisai.TekiyojokoGoIkoColumn.ColumnName) = Value
            End Set
        End Property

        'BeppyoName:
        '      型: String
        '       規制: AllowDBNull = true
        Public Property NBeppyoName() As Object
            Get
                Return Me(Me.tableM_HtsTekiyogakuMeisaiMeisai.BeppyoNameColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableM_HtsTekiyogakuMeisaiMeisai.BeppyoNameColumn.ColumnName) = Value
            End Set
        End Property


        Public Property BeppyoName() As String
            Get
                Try
                    ' String column; its own DBNull test is IsBeppyoNameNull.
                    Return NullReplace.NStr(Me(Me.tableM_HtsTekiyogakuMeisaiMeisai.BeppyoNameColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("?l?? DBNull ???????A?擾????????B", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableM_HtsTekiyogakuMeisaiMeisai.BeppyoNameColumn.ColumnName) = Value
            End Set
        End Property

        'BeppyoNumber:
        '      型: String
        '       規制: AllowDBNull = true
        Public Property NBeppyoNumber() As Object
            Get
                Return Me(Me.tableM_HtsTekiyogakuMeisaiMeisai.BeppyoNumberColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableM_HtsTekiyogakuMeisaiMeisai.BeppyoNumberColumn.ColumnName) = Value
            End Set
        End Property


        Public Property BeppyoNumber() As String
            Get
                Try
                    ' Returned as text through NullReplace.NStr, never parsed into a number here.
                    Return NullReplace.NStr(Me(Me.tableM_HtsTekiyogakuMeisaiMeisai.BeppyoNumberColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("?l?? DBNull ???????A?擾????????B", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableM_HtsTekiyogakuMeisaiMeisai.BeppyoNumberColumn.ColumnName) = Value
            End Set
        End Property

        'KobanName:
        '      型: String
        '       規制: AllowDBNull = true
        Public Property NKobanName() As Object
            Get
                Return Me(Me.tableM_HtsTekiyogakuMeisaiMeisai.KobanNameColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableM_HtsTekiyogakuMeisaiMeisai.KobanNameColumn.ColumnName) = Value
            End Set
        End Property


        Public Property KobanName() As String
            Get
                Try
                    ' String column; its own DBNull test is IsKobanNameNull.
                    Return NullReplace.NStr(Me(Me.tableM_HtsTekiyogakuMeisaiMeisai.KobanNameColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("?l?? DBNull ???????A?擾????????B", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableM_HtsTekiyogakuMeisaiMeisai.KobanNameColumn.ColumnName) = Value
            End Set
        End Property

        'KubunNumber:
        '      型: String
        '       規制: AllowDBNull = true
        Public Property NKubunNumber() As Object
            Get
                Return Me(Me.tableM_HtsTekiyogakuMeisaiMeisai.KubunNumberColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableM_HtsTekiyogakuMeisaiMeisai.KubunNumberColumn.ColumnName) = Value
            End Set
        End Property


        Public Property KubunNumber() As String
            Get
                Try
                    ' String column; its own DBNull test is IsKubunNumberNull.
                    Return NullReplace.NStr(Me(Me.tableM_HtsTekiyogakuMeisaiMeisai.KubunNumberColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("?l?? DBNull ???????A?擾????????B", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableM_HtsTekiyogakuMeisaiMeisai.KubunNumberColumn.ColumnName) = Value
            End Set
        End Property

        'KubunNumberKbn:
        '      型: Boolean
        '       規制: AllowDBNull = true
        Public Property NKubunNumberKbn() As Object
            Get
                Return Me(Me.tableM_HtsTekiyogakuMeisaiMeisai.KubunNumberKbnColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableM_HtsTekiyogakuMeisaiMeisai.KubunNumberKbnColumn.ColumnName) = Value
            End Set
        End Property


        Public Property KubunNumberKbn() As Boolean
            Get
                Try
                    ' Boolean read through NullReplace.NBool; this getter returns a plain Boolean
                    ' and cannot return DBNull, so a caller that must know whether the flag was
                    ' ever set uses IsKubunNumberKbnNull.
                    Return NullReplace.NBool(Me(Me.tableM_HtsTekiyogakuMeisaiMeisai.KubunNumberKbnColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("?l?? DBNull ???????A?擾????????B", e)
                End Try
            End Get
            Set(ByVal Value As Boolean)
                Me(Me.tableM_HtsTekiyogakuMeisaiMeisai.KubunNumberKbnColumn.ColumnName) = Value
            End Set
        End Property

        'Tekiyogaku:
        '      型: Decimal
        '       規制: AllowDBNull = true
        Public Property NTekiyogaku() As Object
            Get
                Return Me(Me.tableM_HtsTekiyogakuMeisaiMeisai.TekiyogakuColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableM_HtsTekiyogakuMeisaiMeisai.TekiyogakuColumn.ColumnName) = Value
            End Set
        End Property


        Public Property Tekiyogaku() As Decimal
            Get
                Try
                    ' Decimal read through NullReplace.NDec; a plain Decimal cannot carry DBNull,
                    ' so IsTekiyogakuNull is the way to tell an unset amount from one that was
                    ' stored.
                    Return NullReplace.NDec(Me(Me.tableM_HtsTekiyogakuMeisaiMeisai.TekiyogakuColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("?l?? DBNull ???????A?擾????????B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                ' The setter boxes the Decimal as it is, so a value such as 1234.50 keeps its
                ' scale in the column.
                Me(Me.tableM_HtsTekiyogakuMeisaiMeisai.TekiyogakuColumn.ColumnName) = Value
            End Set
        End Property

        'TekiyogakuKbn:
        '      型: Boolean
        '       規制: AllowDBNull = true
        Public Property NTekiyogakuKbn() As Object
            Get
                Return Me(Me.tableM_HtsTekiyogakuMeisaiMeisai.TekiyogakuKbnColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableM_HtsTekiyogakuMeisaiMeisai.TekiyogakuKbnColumn.ColumnName) = Value
            End Set
        End Property


        Public Property TekiyogakuKbn() As Boolean
            Get
                Try
                    ' Boolean flag read through NullReplace.NBool; DBNull must be checked with
                    ' IsTekiyogakuKbnNull.
                    Return NullReplace.NBool(Me(Me.tableM_HtsTekiyogakuMeisaiMeisai.TekiyogakuKbnColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("?l?? DBNull ???????A?擾????????B", e)
                End Try
            End Get
            Set(ByVal Value As Boolean)
                Me(Me.tableM_HtsTekiyogakuMeisaiMeisai.TekiyogakuKbnColumn.ColumnName) = Value
            End Set
        End Property

        'TenkiKbn:
        '      型: Boolean
        '       規制: AllowDBNull = true
        Public Property NTenkiKbn() As Object
            Get
                Return Me(Me.tableM_HtsTekiyogakuMeisaiMeisai.TenkiKbnColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableM_HtsTekiyogakuMeisaiMeisai.TenkiKbnColumn.ColumnName) = Value
            End Set
        End Property


        Public Property TenkiKbn() As Boolean
            Get
                Try
                    ' Boolean flag read through NullReplace.NBool; DBNull must be checked with
                    ' IsTenkiKbnNull.
                    Return NullReplace.NBool(Me(Me.tableM_HtsTekiyogakuMeisaiMeisai.TenkiKbnColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("?l?? DBNull ???????A?擾????????B", e)
                End Try
            End Get
            Set(ByVal Value As Boolean)
                Me(Me.tableM_HtsTekiyogakuMeisaiMeisai.TenkiKbnColumn.ColumnName) = Value
            End Set
        End Property

        'TekiyoMeisaiID:
        '      型: Integer
        '       規制: AllowDBNull = true
        Public Property NTekiyoMeisaiID() As Object
            Get
                Return Me(Me.tableM_HtsTekiyogakuMeisaiMeisai.TekiyoMeisaiIDColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableM_HtsTekiyogakuMeisaiMeisai.TekiyoMeisaiIDColumn.ColumnName) = Value
            End Set
        End Property


        Public Property TekiyoMeisaiID() As Integer
            Get
                Try
                    ' Integer read through NullReplace.NInt; unlike the key columns it may hold
                    ' DBNull, tested with IsTekiyoMeisaiIDNull.
                    Return NullReplace.NInt(Me(Me.tableM_HtsTekiyogakuMeisaiMeisai.TekiyoMeisaiIDColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("?l?? DBNull ???????A?擾????????B", e)
                End Try
            End Get
            Set(ByVal Value As Integer)
                Me(Me.tableM_HtsTekiyogakuMeisaiMeisai.TekiyoMeisaiIDColumn.ColumnName) = Value
            End Set
        End Property

        'NaibuKubunNumber:
        '      型: String
        '       規制: AllowDBNull = true
        Public Property NNaibuKubunNumber() As Object
            Get
                Return Me(Me.tableM_HtsTekiyogakuMeisaiMeisai.NaibuKubunNumberColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableM_HtsTekiyogakuMeisaiMeisai.NaibuKubunNumberColumn.ColumnName) = Value
            End Set
        End Property


        Public Property NaibuKubunNumber() As String
            Get
                Try
                    ' String column read through NullReplace.NStr; its own DBNull test is
                    ' IsNaibuKubunNumberNull.
                    Return NullReplace.NStr(Me(Me.tableM_HtsTekiyogakuMeisaiMeisai.NaibuKubunNumberColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("?l?? DBNull ???????A?擾????????B", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableM_HtsTekiyogakuMeisaiMeisai.NaibuKubunNumberColumn.ColumnName) = Value
            End Set
        End Property

        'KubunNumberSub:
        '      型: Integer
        '       規制: AllowDBNull = true
        Public Property NKubunNumberSub() As Object
            Get
                Return Me(Me.tableM_HtsTekiyogakuMeisaiMeisai.KubunNumberSubColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableM_HtsTekiyogakuMeisaiMeisai.KubunNumberSubColumn.ColumnName) = Value
            End Set
        End Property


        Public Property KubunNumberSub() As Integer
            Get
                Try
                    ' Integer read through NullReplace.NInt; its own DBNull test is
                    ' IsKubunNumberSubNull.
                    Return NullReplace.NInt(Me(Me.tableM_HtsTekiyogakuMeisaiMeisai.KubunNumberSubColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("?l?? DBNull ???????A?擾????????B", e)
                End Try
            End Get
            Set(ByVal Value As Integer)
                Me(Me.tableM_HtsTekiyogakuMeisaiMeisai.KubunNumberSubColumn.ColumnName) = Value
            End Set
        End Property

        'RowVersion:
        '      型: Byte()
        '       規制: AllowDBNull = true
        Public Property NRowVersion() As Object
            Get
                Return Me(Me.tableM_HtsTekiyogakuMeisaiMeisai.RowVersionColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableM_HtsTekiyogakuMeisaiMeisai.RowVersionColumn.ColumnName) = Value
            End Set
        End Property

        Public Property RowVersion() As Byte()
            Get
                Try
                    ' Uses a direct CType instead of a NullReplace helper: a stored DBNull cannot
                    ' convert to Byte(), so the cast raises InvalidCastException, rethrown as
                    ' StrongTypingException. Call IsRowVersionNull first.
                    Return CType(Me(Me.tableM_HtsTekiyogakuMeisaiMeisai.RowVersionColumn.ColumnName), Byte())
                Catch e As InvalidCastException
                    Throw New StrongTypingException("?l?? DBNull ???????A?擾????????B", e)
                End Try
            End Get
            Set(ByVal Value As Byte())
                ' On a row already in the table this assignment is refused because the column is
                ' ReadOnly; it only succeeds while the row is detached.
                Me(Me.tableM_HtsTekiyogakuMeisaiMeisai.RowVersionColumn.ColumnName) = Value
            End Set
        End Property

        'LastUpdateUserID:
        '      型: String
        '       規制: AllowDBNull = true
        Public Property NLastUpdateUserID() As Object
            Get
                Return Me(Me.tableM_HtsTekiyogakuMeisaiMeisai.LastUpdateUserIDColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableM_HtsTekiyogakuMeisaiMeisai.LastUpdateUserIDColumn.ColumnName) = Value
            End Set
        End Property


        Public Property LastUpdateUserID() As String
            Get
                Try
                    ' String column read through NullReplace.NStr; its own DBNull test is
                    ' IsLastUpdateUserIDNull.
                    Return NullReplace.NStr(Me(Me.tableM_HtsTekiyogakuMeisaiMeisai.LastUpdateUserIDColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("?l?? DBNull ???????A?擾????????B", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableM_HtsTekiyogakuMeisaiMeisai.LastUpdateUserIDColumn.ColumnName) = Value
            End Set
        End Property

        'LastUpdateTime:
        '      型: Date
        '       規制: AllowDBNull = true
        Public Property NLastUpdateTime() As Object
            Get
                Return Me(Me.tableM_HtsTekiyogakuMeisaiMeisai.LastUpdateTimeColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableM_HtsTekiyogakuMeisaiMeisai.LastUpdateTimeColumn.ColumnName) = Value
            End Set
        End Property


        Public Property LastUpdateTime() As Date
            Get
                Try
                    ' Direct CType to Date with no helper: DBNull cannot convert, so an unset time
                    ' raises StrongTypingException; check IsLastUpdateTimeNull first.
                    Return CType(Me(Me.tableM_HtsTekiyogakuMeisaiMeisai.LastUpdateTimeColumn.ColumnName), Date)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("?l?? DBNull ???????A?擾????????B", e)
                End Try
            End Get
            Set(ByVal Value As Date)
                ' Stores the Date as given, with no change of time zone or precision.
                Me(Me.tableM_HtsTekiyogakuMeisaiMeisai.LastUpdateTimeColumn.ColumnName) = Value
            End Set
        End Property


#End Region

#Region "メソッド"

        ''' <summary>
        ''' IsNull reports whether the stored value is DBNull and is the dependable test before a
        ''' typed getter; no such pair exists for the three key columns, which refuse DBNull.
        ''' </summary>
        Public Function IsSochihoNameNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsTekiyogakuMeisaiMeisai.SochihoNameColumn.ColumnName)
        End Function

        Public Sub SetSochihoNameNull()
            ' System.Convert.DBNull is the same object as DBNull.Value; besides assigning it
            ' through the N-prefixed property, this is the only member that clears the column.
            Me(Me.tableM_HtsTekiyogakuMeisaiMeisai.SochihoNameColumn.ColumnName) = System.Convert.DBNull
        End Sub


        Public Function IsTekiyojokoJoMaeNull() As Boolean
            ' True only for a stored DBNull; an empty string counts as a value.
            Return Me.IsNull(Me.tableM_HtsTekiyogakuMeisaiMeisai.TekiyojokoJoMaeColumn.ColumnName)
        End Function

        Public Sub SetTekiyojokoJoMaeNull()
            Me(Me.tableM_HtsTekiyogakuMeisaiMeisai.TekiyojokoJoMaeColumn.ColumnName) = System.Convert.DBNull
        End Sub


        Public Function IsTekiyojokoJoNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsTekiyogakuMeisaiMeisai.TekiyojokoJoColumn.ColumnName)
        End Function

        Public Sub SetTekiyojokoJoNull()
            ' Clears the column to DBNull, after which IsTekiyojokoJoNull returns True.
            Me(Me.tableM_HtsTekiyogakuMeisaiMeisai.TekiyojokoJoColumn.ColumnName) = System.Convert.DBNull
        End Sub


        Public Function IsTekiyojokoJoKoNull() As Boolean
            ' Checks for DBNull in the TekiyojokoJoKo column.
            Return Me.IsNull(Me.tableM_HtsTekiyogakuMeisaiMeisai.TekiyojokoJoKoColumn.ColumnName)
        End Function

        Public Sub SetTekiyojokoJoKoNull()
            Me(Me.tableM_HtsTekiyogakuMeisaiMeisai.TekiyojokoJoKoColumn.ColumnName) = System.Convert.DBNull
        End Sub


        Public Function IsTekiyoJokoKoNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsTekiyogakuMeisaiMeisai.TekiyoJokoKoColumn.ColumnName)
        End Function

        Public Sub SetTekiyoJokoKoNull()
            ' Clears the column to DBNull, after which IsTekiyoJokoKoNull returns True.
            Me(Me.tableM_HtsTekiyogakuMeisaiMeisai.TekiyoJokoKoColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsTekiyoJokoKoGoNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsTekiyogakuMeisaiMeisai.TekiyoJokoKoGoColumn.ColumnName)
        End Function

        Public Sub SetTekiyoJokoKoGoNull()
            ' Clears the column to DBNull, after which IsTekiyoJokoKoGoNull returns True.
            Me(Me.tableM_HtsTekiyogakuMeisaiMeisai.TekiyoJokoKoGoColumn.ColumnName) = System.Convert.DBNull
        End Sub


        Public Function IsTekiyojokoGoNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsTekiyogakuMeisaiMeisai.TekiyojokoGoColumn.ColumnName)
        End Function

        Public Sub SetTekiyojokoGoNull()
            ' Clears the column to DBNull, after which IsTekiyojokoGoNull returns True.
            Me(Me.tableM_HtsTekiyogakuMeisaiMeisai.TekiyojokoGoColumn.ColumnName) = System.Convert.DBNull
        End Sub


        Public Function IsTekiyojokoGoIkoNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsTekiyogakuMeisaiMeisai.TekiyojokoGoIkoColumn.ColumnName)
        End Function

        Public Sub SetTekiyojokoGoIkoNull()
            ' Clears the column to DBNull, after which IsTekiyojokoGoIkoNull returns True.
            Me(Me.tableM_HtsTekiyogakuMeisaiMeisai.TekiyojokoGoIkoColumn.ColumnName) = System.Convert.DBNull
        End Sub


        Public Function IsBeppyoNameNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsTekiyogakuMeisaiMeisai.BeppyoNameColumn.ColumnName)
        End Function

        Public Sub SetBeppyoNameNull()
            ' Clears the column to DBNull, after which IsBeppyoNameNull returns True.
            Me(Me.tableM_HtsTekiyogakuMeisaiMeisai.BeppyoNameColumn.ColumnName) = System.Convert.DBNull
        End Sub


        Public Function IsBeppyoNumberNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsTekiyogakuMeisaiMeisai.BeppyoNumberColumn.ColumnName)
        End Function

        Public Sub SetBeppyoNumberNull()
            ' Clears the column to DBNull, after which IsBeppyoNumberNull returns True.
            Me(Me.tableM_HtsTekiyogakuMeisaiMeisai.BeppyoNumberColumn.ColumnName) = System.Convert.DBNull
        End Sub


        Public Function IsKobanNameNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsTekiyogakuMeisaiMeisai.KobanNameColumn.ColumnName)
        End Function

        Public Sub SetKobanNameNull()
            ' Clears the column to DBNull, after which IsKobanNameNull returns True.
            Me(Me.tableM_HtsTekiyogakuMeisaiMeisai.KobanNameColumn.ColumnName) = System.Convert.DBNull
        End Sub


        Public Function IsKubunNumberNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsTekiyogakuMeisaiMeisai.KubunNumberColumn.ColumnName)
        End Function

        Public Sub SetKubunNumberNull()
            ' Clears the column to DBNull, after which IsKubunNumberNull returns True.
            Me(Me.tableM_HtsTekiyogakuMeisaiMeisai.KubunNumberColumn.ColumnName) = System.Convert.DBNull
        End Sub


        Public Function IsKubunNumberKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsTekiyogakuMeisaiMeisai.KubunNumberKbnColumn.ColumnName)
        End Function

        Public Sub SetKubunNumberKbnNull()
            ' DBNull differs from False: after this call IsKubunNumberKbnNull is True, while
            ' storing False leaves it False.
            Me(Me.tableM_HtsTekiyogakuMeisaiMeisai.KubunNumberKbnColumn.ColumnName) = System.Convert.DBNull
        End Sub


        Public Function IsTekiyogakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsTekiyogakuMeisaiMeisai.TekiyogakuColumn.ColumnName)
        End Function

        Public Sub SetTekiyogakuNull()
            ' Clearing the amount stores DBNull, which differs from storing 0: IsTekiyogakuNull
            ' then returns True, whereas after Tekiyogaku = 0 it returns False.
            Me(Me.tableM_HtsTekiyogakuMeisaiMeisai.TekiyogakuColumn.ColumnName) = System.Convert.DBNull
        End Sub


        Public Function IsTekiyogakuKbnNull() As Boolean
            ' Checks the TekiyogakuKbn flag for DBNull; a stored False counts as a value.
            Return Me.IsNull(Me.tableM_HtsTekiyogakuMeisaiMeisai.TekiyogakuKbnColumn.ColumnName)
        End Function

        Public Sub SetTekiyogakuKbnNull()
            Me(Me.tableM_HtsTekiyogakuMeisaiMeisai.TekiyogakuKbnColumn.ColumnName) = System.Convert.DBNull
        End Sub


        Public Function IsTenkiKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsTekiyogakuMeisaiMeisai.TenkiKbnColumn.ColumnName)
        End Function

        Public Sub SetTenkiKbnNull()
            ' DBNull differs from False: after SetTenkiKbnNull, IsTenkiKbnNull is True, whereas
            ' storing False leaves it False.
            Me(Me.tableM_HtsTekiyogakuMeisaiMeisai.TenkiKbnColumn.ColumnName) = System.Convert.DBNull
        End Sub


        Public Function IsTekiyoMeisaiIDNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsTekiyogakuMeisaiMeisai.TekiyoMeisaiIDColumn.ColumnName)
        End Function

        Public Sub SetTekiyoMeisaiIDNull()
            ' Clears the column to DBNull; a stored 0 would instead count as a value.
            Me(Me.tableM_HtsTekiyogakuMeisaiMeisai.TekiyoMeisaiIDColumn.ColumnName) = System.Convert.DBNull
        End Sub


        Public Function IsNaibuKubunNumberNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsTekiyogakuMeisaiMeisai.NaibuKubunNumberColumn.ColumnName)
        End Function

        Public Sub SetNaibuKubunNumberNull()
            ' Clears the column to DBNull, after which IsNaibuKubunNumberNull returns True.
            Me(Me.tableM_HtsTekiyogakuMeisaiMeisai.NaibuKubunNumberColumn.ColumnName) = System.Convert.DBNull
        End Sub


        Public Function IsKubunNumberSubNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsTekiyogakuMeisaiMeisai.KubunNumberSubColumn.ColumnName)
        End Function

        Public Sub SetKubunNumberSubNull()
            ' Clears the column to DBNull; IsKubunNumberSubNull then returns True, which a stored
            ' 0 would not.
            Me(Me.tableM_HtsTekiyogakuMeisaiMeisai.KubunNumberSubColumn.ColumnName) = System.Convert.DBNull
        End Sub


        Public Function IsRowVersionNull() As Boolean
            ' Check this before reading RowVersion, whose getter cannot convert DBNull.
            Return Me.IsNull(Me.tableM_HtsTekiyogakuMeisaiMeisai.RowVersionColumn.ColumnName)
        End Function

        Public Sub SetRowVersionNull()
            ' Like any write to the ReadOnly column, this is refused once the row belongs to the
            ' table.
            Me(Me.tableM_HtsTekiyogakuMeisaiMeisai.RowVersionColumn.ColumnName) = System.Convert.DBNull
        End Sub


        Public Function IsLastUpdateUserIDNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsTekiyogakuMeisaiMeisai.LastUpdateUserIDColumn.ColumnName)
        End Function

        Public Sub SetLastUpdateUserIDNull()
            ' Clears the column to DBNull, after which IsLastUpdateUserIDNull returns True.
            Me(Me.tableM_HtsTekiyogakuMeisaiMeisai.LastUpdateUserIDColumn.ColumnName) = System.Convert.DBNull
        End Sub


        Public Function IsLastUpdateTimeNull() As Boolean
            ' Check this before reading LastUpdateTime, whose getter cannot convert DBNull.
            Return Me.IsNull(Me.tableM_HtsTekiyogakuMeisaiMeisai.LastUpdateTimeColumn.ColumnName)
        End Function

        Public Sub SetLastUpdateTimeNull()
            ' Clears the time to DBNull; reading LastUpdateTime afterwards raises
            ' StrongTypingException.
            Me(Me.tableM_HtsTekiyogakuMeisaiMeisai.LastUpdateTimeColumn.ColumnName) = System.Convert.DBNull
        End Sub

#End Region

    End Class

    '''<summary>
    '''M_HtsTekiyogakuMeisaiMeisaiRow の行の変更イベント情報の提供に使用するクラスです。
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class M_HtsTekiyogakuMeisaiMeisaiRowChangeEvent
        Inherits EventArgs

        ''' <summary>
        ''' Row and action are set once in the constructor and exposed only through read-only
        ''' properties.
        ''' </summary>
        Private eventRow As M_HtsTekiyogakuMeisaiMeisaiRow
        Private eventAction As DataRowAction

        Public Sub New(ByVal row As M_HtsTekiyogakuMeisaiMeisaiRow, ByVal action As DataRowAction)
            ' Built by the table's On overrides from the base DataRowChangeEventArgs, carrying the
            ' same row cast to the typed class and the same DataRowAction.
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

#Region "M_HtsTekiyogakuMeisaiMeisaiの行の変更イベント情報の提供"

        Public ReadOnly Property Row() As M_HtsTekiyogakuMeisaiMeisaiRow
            Get
                ' The row the event is about; for the Deleted event it is already marked deleted,
                ' so its current values cannot be read.
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As DataRowAction
            Get
                ' Tells handlers what happened, for example Add after Rows.Add, Change after an
                ' edited value is committed and Delete for a deletion.
                Return Me.eventAction
            End Get
        End Property

#End Region

    End Class

End Class

End Namespace

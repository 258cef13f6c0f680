' Holds the M_HtsB05x01 table, keyed by JimushoID and NaibuID, as a typed ADO.NET DataSet that can
' be built in code, cloned, binary-serialized and read from XML. The DataSet caches a reference to
' its table. The nested table class builds the columns and the key and caches each DataColumn. The
' nested row class reads and writes cells through those cached columns' names. Any path that
' replaces the schema (deserialization, ReadXml, Clone, table removal) must finish with InitVars
' so the cached references point at the live objects. Typed row events wrap the standard DataTable
' row events.
Option Strict Off
Option Explicit On

Imports Jalnorex.Pap05.Framework.Library


Namespace Pap05.Hts.Data2025
'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(), _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"), _
 Global.System.Diagnostics.DebuggerStepThrough(), _
 Global.System.ComponentModel.ToolboxItem(True)> _
Public Class HtsB05x01Data
    Inherits Global.System.Data.DataSet

    ''' <summary>
    ''' データセット定義ID
    ''' </summary>
    Public Const TypeDataSetId As String = "HtsB05x01Data"

    ''' <summary>
    ''' Cached reference to the child table, set by InitClass or rebound by InitVars. It is Nothing
    ''' when the table was absent from deserialized data or has been removed from Tables, and the
    ''' M_HtsB05x01 property then returns Nothing.
    ''' </summary>
    Private tableM_HtsB05x01 As M_HtsB05x01DataTable

    ''' <summary>
    ''' Builds a fresh, empty DataSet with the full schema. InitClass runs before the handlers are
    ''' attached, so adding the table there never reaches SchemaChanged. After that, any removal
    ''' from Tables or Relations rebinds the cached table.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        Me.InitClass()
        ' One delegate serves both collections. SchemaChanged acts only on removals, so adding
        ' tables or relations later never refreshes the cached references on its own.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler Me.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub

    ''' <summary>
    ''' Binary-deserialization constructor. When the stream carries schema text, the schema is
    ''' rebuilt from that text and the typed table is re-created around it; otherwise InitClass
    ''' supplies the schema. In both cases the row data is loaded afterwards by
    ''' GetSerializationData, so the schema must be complete before that call.
    ''' </summary>
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New()
        ' SerializationInfo.GetValue throws SerializationException when there is no XmlSchema
        ' entry at all; the Nothing test below only covers an entry that was stored with a null
        ' value.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)), String)
        If (strSchema IsNot Nothing) Then
            ' A scratch DataSet parses the schema, so table and dataset settings can be copied
            ' from it without altering this instance until the schema text has been read.
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            ' The typed table is built from the untyped one with the copy constructor, which
            ' copies table settings but no columns; the columns arrive through the Merge below. If
            ' the schema has no table of this name, no typed table is added and the cached field
            ' stays Nothing after InitVars.
            If (ds.Tables("M_HtsB05x01") IsNot Nothing) Then Me.Tables.Add(New M_HtsB05x01DataTable(ds.Tables("M_HtsB05x01")))

            ' Dataset-level settings are taken from the serialized schema, so they replace the
            ' defaults InitClass would have set. For example, a stream written with a different
            ' Locale keeps that Locale here.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            ' EnforceConstraints is copied before the Merge, so the merged key constraint is
            ' enforced, or not, as it was when the DataSet was serialized.
            Me.EnforceConstraints = ds.EnforceConstraints
            ' With preserveChanges False and MissingSchemaAction.Add, every column, constraint and
            ' table that this DataSet lacks is copied in from the scratch schema. This fills the
            ' empty typed table created above with its columns and primary key.
            Me.Merge(ds, False, Global.System.Data.MissingSchemaAction.Add)
            ' Must follow the Merge. Before it, the typed table's column fields are still Nothing,
            ' because its columns only exist from this point on.
            Me.InitVars()
        Else
            ' No schema text was stored, so the schema comes from InitClass, the same as in the
            ' default constructor.
            Me.InitClass()
        End If
        ' Loads the serialized rows into the schema prepared above. The SchemaChanged handlers are
        ' attached only after this call.
        Me.GetSerializationData(info, context)
        ' Attached last, as in the default constructor, so the schema building above never reaches
        ' SchemaChanged.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler Me.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub

    ''' <summary>
    ''' Typed access to the only table this class creates. Browsable False keeps it out of property
    ''' grids, and Content visibility asks the designer to serialize the table's contents rather
    ''' than the reference.
    ''' </summary>
    <Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property M_HtsB05x01() As M_HtsB05x01DataTable
        Get
            ' Returns the cached field rather than looking the table up in Tables, so it reflects
            ' the last InitVars. It is Nothing after deserializing a schema that lacked this
            ' table.
            Return Me.tableM_HtsB05x01
        End Get
    End Property

    ''' <summary>
    ''' Copies the schema but no rows. The base Clone produces an instance of this class, and
    ''' InitVars then points the copy's cached table and column fields at the copy's own objects, so
    ''' the copy's typed accessors never reach this instance's table.
    ''' </summary>
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As HtsB05x01Data = CType(MyBase.Clone, HtsB05x01Data)
        cln.InitVars()
        Return cln
    End Function

    ''' <summary>
    ''' Returning False stops designer code generation from emitting the Tables collection, since
    ''' InitClass recreates it on construction.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Same for Relations. This schema defines no relations, so there is nothing for the designer
    ''' to write.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Called when the DataSet is read through IXmlSerializable, for example by XmlSerializer. It
    ''' clears everything with Reset, then rebuilds schema and data from the XML in the same steps
    ''' the serialization constructor uses.
    ''' </summary>
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        ' Reset empties Tables and Relations, so the cached table reference is stale from here
        ' until InitVars runs at the end.
        Me.Reset()
        Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
        ' ReadXml reads an inline schema if one is present, or infers one from the elements. It
        ' loads the rows into the scratch DataSet in the same pass.
        ds.ReadXml(reader)
        ' As in the serialization constructor, a typed table is added only when the XML yields a
        ' table named M_HtsB05x01; its columns and rows come in through the Merge.
        If (ds.Tables("M_HtsB05x01") IsNot Nothing) Then Me.Tables.Add(New M_HtsB05x01DataTable(ds.Tables("M_HtsB05x01")))

        ' These settings replace whatever this instance had, including the en-US Locale and the
        ' case-insensitive comparison set by InitClass.
        Me.DataSetName = ds.DataSetName
        Me.Prefix = ds.Prefix
        Me.Namespace = ds.Namespace
        Me.Locale = ds.Locale
        Me.CaseSensitive = ds.CaseSensitive
        Me.EnforceConstraints = ds.EnforceConstraints
        ' Here the scratch DataSet holds data as well as schema, so the Merge adds the missing
        ' columns and constraints and also copies the rows.
        Me.Merge(ds, False, Global.System.Data.MissingSchemaAction.Add)
        ' Rebinds the cached table and its columns. Without it, the new typed table's column
        ' fields stay Nothing and every typed row property would fail with NullReferenceException.
        Me.InitVars()
    End Sub

    ''' <summary>
    ''' Supplies the XML schema to IXmlSerializable consumers by writing this DataSet's schema into
    ''' memory and parsing it back as an XmlSchema object.
    ''' </summary>
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        ' Passing Nothing as the encoding makes XmlTextWriter write UTF-8.
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        ' Rewinds the stream. The writer left it at the end, where the reader would find no
        ' content.
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function

    ''' <summary>
    ''' Rebinds the cached table by name, then lets the table rebind its own columns. It runs after
    ''' Clone, deserialization, ReadXml and any removal from Tables or Relations.
    ''' </summary>
    Friend Sub InitVars()
        ' CType throws InvalidCastException if a table with this name exists but is a plain
        ' DataTable. Tables returns Nothing when no such table exists, and the next line allows
        ' for that.
        Me.tableM_HtsB05x01 = CType(MyBase.Tables("M_HtsB05x01"), M_HtsB05x01DataTable)
        If (Me.tableM_HtsB05x01 IsNot Nothing) Then Me.tableM_HtsB05x01.InitVars()
    End Sub

    ''' <summary>
    ''' Sets up the default schema: the dataset name from TypeDataSetId, an empty prefix, the en-US
    ''' culture, case-insensitive comparisons and enforced constraints. It then adds the single
    ''' typed table, whose own InitClass creates the columns and the key.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = TypeDataSetId
        Me.Prefix = ""
        ' A fixed culture makes sorting, filtering and Find comparisons on string columns behave
        ' the same whatever the machine's regional settings are.
        Me.Locale = New Global.System.Globalization.CultureInfo("en-US")
        ' Comparisons ignore case, and the table inherits this. Rows ("abc", 1) and ("ABC", 1)
        ' collide on the primary key, and FindByJimushoIDNaibuID("abc", 1) finds a row stored as
        ' "ABC".
        Me.CaseSensitive = False
        ' With constraints enforced, a duplicate or null key is rejected as each row is added,
        ' instead of surfacing later.
        Me.EnforceConstraints = True
        Me.tableM_HtsB05x01 = New M_HtsB05x01DataTable()
        ' Adding the table to Tables makes this DataSet its owner, so the table inherits Locale
        ' and CaseSensitive unless it sets its own.
        Me.Tables.Add(Me.tableM_HtsB05x01)
    End Sub

    ''' <summary>
    ''' Designer hook. Returning False keeps the table property out of generated designer code,
    ''' matching ShouldSerializeTables.
    ''' </summary>
    Private Function ShouldSerializeM_HtsB05x01() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Acts only on Remove. After a table or relation is removed, InitVars sets the cached table to
    ''' whatever Tables now holds, which is Nothing if this table was the one removed. Add and
    ''' Refresh actions are ignored.
    ''' </summary>
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then Me.InitVars()
    End Sub

    ''' <summary>
    ''' Typed DataTable for the record. InitClass defines the columns and key; the cached column
    ''' fields give the row class its column names; the overridden hooks make each new row an
    ''' M_HtsB05x01Row and republish row events in typed form. Enumerating the table yields its
    ''' rows.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerStepThrough()> _
    Public Class M_HtsB05x01DataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        ''' <summary>
        ''' One cached DataColumn per table column, filled by InitClass for new tables or by
        ''' InitVars after cloning or merging. While a field is Nothing, any row property that reads
        ''' that field's ColumnName throws NullReferenceException.
        ''' </summary>
        Private columnJimushoID As Global.System.Data.DataColumn
        Private columnNaibuID As Global.System.Data.DataColumn
        Private columnRiekiReserveKishuTsumitate As Global.System.Data.DataColumn
        Private columnRiekiReserveKichuGensho As Global.System.Data.DataColumn
        Private columnRiekiReserveKichuZoka As Global.System.Data.DataColumn
        Private columnRiekiReserveSashihikiTsumitate As Global.System.Data.DataColumn
        Private columnKurikoshiKishuTsumitate As Global.System.Data.DataColumn
        Private columnKurikoshiKichuGensho As Global.System.Data.DataColumn
        Private columnKurikoshiKichuZokaUchi As Global.System.Data.DataColumn
        Private columnKurikoshiKichuZoka As Global.System.Data.DataColumn
        Private columnKurikoshiSashihikiTsumitate As Global.System.Data.DataColumn
        Private columnNozeiKishuTsumitate As Global.System.Data.DataColumn
        Private columnNozeiKichuGensho As Global.System.Data.DataColumn
        Private columnNozeiKichuZoka As Global.System.Data.DataColumn
        Private columnNozeiSashihikiTsumitate As Global.System.Data.DataColumn
        Private columnMinoHojinKishuTsumitate As Global.System.Data.DataColumn
        Private columnMinoHojinKichuGensho As Global.System.Data.DataColumn
        ''' <summary>
        ''' The first of the Boolean columns. Every column whose name ends in Kbn is created as
        ''' Boolean in InitClass.
        ''' </summary>
        Private columnMinoHojinKichuGenshoKbn As Global.System.Data.DataColumn
        Private columnMinoHojinKichuZokaChukan As Global.System.Data.DataColumn
        Private columnMinoHojinKichuZokaChukanKbn As Global.System.Data.DataColumn
        Private columnMinoHojinKichuZokaKakutei As Global.System.Data.DataColumn
        Private columnMinoHojinKichuZokaKakuteiKbn As Global.System.Data.DataColumn
        Private columnMinoHojinSashihikiTsumitate As Global.System.Data.DataColumn
        Private columnMinoHojinSashihikiTsumitateKbn As Global.System.Data.DataColumn
        Private columnMinoDofukenKishuTsumitate As Global.System.Data.DataColumn
        Private columnMinoDofukenKichuGensho As Global.System.Data.DataColumn
        Private columnMinoDofukenKichuGenshoKbn As Global.System.Data.DataColumn
        Private columnMinoDofukenKichuZokaChukan As Global.System.Data.DataColumn
        Private columnMinoDofukenKichuZokaChukanKbn As Global.System.Data.DataColumn
        Private columnMinoDofukenKichuZokaKakutei As Global.System.Data.DataColumn
        Private columnMinoDofukenKichuZokaKakuteiKbn As Global.System.Data.DataColumn
        Private columnMinoDofukenSashihikiTsumitate As Global.System.Data.DataColumn
        Private columnMinoDofukenSashihikiTsumitateKbn As Global.System.Data.DataColumn
        Private columnMinoShichosonKishuTsumitate As Global.System.Data.DataColumn
        Private columnMinoShichosonKichuGensho As Global.System.Data.DataColumn
        Private columnMinoShichosonKichuGenshoKbn As Global.System.Data.DataColumn
        Private columnMinoShichosonKichuZokaChukan As Global.System.Data.DataColumn
        Private columnMinoShichosonKichuZokaChukanKbn As Global.System.Data.DataColumn
        Private columnMinoShichosonKichuZokaKakutei As Global.System.Data.DataColumn
        Private columnMinoShichosonKichuZokaKakuteiKbn As Global.System.Data.DataColumn
        Private columnMinoShichosonSashihikiTsumitate As Global.System.Data.DataColumn
        Private columnMinoShichosonSashihikiTsumitateKbn As Global.System.Data.DataColumn
        Private columnRiekiTsumitateKishuTsumitateTotal As Global.System.Data.DataColumn
        Private columnRiekiTsumitateKichuGenshoTotal As Global.System.Data.DataColumn
        Private columnRiekiTsumitateKichuZokaTotal As Global.System.Data.DataColumn
        Private columnRiekiTsumitateSashihikiTsumitateTotal As Global.System.Data.DataColumn
        Private columnShihonShusshiKishuTsumitate As Global.System.Data.DataColumn
        Private columnShihonShusshiKichuGensho As Global.System.Data.DataColumn
        Private columnShihonShusshiKichuZoka As Global.System.Data.DataColumn
        Private columnShihonShusshiSashihikiTsumitate As Global.System.Data.DataColumn
        Private columnShihonShusshiSashihikiTsumitateKbn As Global.System.Data.DataColumn
        Private columnShihonReserveKishuTsumitate As Global.System.Data.DataColumn
        Private columnShihonReserveKichuGensho As Global.System.Data.DataColumn
        Private columnShihonReserveKichuZoka As Global.System.Data.DataColumn
        Private columnShihonReserveSashihikiTsumitate As Global.System.Data.DataColumn
        ''' <summary>
        ''' ShihonKbnName1 and ShihonKbnName2 are String columns that sit among the Decimal columns;
        ''' each pairs with the numbered Decimal columns that follow it.
        ''' </summary>
        Private columnShihonKbnName1 As Global.System.Data.DataColumn
        Private columnShihonKishuTsumitate1 As Global.System.Data.DataColumn
        Private columnShihonKichuGensho1 As Global.System.Data.DataColumn
        Private columnShihonKichuZoka1 As Global.System.Data.DataColumn
        Private columnShihonSashihikiTsumitate1 As Global.System.Data.DataColumn
        Private columnShihonKbnName2 As Global.System.Data.DataColumn
        Private columnShihonKishuTsumitate2 As Global.System.Data.DataColumn
        Private columnShihonKichuGensho2 As Global.System.Data.DataColumn
        Private columnShihonKichuZoka2 As Global.System.Data.DataColumn
        Private columnShihonSashihikiTsumitate2 As Global.System.Data.DataColumn
        Private columnShihonKishuTsumitateTotal As Global.System.Data.DataColumn
        Private columnShihonKichuGenshoTotal As Global.System.Data.DataColumn
        Private columnShihonKichuZokaTotal As Global.System.Data.DataColumn
        Private columnShihonSashihikiTsumitate As Global.System.Data.DataColumn
        Private columnKensaKekkaSagaku1 As Global.System.Data.DataColumn
        Private columnKensaKekkaSagaku2 As Global.System.Data.DataColumn
        ''' <summary>
        ''' RowVersion is the only binary column, and InitClass marks it read-only.
        ''' </summary>
        Private columnRowVersion As Global.System.Data.DataColumn
        Private columnLastUpdateUserID As Global.System.Data.DataColumn
        ''' <summary>
        ''' LastUpdateTime is the only DateTime column; its typed row getter casts directly, with no
        ''' null substitute.
        ''' </summary>
        Private columnLastUpdateTime As Global.System.Data.DataColumn

        ''' <summary>
        ''' Creates the table under the name M_HtsB05x01, which the DataSet's Tables lookups and the
        ''' schema read back on deserialization both depend on. It then builds the columns and the
        ''' key.
        ''' </summary>
        Friend Sub New()
            MyBase.New("M_HtsB05x01")
            Me.InitClass()
        End Sub

        ''' <summary>
        ''' Wraps an untyped table read from a schema. It copies the name and table-level settings
        ''' but none of the columns, constraints or rows, which the caller adds through Merge. The
        ''' source table must belong to a DataSet, because its settings are compared with that
        ''' DataSet's.
        ''' </summary>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            ' CaseSensitive, Locale and Namespace are set only where the source overrode its
            ' DataSet's value. Otherwise they are left alone, so this table keeps inheriting them
            ' from whichever DataSet it joins.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then Me.CaseSensitive = table.CaseSensitive
            ' Cultures are compared by name, so a table using "ja-JP" inside an "en-US" DataSet
            ' keeps its own "ja-JP" locale.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then Me.Locale = table.Locale
            If (table.Namespace <> table.DataSet.Namespace) Then Me.Namespace = table.Namespace
            ' Prefix, MinimumCapacity and DisplayExpression are not inherited from the DataSet, so
            ' they are copied without any comparison.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub

        ''' <summary>
        ''' Number of entries in Rows. It still counts rows marked Deleted until AcceptChanges
        ''' removes them.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Friend column accessors let the row class read each column's name. Each one returns the
        ''' cached field, which is Nothing until InitClass or InitVars has run.
        ''' </summary>
        Friend ReadOnly Property JimushoIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJimushoID
            End Get
        End Property

        ''' <summary>
        ''' Second part of the primary key. Only the pair of JimushoID and NaibuID must be unique,
        ''' so the same NaibuID may repeat under different JimushoID values.
        ''' </summary>
        Friend ReadOnly Property NaibuIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNaibuID
            End Get
        End Property

        ''' <summary>
        ''' Decimal column accessor. Like the others, it gives a cached object, so after a schema
        ''' merge it is only correct once InitVars has rebound it.
        ''' </summary>
        Friend ReadOnly Property RiekiReserveKishuTsumitateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRiekiReserveKishuTsumitate
            End Get
        End Property

        Friend ReadOnly Property RiekiReserveKichuGenshoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRiekiReserveKichuGensho
            End Get
        End Property

        Friend ReadOnly Property RiekiReserveKichuZokaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRiekiReserveKichuZoka
            End Get
        End Property

        Friend ReadOnly Property RiekiReserveSashihikiTsumitateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRiekiReserveSashihikiTsumitate
            End Get
        End Property

        ''' <summary>
        ''' Accessor for a Decimal column. The row class uses only its ColumnName, so a column
        ''' renamed in a merged schema would leave this field Nothing after InitVars.
        ''' </summary>
        Friend ReadOnly Property KurikoshiKishuTsumitateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKurikoshiKishuTsumitate
            End Get
        End Property

        Friend ReadOnly Property KurikoshiKichuGenshoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKurikoshiKichuGensho
            End Get
        End Property

        Friend ReadOnly Property KurikoshiKichuZokaUchiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKurikoshiKichuZokaUchi
            End Get
        End Property

        Friend ReadOnly Property KurikoshiKichuZokaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKurikoshiKichuZoka
            End Get
        End Property

        Friend ReadOnly Property KurikoshiSashihikiTsumitateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKurikoshiSashihikiTsumitate
            End Get
        End Property

        ''' <summary>
        ''' Returns the cached column; reading it before the table's InitClass or InitVars has run
        ''' gives Nothing.
        ''' </summary>
        Friend ReadOnly Property NozeiKishuTsumitateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNozeiKishuTsumitate
            End Get
        End Property

        Friend ReadOnly Property NozeiKichuGenshoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNozeiKichuGensho
            End Get
        End Property

        Friend ReadOnly Property NozeiKichuZokaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNozeiKichuZoka
            End Get
        End Property

        Friend ReadOnly Property NozeiSashihikiTsumitateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNozeiSashihikiTsumitate
            End Get
        End Property

        ''' <summary>
        ''' Accessor for a Decimal column. The Boolean Kbn columns that follow it are reached
        ''' through separate accessors of the same form.
        ''' </summary>
        Friend ReadOnly Property MinoHojinKishuTsumitateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMinoHojinKishuTsumitate
            End Get
        End Property

        Friend ReadOnly Property MinoHojinKichuGenshoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMinoHojinKichuGensho
            End Get
        End Property

        ''' <summary>
        ''' Boolean column accessor. Its row property converts through NullReplace.NBool rather than
        ''' NDec.
        ''' </summary>
        Friend ReadOnly Property MinoHojinKichuGenshoKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMinoHojinKichuGenshoKbn
            End Get
        End Property

        Friend ReadOnly Property MinoHojinKichuZokaChukanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMinoHojinKichuZokaChukan
            End Get
        End Property

        Friend ReadOnly Property MinoHojinKichuZokaChukanKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMinoHojinKichuZokaChukanKbn
            End Get
        End Property

        Friend ReadOnly Property MinoHojinKichuZokaKakuteiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMinoHojinKichuZokaKakutei
            End Get
        End Property

        Friend ReadOnly Property MinoHojinKichuZokaKakuteiKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMinoHojinKichuZokaKakuteiKbn
            End Get
        End Property

        Friend ReadOnly Property MinoHojinSashihikiTsumitateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMinoHojinSashihikiTsumitate
            End Get
        End Property

        Friend ReadOnly Property MinoHojinSashihikiTsumitateKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMinoHojinSashihikiTsumitateKbn
            End Get
        End Property

        ''' <summary>
        ''' Accessor for a Decimal column. The group of columns it starts has the same Decimal and
        ''' Boolean layout as the MinoHojin group above.
        ''' </summary>
        Friend ReadOnly Property MinoDofukenKishuTsumitateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMinoDofukenKishuTsumitate
            End Get
        End Property

        Friend ReadOnly Property MinoDofukenKichuGenshoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMinoDofukenKichuGensho
            End Get
        End Property

        Friend ReadOnly Property MinoDofukenKichuGenshoKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMinoDofukenKichuGenshoKbn
            End Get
        End Property

        Friend ReadOnly Property MinoDofukenKichuZokaChukanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMinoDofukenKichuZokaChukan
            End Get
        End Property

        Friend ReadOnly Property MinoDofukenKichuZokaChukanKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMinoDofukenKichuZokaChukanKbn
            End Get
        End Property

        Friend ReadOnly Property MinoDofukenKichuZokaKakuteiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMinoDofukenKichuZokaKakutei
            End Get
        End Property

        Friend ReadOnly Property MinoDofukenKichuZokaKakuteiKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMinoDofukenKichuZokaKakuteiKbn
            End Get
        End Property

        Friend ReadOnly Property MinoDofukenSashihikiTsumitateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMinoDofukenSashihikiTsumitate
            End Get
        End Property

        Friend ReadOnly Property MinoDofukenSashihikiTsumitateKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMinoDofukenSashihikiTsumitateKbn
            End Get
        End Property

        ''' <summary>
        ''' Starts the third group with the same mixed Decimal and Boolean layout; each group's
        ''' accessors differ only in the cached field they return.
        ''' </summary>
        Friend ReadOnly Property MinoShichosonKishuTsumitateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMinoShichosonKishuTsumitate
            End Get
        End Property

        Friend ReadOnly Property MinoShichosonKichuGenshoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMinoShichosonKichuGensho
            End Get
        End Property

        Friend ReadOnly Property MinoShichosonKichuGenshoKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMinoShichosonKichuGenshoKbn
            End Get
        End Property

        Friend ReadOnly Property MinoShichosonKichuZokaChukanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMinoShichosonKichuZokaChukan
            End Get
        End Property

        Friend ReadOnly Property MinoShichosonKichuZokaChukanKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMinoShichosonKichuZokaChukanKbn
            End Get
        End Property

        Friend ReadOnly Property MinoShichosonKichuZokaKakuteiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMinoShichosonKichuZokaKakutei
            End Get
        End Property

        Friend ReadOnly Property MinoShichosonKichuZokaKakuteiKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMinoShichosonKichuZokaKakuteiKbn
            End Get
        End Property

        Friend ReadOnly Property MinoShichosonSashihikiTsumitateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMinoShichosonSashihikiTsumitate
            End Get
        End Property

        Friend ReadOnly Property MinoShichosonSashihikiTsumitateKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMinoShichosonSashihikiTsumitateKbn
            End Get
        End Property

        ''' <summary>
        ''' Total column accessor. Nothing in this file computes the stored value from other
        ''' columns; it holds whatever was assigned or loaded.
        ''' </summary>
        Friend ReadOnly Property RiekiTsumitateKishuTsumitateTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRiekiTsumitateKishuTsumitateTotal
            End Get
        End Property

        Friend ReadOnly Property RiekiTsumitateKichuGenshoTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRiekiTsumitateKichuGenshoTotal
            End Get
        End Property

        Friend ReadOnly Property RiekiTsumitateKichuZokaTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRiekiTsumitateKichuZokaTotal
            End Get
        End Property

        Friend ReadOnly Property RiekiTsumitateSashihikiTsumitateTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRiekiTsumitateSashihikiTsumitateTotal
            End Get
        End Property

        ''' <summary>
        ''' Decimal column accessor, followed in the same group by the Boolean
        ''' ShihonShusshiSashihikiTsumitateKbn column.
        ''' </summary>
        Friend ReadOnly Property ShihonShusshiKishuTsumitateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShihonShusshiKishuTsumitate
            End Get
        End Property

        Friend ReadOnly Property ShihonShusshiKichuGenshoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShihonShusshiKichuGensho
            End Get
        End Property

        Friend ReadOnly Property ShihonShusshiKichuZokaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShihonShusshiKichuZoka
            End Get
        End Property

        Friend ReadOnly Property ShihonShusshiSashihikiTsumitateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShihonShusshiSashihikiTsumitate
            End Get
        End Property

        Friend ReadOnly Property ShihonShusshiSashihikiTsumitateKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShihonShusshiSashihikiTsumitateKbn
            End Get
        End Property

        ''' <summary>
        ''' Returns the cached column for this Decimal group; used only for its name by the row
        ''' properties.
        ''' </summary>
        Friend ReadOnly Property ShihonReserveKishuTsumitateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShihonReserveKishuTsumitate
            End Get
        End Property

        Friend ReadOnly Property ShihonReserveKichuGenshoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShihonReserveKichuGensho
            End Get
        End Property

        Friend ReadOnly Property ShihonReserveKichuZokaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShihonReserveKichuZoka
            End Get
        End Property

        Friend ReadOnly Property ShihonReserveSashihikiTsumitateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShihonReserveSashihikiTsumitate
            End Get
        End Property

        ''' <summary>
        ''' String column accessor. ShihonKbnName1 and ShihonKbnName2 are the only String columns
        ''' apart from JimushoID and LastUpdateUserID.
        ''' </summary>
        Friend ReadOnly Property ShihonKbnName1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnShihonKbnName1
            End Get
        End Property

        Friend ReadOnly Property ShihonKishuTsumitate1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnShihonKishuTsumitate1
            End Get
        End Property

        Friend ReadOnly Property ShihonKichuGensho1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnShihonKichuGensho1
            End Get
        End Property

        Friend ReadOnly Property ShihonKichuZoka1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnShihonKichuZoka1
            End Get
        End Property

        Friend ReadOnly Property ShihonSashihikiTsumitate1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnShihonSashihikiTsumitate1
            End Get
        End Property

        ''' <summary>
        ''' Second String name column, paired with the numbered Decimal columns that end in 2.
        ''' </summary>
        Friend ReadOnly Property ShihonKbnName2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnShihonKbnName2
            End Get
        End Property

        Friend ReadOnly Property ShihonKishuTsumitate2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnShihonKishuTsumitate2
            End Get
        End Property

        Friend ReadOnly Property ShihonKichuGensho2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnShihonKichuGensho2
            End Get
        End Property

        Friend ReadOnly Property ShihonKichuZoka2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnShihonKichuZoka2
            End Get
        End Property

        Friend ReadOnly Property ShihonSashihikiTsumitate2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnShihonSashihikiTsumitate2
            End Get
        End Property

        ''' <summary>
        ''' Another Total column; as with the others, its value is stored, not derived, in this
        ''' file.
        ''' </summary>
        Friend ReadOnly Property ShihonKishuTsumitateTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShihonKishuTsumitateTotal
            End Get
        End Property

        Friend ReadOnly Property ShihonKichuGenshoTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShihonKichuGenshoTotal
            End Get
        End Property

        Friend ReadOnly Property ShihonKichuZokaTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShihonKichuZokaTotal
            End Get
        End Property

        Friend ReadOnly Property ShihonSashihikiTsumitateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShihonSashihikiTsumitate
            End Get
        End Property

        ''' <summary>
        ''' Decimal column accessor for the first of two numbered KensaKekkaSagaku columns.
        ''' </summary>
        Friend ReadOnly Property KensaKekkaSagaku1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKensaKekkaSagaku1
            End Get
        End Property

        Friend ReadOnly Property KensaKekkaSagaku2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKensaKekkaSagaku2
            End Get
        End Property

        ''' <summary>
        ''' The column returned here is read-only, so row code can assign RowVersion only while a
        ''' row is detached from the table.
        ''' </summary>
        Friend ReadOnly Property RowVersionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRowVersion
            End Get
        End Property

        ''' <summary>
        ''' String column accessor; the typed row property passes its value through
        ''' NullReplace.NStr.
        ''' </summary>
        Friend ReadOnly Property LastUpdateUserIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastUpdateUserID
            End Get
        End Property

        ''' <summary>
        ''' DateTime column accessor; the typed row property casts its value directly.
        ''' </summary>
        Friend ReadOnly Property LastUpdateTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastUpdateTime
            End Get
        End Property

        ''' <summary>
        ''' Positional access to Rows with a typed result. An index outside 0 to Count - 1 throws
        ''' IndexOutOfRangeException, and rows marked Deleted still occupy positions.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As M_HtsB05x01Row
            Get
                Return CType(Me.Rows(index), M_HtsB05x01Row)
            End Get
        End Property

        ''' <summary>
        ''' Typed counterparts of RowChanged, RowChanging, RowDeleted and RowDeleting. They are
        ''' raised from the overrides below, after the base events.
        ''' </summary>
        Public Event M_HtsB05x01RowChanged As M_HtsB05x01RowChangeEventHandler

        ''' <summary>
        ''' Raised before a change is applied, so a handler sees the proposed action but the row
        ''' still holds its earlier values.
        ''' </summary>
        Public Event M_HtsB05x01RowChanging As M_HtsB05x01RowChangeEventHandler

        ''' <summary>
        ''' Raised after a row has been marked Deleted by Delete.
        ''' </summary>
        Public Event M_HtsB05x01RowDeleted As M_HtsB05x01RowChangeEventHandler

        ''' <summary>
        ''' Raised before a deletion, while the row's current values can still be read.
        ''' </summary>
        Public Event M_HtsB05x01RowDeleting As M_HtsB05x01RowChangeEventHandler

        ''' <summary>
        ''' Adds a row made by NewM_HtsB05x01Row. Rows.Add rejects a row owned by another table and,
        ''' with constraints enforced, throws on a duplicate or null key.
        ''' </summary>
        Public Overloads Sub AddM_HtsB05x01Row(ByVal row As M_HtsB05x01Row)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Creates, fills and adds a row in one call. Each argument lands in the column at the same
        ''' position, so the parameter order must match the column order fixed by InitClass.
        ''' Decimal, Boolean, Integer and Date parameters cannot carry a null, so this overload
        ''' never leaves those columns empty; use NewM_HtsB05x01Row and the Set...Null methods for
        ''' that.
        ''' </summary>
        Public Overloads Function AddM_HtsB05x01Row( _
                    ByVal JimushoID As String, _
                    ByVal NaibuID As Integer, _
                    ByVal RiekiReserveKishuTsumitate As Decimal, _
                    ByVal RiekiReserveKichuGensho As Decimal, _
                    ByVal RiekiReserveKichuZoka As Decimal, _
                    ByVal RiekiReserveSashihikiTsumitate As Decimal, _
                    ByVal KurikoshiKishuTsumitate As Decimal, _
                    ByVal KurikoshiKichuGensho As Decimal, _
                    ByVal KurikoshiKichuZokaUchi As Decimal, _
                    ByVal KurikoshiKichuZoka As Decimal, _
                    ByVal KurikoshiSashihikiTsumitate As Decimal, _
                    ByVal NozeiKishuTsumitate As Decimal, _
                    ByVal NozeiKichuGensho As Decimal, _
                    ByVal NozeiKichuZoka As Decimal, _
                    ByVal NozeiSashihikiTsumitate As Decimal, _
                    ByVal MinoHojinKishuTsumitate As Decimal, _
                    ByVal MinoHojinKichuGensho As Decimal, _
                    ByVal MinoHojinKichuGenshoKbn As Boolean, _
                    ByVal MinoHojinKichuZokaChukan As Decimal, _
                    ByVal MinoHojinKichuZokaChukanKbn As Boolean, _
                    ByVal MinoHojinKichuZokaKakutei As Decimal, _
                    ByVal MinoHojinKichuZokaKakuteiKbn As Boolean, _
                    ByVal MinoHojinSashihikiTsumitate As Decimal, _
                    ByVal MinoHojinSashihikiTsumitateKbn As Boolean, _
                    ByVal MinoDofukenKishuTsumitate As Decimal, _
                    ByVal MinoDofukenKichuGensho As Decimal, _
                    ByVal MinoDofukenKichuGenshoKbn As Boolean, _
                    ByVal MinoDofukenKichuZokaChukan As Decimal, _
                    ByVal MinoDofukenKichuZokaChukanKbn As Boolean, _
                    ByVal MinoDofukenKichuZokaKakutei As Decimal, _
                    ByVal MinoDofukenKichuZokaKakuteiKbn As Boolean, _
                    ByVal MinoDofukenSashihikiTsumitate As Decimal, _
                    ByVal MinoDofukenSashihikiTsumitateKbn As Boolean, _
                    ByVal MinoShichosonKishuTsumitate As Decimal, _
                    ByVal MinoShichosonKichuGensho As Decimal, _
                    ByVal MinoShichosonKichuGenshoKbn As Boolean, _
                    ByVal MinoShichosonKichuZokaChukan As Decimal, _
                    ByVal MinoShichosonKichuZokaChukanKbn As Boolean, _
                    ByVal MinoShichosonKichuZokaKakutei As Decimal, _
                    ByVal MinoShichosonKichuZokaKakuteiKbn As Boolean, _
                    ByVal MinoShichosonSashihikiTsumitate As Decimal, _
                    ByVal MinoShichosonSashihikiTsumitateKbn As Boolean, _
                    ByVal RiekiTsumitateKishuTsumitateTotal As Decimal, _
                    ByVal RiekiTsumitateKichuGenshoTotal As Decimal, _
                    ByVal RiekiTsumitateKichuZokaTotal As Decimal, _
                    ByVal RiekiTsumitateSashihikiTsumitateTotal As Decimal, _
                    ByVal ShihonShusshiKishuTsumitate As Decimal, _
                    ByVal ShihonShusshiKichuGensho As Decimal, _
                    ByVal ShihonShusshiKichuZoka As Decimal, _
                    ByVal ShihonShusshiSashihikiTsumitate As Decimal, _
                    ByVal ShihonShusshiSashihikiTsumitateKbn As Boolean, _
                    ByVal ShihonReserveKishuTsumitate As Decimal, _
                    ByVal ShihonReserveKichuGensho As Decimal, _
                    ByVal ShihonReserveKichuZoka As Decimal, _
                    ByVal ShihonReserveSashihikiTsumitate As Decimal, _
                    ByVal ShihonKbnName1 As String, _
                    ByVal ShihonKishuTsumitate1 As Decimal, _
                    ByVal ShihonKichuGensho1 As Decimal, _
                    ByVal ShihonKichuZoka1 As Decimal, _
                    ByVal ShihonSashihikiTsumitate1 As Decimal, _
                    ByVal ShihonKbnName2 As String, _
                    ByVal ShihonKishuTsumitate2 As Decimal, _
                    ByVal ShihonKichuGensho2 As Decimal, _
                    ByVal ShihonKichuZoka2 As Decimal, _
                    ByVal ShihonSashihikiTsumitate2 As Decimal, _
                    ByVal ShihonKishuTsumitateTotal As Decimal, _
                    ByVal ShihonKichuGenshoTotal As Decimal, _
                    ByVal ShihonKichuZokaTotal As Decimal, _
                    ByVal ShihonSashihikiTsumitate As Decimal, _
                    ByVal KensaKekkaSagaku1 As Decimal, _
                    ByVal KensaKekkaSagaku2 As Decimal, _
                    ByVal RowVersion() As Byte, _
                    ByVal LastUpdateUserID As String, _
                    ByVal LastUpdateTime As Date) As M_HtsB05x01Row
            ' NewRow goes through NewRowFromBuilder, so the new row is already an M_HtsB05x01Row
            ' and the cast holds.
            Dim rowM_HtsB05x01Row As M_HtsB05x01Row = CType(Me.NewRow, M_HtsB05x01Row)
            ' ItemArray assigns by position: element 0 goes to JimushoID, element 1 to NaibuID,
            ' and so on. Because the row is still detached here, the read-only RowVersion column
            ' can receive its value.
            rowM_HtsB05x01Row.ItemArray = New Object() {JimushoID, NaibuID, RiekiReserveKishuTsumitate, RiekiReserveKichuGensho, RiekiReserveKichuZoka, RiekiReserveSashihikiTsumitate, KurikoshiKishuTsumitate, KurikoshiKichuGensho, KurikoshiKichuZokaUchi, KurikoshiKichuZoka, KurikoshiSashihikiTsumitate, NozeiKishuTsumitate, NozeiKichuGensho, NozeiKichuZoka, NozeiSashihikiTsumitate, MinoHojinKishuTsumitate, MinoHojinKichuGensho, MinoHojinKichuGenshoKbn, MinoHojinKichuZokaChukan, MinoHojinKichuZokaChukanKbn, MinoHojinKichuZokaKakutei, MinoHojinKichuZokaKakuteiKbn, MinoHojinSashihikiTsumitate, MinoHojinSashihikiTsumitateKbn, MinoDofukenKishuTsumitate, MinoDofukenKichuGensho, MinoDofukenKichuGenshoKbn, MinoDofukenKichuZokaChukan, MinoDofukenKichuZokaChukanKbn, MinoDofukenKichuZokaKakutei, MinoDofukenKichuZokaKakuteiKbn, MinoDofukenSashihikiTsumitate, MinoDofukenSashihikiTsumitateKbn, MinoShichosonKishuTsumitate, MinoShichosonKichuGensho, MinoShichosonKichuGenshoKbn, MinoShichosonKichuZokaChukan, MinoShichosonKichuZokaChukanKbn, MinoShichosonKichuZokaKakutei, MinoShichosonKichuZokaKakuteiKbn, MinoShichosonSashihikiTsumitate, MinoShichosonSashihikiTsumitateKbn, RiekiTsumitateKishuTsumitateTotal, RiekiTsumitateKichuGenshoTotal, RiekiTsumitateKichuZokaTotal, RiekiTsumitateSashihikiTsumitateTotal, ShihonShusshiKishuTsumitate, ShihonShusshiKichuGensho, ShihonShusshiKichuZoka, ShihonShusshiSashihikiTsumitate, ShihonShusshiSashihikiTsumitateKbn, ShihonReserveKishuTsumitate, ShihonReserveKichuGensho, ShihonReserveKichuZoka, ShihonReserveSashihikiTsumitate, ShihonKbnName1, ShihonKishuTsumitate1, ShihonKichuGensho1, ShihonKichuZoka1, ShihonSashihikiTsumitate1, ShihonKbnName2, ShihonKishuTsumitate2, ShihonKichuGensho2, ShihonKichuZoka2, ShihonSashihikiTsumitate2, ShihonKishuTsumitateTotal, ShihonKichuGenshoTotal, ShihonKichuZokaTotal, ShihonSashihikiTsumitate, KensaKekkaSagaku1, KensaKekkaSagaku2, RowVersion, LastUpdateUserID, LastUpdateTime}
            ' The key constraint is checked here. Adding ("A", 1) when ("a", 1) already exists
            ' throws ConstraintException, because the owning DataSet compares case-insensitively.
            Me.Rows.Add(rowM_HtsB05x01Row)
            ' Returns the added row, so the caller can keep editing it; later assignments raise
            ' the typed change events.
            Return rowM_HtsB05x01Row
        End Function

        ''' <summary>
        ''' Looks up a row by the primary key set in InitClass, JimushoID first and NaibuID second,
        ''' and returns Nothing when no row matches. String comparison follows the table's
        ''' CaseSensitive setting.
        ''' </summary>
        Public Function FindByJimushoIDNaibuID(ByVal JimushoID As String, ByVal NaibuID As Integer) As M_HtsB05x01Row
            Return CType(Me.Rows.Find(New Object() {JimushoID, NaibuID}), M_HtsB05x01Row)
        End Function

        ''' <summary>
        ''' Lets For Each run over the table directly. Items come typed as Object and include rows
        ''' marked Deleted; reading a Deleted row's current values throws
        ''' DeletedRowInaccessibleException.
        ''' </summary>
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' Copies the schema only. InitVars then binds the copy's column fields to the copy's own
        ''' columns.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As M_HtsB05x01DataTable = CType(MyBase.Clone, M_HtsB05x01DataTable)
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' Gives the base Clone an instance of this class, which is what lets the cast in Clone
        ''' succeed.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New M_HtsB05x01DataTable()
        End Function

        ''' <summary>
        ''' Rebinds each column field by name. A name missing from Columns yields Nothing for that
        ''' field, so a merged schema that lacks a column breaks only the row properties that use
        ''' that column.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnJimushoID = MyBase.Columns("JimushoID")
            Me.columnNaibuID = MyBase.Columns("NaibuID")
            Me.columnRiekiReserveKishuTsumitate = MyBase.Columns("RiekiReserveKishuTsumitate")
            Me.columnRiekiReserveKichuGensho = MyBase.Columns("RiekiReserveKichuGensho")
            Me.columnRiekiReserveKichuZoka = MyBase.Columns("RiekiReserveKichuZoka")
            Me.columnRiekiReserveSashihikiTsumitate = MyBase.Columns("RiekiReserveSashihikiTsumitate")
            Me.columnKurikoshiKishuTsumitate = MyBase.Columns("KurikoshiKishuTsumitate")
            Me.columnKurikoshiKichuGensho = MyBase.Columns("KurikoshiKichuGensho")
            Me.columnKurikoshiKichuZokaUchi = MyBase.Columns("KurikoshiKichuZokaUchi")
            Me.columnKurikoshiKichuZoka = MyBase.Columns("KurikoshiKichuZoka")
            Me.columnKurikoshiSashihikiTsumitate = MyBase.Columns("KurikoshiSashihikiTsumitate")
            Me.columnNozeiKishuTsumitate = MyBase.Columns("NozeiKishuTsumitate")
            Me.columnNozeiKichuGensho = MyBase.Columns("NozeiKichuGensho")
            Me.columnNozeiKichuZoka = MyBase.Columns("NozeiKichuZoka")
            Me.columnNozeiSashihikiTsumitate = MyBase.Columns("NozeiSashihikiTsumitate")
            Me.columnMinoHojinKishuTsumitate = MyBase.Columns("MinoHojinKishuTsumitate")
            Me.columnMinoHojinKichuGensho = MyBase.Columns("MinoHojinKichuGensho")
            Me.columnMinoHojinKichuGenshoKbn = MyBase.Columns("MinoHojinKichuGenshoKbn")
            Me.columnMinoHojinKichuZokaChukan = MyBase.Columns("MinoHojinKichuZokaChukan")
            Me.columnMinoHojinKichuZokaChukanKbn = MyBase.Columns("MinoHojinKichuZokaChukanKbn")
            Me.columnMinoHojinKichuZokaKakutei = MyBase.Columns("MinoHojinKichuZokaKakutei")
            Me.columnMinoHojinKichuZokaKakuteiKbn = MyBase.Columns("MinoHojinKichuZokaKakuteiKbn")
            Me.columnMinoHojinSashihikiTsumitate = MyBase.Columns("MinoHojinSashihikiTsumitate")
            Me.columnMinoHojinSashihikiTsumitateKbn = MyBase.Columns("MinoHojinSashihikiTsumitateKbn")
            Me.columnMinoDofukenKishuTsumitate = MyBase.Columns("MinoDofukenKishuTsumitate")
            Me.columnMinoDofukenKichuGensho = MyBase.Columns("MinoDofukenKichuGensho")
            Me.columnMinoDofukenKichuGenshoKbn = MyBase.Columns("MinoDofukenKichuGenshoKbn")
            Me.columnMinoDofukenKichuZokaChukan = MyBase.Columns("MinoDofukenKichuZokaChukan")
            Me.columnMinoDofukenKichuZokaChukanKbn = MyBase.Columns("MinoDofukenKichuZokaChukanKbn")
            Me.columnMinoDofukenKichuZokaKakutei = MyBase.Columns("MinoDofukenKichuZokaKakutei")
            Me.columnMinoDofukenKichuZokaKakuteiKbn = MyBase.Columns("MinoDofukenKichuZokaKakuteiKbn")
            Me.columnMinoDofukenSashihikiTsumitate = MyBase.Columns("MinoDofukenSashihikiTsumitate")
            Me.columnMinoDofukenSashihikiTsumitateKbn = MyBase.Columns("MinoDofukenSashihikiTsumitateKbn")
            Me.columnMinoShichosonKishuTsumitate = MyBase.Columns("MinoShichosonKishuTsumitate")
            Me.columnMinoShichosonKichuGensho = MyBase.Columns("MinoShichosonKichuGensho")
            Me.columnMinoShichosonKichuGenshoKbn = MyBase.Columns("MinoShichosonKichuGenshoKbn")
            Me.columnMinoShichosonKichuZokaChukan = MyBase.Columns("MinoShichosonKichuZokaChukan")
            Me.columnMinoShichosonKichuZokaChukanKbn = MyBase.Columns("MinoShichosonKichuZokaChukanKbn")
            Me.columnMinoShichosonKichuZokaKakutei = MyBase.Columns("MinoShichosonKichuZokaKakutei")
            Me.columnMinoShichosonKichuZokaKakuteiKbn = MyBase.Columns("MinoShichosonKichuZokaKakuteiKbn")
            Me.columnMinoShichosonSashihikiTsumitate = MyBase.Columns("MinoShichosonSashihikiTsumitate")
            Me.columnMinoShichosonSashihikiTsumitateKbn = MyBase.Columns("MinoShichosonSashihikiTsumitateKbn")
            Me.columnRiekiTsumitateKishuTsumitateTotal = MyBase.Columns("RiekiTsumitateKishuTsumitateTotal")
            Me.columnRiekiTsumitateKichuGenshoTotal = MyBase.Columns("RiekiTsumitateKichuGenshoTotal")
            Me.columnRiekiTsumitateKichuZokaTotal = MyBase.Columns("RiekiTsumitateKichuZokaTotal")
            Me.columnRiekiTsumitateSashihikiTsumitateTotal = MyBase.Columns("RiekiTsumitateSashihikiTsumitateTotal")
            Me.columnShihonShusshiKishuTsumitate = MyBase.Columns("ShihonShusshiKishuTsumitate")
            Me.columnShihonShusshiKichuGensho = MyBase.Columns("ShihonShusshiKichuGensho")
            Me.columnShihonShusshiKichuZoka = MyBase.Columns("ShihonShusshiKichuZoka")
            Me.columnShihonShusshiSashihikiTsumitate = MyBase.Columns("ShihonShusshiSashihikiTsumitate")
            Me.columnShihonShusshiSashihikiTsumitateKbn = MyBase.Columns("ShihonShusshiSashihikiTsumitateKbn")
            Me.columnShihonReserveKishuTsumitate = MyBase.Columns("ShihonReserveKishuTsumitate")
            Me.columnShihonReserveKichuGensho = MyBase.Columns("ShihonReserveKichuGensho")
            Me.columnShihonReserveKichuZoka = MyBase.Columns("ShihonReserveKichuZoka")
            Me.columnShihonReserveSashihikiTsumitate = MyBase.Columns("ShihonReserveSashihikiTsumitate")
            Me.columnShihonKbnName1 = MyBase.Columns("ShihonKbnName1")
            Me.columnShihonKishuTsumitate1 = MyBase.Columns("ShihonKishuTsumitate1")
            Me.columnShihonKichuGensho1 = MyBase.Columns("ShihonKichuGensho1")
            Me.columnShihonKichuZoka1 = MyBase.Columns("ShihonKichuZoka1")
            Me.columnShihonSashihikiTsumitate1 = MyBase.Columns("ShihonSashihikiTsumitate1")
            Me.columnShihonKbnName2 = MyBase.Columns("ShihonKbnName2")
            Me.columnShihonKishuTsumitate2 = MyBase.Columns("ShihonKishuTsumitate2")
            Me.columnShihonKichuGensho2 = MyBase.Columns("ShihonKichuGensho2")
            Me.columnShihonKichuZoka2 = MyBase.Columns("ShihonKichuZoka2")
            Me.columnShihonSashihikiTsumitate2 = MyBase.Columns("ShihonSashihikiTsumitate2")
            Me.columnShihonKishuTsumitateTotal = MyBase.Columns("ShihonKishuTsumitateTotal")
            Me.columnShihonKichuGenshoTotal = MyBase.Columns("ShihonKichuGenshoTotal")
            Me.columnShihonKichuZokaTotal = MyBase.Columns("ShihonKichuZokaTotal")
            Me.columnShihonSashihikiTsumitate = MyBase.Columns("ShihonSashihikiTsumitate")
            Me.columnKensaKekkaSagaku1 = MyBase.Columns("KensaKekkaSagaku1")
            Me.columnKensaKekkaSagaku2 = MyBase.Columns("KensaKekkaSagaku2")
            Me.columnRowVersion = MyBase.Columns("RowVersion")
            Me.columnLastUpdateUserID = MyBase.Columns("LastUpdateUserID")
            Me.columnLastUpdateTime = MyBase.Columns("LastUpdateTime")
        End Sub

        ''' <summary>
        ''' Defines the schema for a new table. Columns are added in a fixed order that ItemArray
        ''' and the long AddM_HtsB05x01Row overload rely on; then the composite primary key and the
        ''' column rules are set.
        ''' </summary>
        Private Sub InitClass()
            ' MappingType.Element writes each column as an XML element when the DataSet is saved
            ' as XML. The DataType given here is the type a cell's value is converted to on
            ' assignment, so assigning "12.5" to a Decimal column stores 12.5.
            Me.columnJimushoID = New Global.System.Data.DataColumn("JimushoID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJimushoID)
            ' NaibuID is the only Integer column; its typed row property reads it through
            ' NullReplace.NInt.
            Me.columnNaibuID = New Global.System.Data.DataColumn("NaibuID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNaibuID)
            Me.columnRiekiReserveKishuTsumitate = New Global.System.Data.DataColumn("RiekiReserveKishuTsumitate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRiekiReserveKishuTsumitate)
            Me.columnRiekiReserveKichuGensho = New Global.System.Data.DataColumn("RiekiReserveKichuGensho", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRiekiReserveKichuGensho)
            Me.columnRiekiReserveKichuZoka = New Global.System.Data.DataColumn("RiekiReserveKichuZoka", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRiekiReserveKichuZoka)
            Me.columnRiekiReserveSashihikiTsumitate = New Global.System.Data.DataColumn("RiekiReserveSashihikiTsumitate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRiekiReserveSashihikiTsumitate)
            Me.columnKurikoshiKishuTsumitate = New Global.System.Data.DataColumn("KurikoshiKishuTsumitate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKurikoshiKishuTsumitate)
            Me.columnKurikoshiKichuGensho = New Global.System.Data.DataColumn("KurikoshiKichuGensho", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKurikoshiKichuGensho)
            Me.columnKurikoshiKichuZokaUchi = New Global.System.Data.DataColumn("KurikoshiKichuZokaUchi", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKurikoshiKichuZokaUchi)
            Me.columnKurikoshiKichuZoka = New Global.System.Data.DataColumn("KurikoshiKichuZoka", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKurikoshiKichuZoka)
            Me.columnKurikoshiSashihikiTsumitate = New Global.System.Data.DataColumn("KurikoshiSashihikiTsumitate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKurikoshiSashihikiTsumitate)
            Me.columnNozeiKishuTsumitate = New Global.System.Data.DataColumn("NozeiKishuTsumitate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNozeiKishuTsumitate)
            Me.columnNozeiKichuGensho = New Global.System.Data.DataColumn("NozeiKichuGensho", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNozeiKichuGensho)
            Me.columnNozeiKichuZoka = New Global.System.Data.DataColumn("NozeiKichuZoka", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNozeiKichuZoka)
            Me.columnNozeiSashihikiTsumitate = New Global.System.Data.DataColumn("NozeiSashihikiTsumitate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNozeiSashihikiTsumitate)
            Me.columnMinoHojinKishuTsumitate = New Global.System.Data.DataColumn("MinoHojinKishuTsumitate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMinoHojinKishuTsumitate)
            Me.columnMinoHojinKichuGensho = New Global.System.Data.DataColumn("MinoHojinKichuGensho", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMinoHojinKichuGensho)
            ' First Boolean column. Boolean cells accept True, False or DBNull, and only the
            ' N-prefixed row property can return the DBNull.
            Me.columnMinoHojinKichuGenshoKbn = New Global.System.Data.DataColumn("MinoHojinKichuGenshoKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMinoHojinKichuGenshoKbn)
            Me.columnMinoHojinKichuZokaChukan = New Global.System.Data.DataColumn("MinoHojinKichuZokaChukan", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMinoHojinKichuZokaChukan)
            Me.columnMinoHojinKichuZokaChukanKbn = New Global.System.Data.DataColumn("MinoHojinKichuZokaChukanKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMinoHojinKichuZokaChukanKbn)
            Me.columnMinoHojinKichuZokaKakutei = New Global.System.Data.DataColumn("MinoHojinKichuZokaKakutei", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMinoHojinKichuZokaKakutei)
            Me.columnMinoHojinKichuZokaKakuteiKbn = New Global.System.Data.DataColumn("MinoHojinKichuZokaKakuteiKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMinoHojinKichuZokaKakuteiKbn)
            Me.columnMinoHojinSashihikiTsumitate = New Global.System.Data.DataColumn("MinoHojinSashihikiTsumitate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMinoHojinSashihikiTsumitate)
            Me.columnMinoHojinSashihikiTsumitateKbn = New Global.System.Data.DataColumn("MinoHojinSashihikiTsumitateKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMinoHojinSashihikiTsumitateKbn)
            Me.columnMinoDofukenKishuTsumitate = New Global.System.Data.DataColumn("MinoDofukenKishuTsumitate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMinoDofukenKishuTsumitate)
            Me.columnMinoDofukenKichuGensho = New Global.System.Data.DataColumn("MinoDofukenKichuGensho", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMinoDofukenKichuGensho)
            Me.columnMinoDofukenKichuGenshoKbn = New Global.System.Data.DataColumn("MinoDofukenKichuGenshoKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMinoDofukenKichuGenshoKbn)
            Me.columnMinoDofukenKichuZokaChukan = New Global.System.Data.DataColumn("MinoDofukenKichuZokaChukan", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMinoDofukenKichuZokaChukan)
            Me.columnMinoDofukenKichuZokaChukanKbn = New Global.System.Data.DataColumn("MinoDofukenKichuZokaChukanKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMinoDofukenKichuZokaChukanKbn)
            Me.columnMinoDofukenKichuZokaKakutei = New Global.System.Data.DataColumn("MinoDofukenKichuZokaKakutei", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMinoDofukenKichuZokaKakutei)
            Me.columnMinoDofukenKichuZokaKakuteiKbn = New Global.System.Data.DataColumn("MinoDofukenKichuZokaKakuteiKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMinoDofukenKichuZokaKakuteiKbn)
            Me.columnMinoDofukenSashihikiTsumitate = New Global.System.Data.DataColumn("MinoDofukenSashihikiTsumitate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMinoDofukenSashihikiTsumitate)
            Me.columnMinoDofukenSashihikiTsumitateKbn = New Global.System.Data.DataColumn("MinoDofukenSashihikiTsumitateKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMinoDofukenSashihikiTsumitateKbn)
            Me.columnMinoShichosonKishuTsumitate = New Global.System.Data.DataColumn("MinoShichosonKishuTsumitate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMinoShichosonKishuTsumitate)
            Me.columnMinoShichosonKichuGensho = New Global.System.Data.DataColumn("MinoShichosonKichuGensho", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMinoShichosonKichuGensho)
            Me.columnMinoShichosonKichuGenshoKbn = New Global.System.Data.DataColumn("MinoShichosonKichuGenshoKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMinoShichosonKichuGenshoKbn)
            Me.columnMinoShichosonKichuZokaChukan = New Global.System.Data.DataColumn("MinoShichosonKichuZokaChukan", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMinoShichosonKichuZokaChukan)
            Me.columnMinoShichosonKichuZokaChukanKbn = New Global.System.Data.DataColumn("MinoShichosonKichuZokaChukanKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMinoShichosonKichuZokaChukanKbn)
            Me.columnMinoShichosonKichuZokaKakutei = New Global.System.Data.DataColumn("MinoShichosonKichuZokaKakutei", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMinoShichosonKichuZokaKakutei)
            Me.columnMinoShichosonKichuZokaKakuteiKbn = New Global.System.Data.DataColumn("MinoShichosonKichuZokaKakuteiKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMinoShichosonKichuZokaKakuteiKbn)
            Me.columnMinoShichosonSashihikiTsumitate = New Global.System.Data.DataColumn("MinoShichosonSashihikiTsumitate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMinoShichosonSashihikiTsumitate)
            Me.columnMinoShichosonSashihikiTsumitateKbn = New Global.System.Data.DataColumn("MinoShichosonSashihikiTsumitateKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMinoShichosonSashihikiTsumitateKbn)
            Me.columnRiekiTsumitateKishuTsumitateTotal = New Global.System.Data.DataColumn("RiekiTsumitateKishuTsumitateTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRiekiTsumitateKishuTsumitateTotal)
            Me.columnRiekiTsumitateKichuGenshoTotal = New Global.System.Data.DataColumn("RiekiTsumitateKichuGenshoTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRiekiTsumitateKichuGenshoTotal)
            Me.columnRiekiTsumitateKichuZokaTotal = New Global.System.Data.DataColumn("RiekiTsumitateKichuZokaTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRiekiTsumitateKichuZokaTotal)
            Me.columnRiekiTsumitateSashihikiTsumitateTotal = New Global.System.Data.DataColumn("RiekiTsumitateSashihikiTsumitateTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRiekiTsumitateSashihikiTsumitateTotal)
            Me.columnShihonShusshiKishuTsumitate = New Global.System.Data.DataColumn("ShihonShusshiKishuTsumitate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShihonShusshiKishuTsumitate)
            Me.columnShihonShusshiKichuGensho = New Global.System.Data.DataColumn("ShihonShusshiKichuGensho", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShihonShusshiKichuGensho)
            Me.columnShihonShusshiKichuZoka = New Global.System.Data.DataColumn("ShihonShusshiKichuZoka", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShihonShusshiKichuZoka)
            Me.columnShihonShusshiSashihikiTsumitate = New Global.System.Data.DataColumn("ShihonShusshiSashihikiTsumitate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShihonShusshiSashihikiTsumitate)
            Me.columnShihonShusshiSashihikiTsumitateKbn = New Global.System.Data.DataColumn("ShihonShusshiSashihikiTsumitateKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShihonShusshiSashihikiTsumitateKbn)
            Me.columnShihonReserveKishuTsumitate = New Global.System.Data.DataColumn("ShihonReserveKishuTsumitate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShihonReserveKishuTsumitate)
            Me.columnShihonReserveKichuGensho = New Global.System.Data.DataColumn("ShihonReserveKichuGensho", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShihonReserveKichuGensho)
            Me.columnShihonReserveKichuZoka = New Global.System.Data.DataColumn("ShihonReserveKichuZoka", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShihonReserveKichuZoka)
            Me.columnShihonReserveSashihikiTsumitate = New Global.System.Data.DataColumn("ShihonReserveSashihikiTsumitate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShihonReserveSashihikiTsumitate)
            ' ShihonKbnName1 is created as String, so its typed row getter uses NullReplace.NStr
            ' rather than NDec.
            Me.columnShihonKbnName1 = New Global.System.Data.DataColumn("ShihonKbnName1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShihonKbnName1)
            Me.columnShihonKishuTsumitate1 = New Global.System.Data.DataColumn("ShihonKishuTsumitate1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShihonKishuTsumitate1)
            Me.columnShihonKichuGensho1 = New Global.System.Data.DataColumn("ShihonKichuGensho1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShihonKichuGensho1)
            Me.columnShihonKichuZoka1 = New Global.System.Data.DataColumn("ShihonKichuZoka1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShihonKichuZoka1)
            Me.columnShihonSashihikiTsumitate1 = New Global.System.Data.DataColumn("ShihonSashihikiTsumitate1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShihonSashihikiTsumitate1)
            Me.columnShihonKbnName2 = New Global.System.Data.DataColumn("ShihonKbnName2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShihonKbnName2)
            Me.columnShihonKishuTsumitate2 = New Global.System.Data.DataColumn("ShihonKishuTsumitate2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShihonKishuTsumitate2)
            Me.columnShihonKichuGensho2 = New Global.System.Data.DataColumn("ShihonKichuGensho2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShihonKichuGensho2)
            Me.columnShihonKichuZoka2 = New Global.System.Data.DataColumn("ShihonKichuZoka2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShihonKichuZoka2)
            Me.columnShihonSashihikiTsumitate2 = New Global.System.Data.DataColumn("ShihonSashihikiTsumitate2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShihonSashihikiTsumitate2)
            Me.columnShihonKishuTsumitateTotal = New Global.System.Data.DataColumn("ShihonKishuTsumitateTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShihonKishuTsumitateTotal)
            Me.columnShihonKichuGenshoTotal = New Global.System.Data.DataColumn("ShihonKichuGenshoTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShihonKichuGenshoTotal)
            Me.columnShihonKichuZokaTotal = New Global.System.Data.DataColumn("ShihonKichuZokaTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShihonKichuZokaTotal)
            Me.columnShihonSashihikiTsumitate = New Global.System.Data.DataColumn("ShihonSashihikiTsumitate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShihonSashihikiTsumitate)
            Me.columnKensaKekkaSagaku1 = New Global.System.Data.DataColumn("KensaKekkaSagaku1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKensaKekkaSagaku1)
            Me.columnKensaKekkaSagaku2 = New Global.System.Data.DataColumn("KensaKekkaSagaku2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKensaKekkaSagaku2)
            ' Binary column. The typed RowVersion getter returns its value as Byte() with no null
            ' substitute.
            Me.columnRowVersion = New Global.System.Data.DataColumn("RowVersion", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRowVersion)
            Me.columnLastUpdateUserID = New Global.System.Data.DataColumn("LastUpdateUserID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdateUserID)
            ' DateTime column. The typed LastUpdateTime getter casts its value directly, so a null
            ' cell cannot be read through that getter.
            Me.columnLastUpdateTime = New Global.System.Data.DataColumn("LastUpdateTime", GetType(DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdateTime)
            ' With isPrimaryKey True, this constraint becomes the table's PrimaryKey, which
            ' Rows.Find needs. Its name, HtsB05x01DataKey1, is how it appears in Constraints and
            ' in the written schema.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("HtsB05x01DataKey1", New Global.System.Data.DataColumn() {Me.columnJimushoID, Me.columnNaibuID}, True))
            ' Null key parts are refused with NoNullAllowedException when rows are added or
            ' edited, for example a row with NaibuID set but JimushoID left null.
            Me.columnJimushoID.AllowDBNull = False
            Me.columnNaibuID.AllowDBNull = False
            ' Once a row belongs to the table, assigning RowVersion, directly or through
            ' SetRowVersionNull, throws ReadOnlyException. Values can only be given while the row
            ' is detached, as AddM_HtsB05x01Row does.
            Me.columnRowVersion.ReadOnly = True
        End Sub

        ''' <summary>
        ''' Returns a detached row holding the columns' default values. It joins the table only
        ''' through AddM_HtsB05x01Row or Rows.Add, and constraints are not checked until then.
        ''' </summary>
        Public Function NewM_HtsB05x01Row() As M_HtsB05x01Row
            Return CType(Me.NewRow, M_HtsB05x01Row)
        End Function

        ''' <summary>
        ''' Row factory used by NewRow, so the rows this table creates are M_HtsB05x01Row instances.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New M_HtsB05x01Row(builder)
        End Function

        ''' <summary>
        ''' Tells the framework which row type to use when it allocates row arrays, for example in
        ''' Select, so those arrays can be cast to M_HtsB05x01Row().
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(M_HtsB05x01Row)
        End Function

        ''' <summary>
        ''' Base handling runs first, so DataTable.RowChanged subscribers see the change before
        ''' typed subscribers do. The hidden event field is tested so that no event-args object is
        ''' built when nobody is listening.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.M_HtsB05x01RowChangedEvent) Is Nothing) Then
                ' The cast holds because this table creates only M_HtsB05x01Row instances.
                ' e.Action tells listeners whether the row was added, changed, committed or rolled
                ' back.
                RaiseEvent M_HtsB05x01RowChanged(Me, New M_HtsB05x01RowChangeEvent(CType(e.Row, M_HtsB05x01Row), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Raised before a change is applied. An exception thrown by a typed handler propagates to
        ''' the code that made the change.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.M_HtsB05x01RowChangingEvent) Is Nothing) Then
                RaiseEvent M_HtsB05x01RowChanging(Me, New M_HtsB05x01RowChangeEvent(CType(e.Row, M_HtsB05x01Row), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Raised after Delete has marked the row. Reading the row's current values from a handler
        ''' throws DeletedRowInaccessibleException, so a handler can only read the Original version.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.M_HtsB05x01RowDeletedEvent) Is Nothing) Then
                RaiseEvent M_HtsB05x01RowDeleted(Me, New M_HtsB05x01RowChangeEvent(CType(e.Row, M_HtsB05x01Row), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Raised before Delete takes effect, while the row's values can still be read in the usual
        ''' way.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.M_HtsB05x01RowDeletingEvent) Is Nothing) Then
                RaiseEvent M_HtsB05x01RowDeleting(Me, New M_HtsB05x01RowChangeEvent(CType(e.Row, M_HtsB05x01Row), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Rows.Remove deletes the row and accepts the deletion at once. The row leaves the table
        ''' without passing through a Deleted state, so GetChanges will not report it; calling the
        ''' row's Delete keeps that state instead.
        ''' </summary>
        Public Sub RemoveM_HtsB05x01Row(ByVal row As M_HtsB05x01Row)
            Me.Rows.Remove(row)
        End Sub

    End Class

    ''' <summary>
    ''' Typed row. Each column has an N-prefixed Object property that reads and writes the raw cell,
    ''' including DBNull, and a typed property; most columns also have Is...Null and Set...Null
    ''' methods. Cells are addressed by the column name taken from the table's cached columns.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerStepThrough()> _
    Public Class M_HtsB05x01Row
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Owning table, fixed at construction. Each property reaches its column name through it,
        ''' so the table's column fields must be bound before any property is used.
        ''' </summary>
        Private tableM_HtsB05x01 As M_HtsB05x01DataTable

        ''' <summary>
        ''' Only the table's NewRowFromBuilder calls this. The builder has already tied the row to
        ''' its table, so the cast yields that typed table.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableM_HtsB05x01 = CType(Me.Table, M_HtsB05x01DataTable)
        End Sub

        ''' <summary>
        ''' Raw cell value as Object. It returns DBNull.Value for an empty cell and accepts
        ''' DBNull.Value on write, which the typed JimushoID property cannot express. A DBNull
        ''' written here is rejected with NoNullAllowedException when the row is added or its edit
        ''' ends, because this key column refuses nulls.
        ''' </summary>
        Public Property NJimushoID() As Object
            Get
                Return Me(Me.tableM_HtsB05x01.JimushoIDColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB05x01.JimushoIDColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Typed key value. The getter passes the cell through NullReplace.NStr and, unlike most
        ''' typed getters here, has no InvalidCastException handler.
        ''' </summary>
        Public Property JimushoID() As String
            Get
                Return NullReplace.NStr(Me(Me.tableM_HtsB05x01.JimushoIDColumn.ColumnName))
            End Get
            Set(ByVal value As String)
                Me(Me.tableM_HtsB05x01.JimushoIDColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw NaibuID cell. It lets a caller read or write DBNull, which the Integer property
        ''' cannot represent.
        ''' </summary>
        Public Property NNaibuID() As Object
            Get
                Return Me(Me.tableM_HtsB05x01.NaibuIDColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB05x01.NaibuIDColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Typed key part read through NullReplace.NInt; like JimushoID, it has no
        ''' StrongTypingException wrapper. Changing it on an attached row rechecks the primary key,
        ''' so moving ("A", 1) to ("A", 2) fails if ("A", 2) already exists.
        ''' </summary>
        Public Property NaibuID() As Integer
            Get
                Return NullReplace.NInt(Me(Me.tableM_HtsB05x01.NaibuIDColumn.ColumnName))
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableM_HtsB05x01.NaibuIDColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw cell. It returns the stored Decimal boxed, or DBNull.Value when the cell is empty,
        ''' with no substitution, so it is the way to tell a null apart from a stored value.
        ''' </summary>
        Public Property NRiekiReserveKishuTsumitate() As Object
            Get
                Return Me(Me.tableM_HtsB05x01.RiekiReserveKishuTsumitateColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB05x01.RiekiReserveKishuTsumitateColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' The typed getter reads the cell by column name and hands it to NullReplace.NDec. An
        ''' InvalidCastException from that read or conversion is rethrown as StrongTypingException
        ''' with the original as the inner exception. Setting 1500D stores 1500 and, on an attached
        ''' row, raises the change events.
        ''' </summary>
        Public Property RiekiReserveKishuTsumitate() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableM_HtsB05x01.RiekiReserveKishuTsumitateColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("?l?? DBNull ???????A?擾????????B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsB05x01.RiekiReserveKishuTsumitateColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw access; writing a string such as "250" makes the Decimal column convert it to 250,
        ''' and an unconvertible string throws ArgumentException.
        ''' </summary>
        Public Property NRiekiReserveKichuGensho() As Object
            Get
                Return Me(Me.tableM_HtsB05x01.RiekiReserveKichuGenshoColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB05x01.RiekiReserveKichuGenshoColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Same getter pattern as the column above: NullReplace.NDec, with a cast failure surfacing
        ''' as StrongTypingException. The setter always stores a number, so clearing the cell needs
        ''' SetRiekiReserveKichuGenshoNull.
        ''' </summary>
        Public Property RiekiReserveKichuGensho() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableM_HtsB05x01.RiekiReserveKichuGenshoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("?l?? DBNull ???????A?擾????????B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsB05x01.RiekiReserveKichuGenshoColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw Object view of the cell; on a row marked Deleted, reading it throws
        ''' DeletedRowInaccessibleException.
        ''' </summary>
        Public Property NRiekiReserveKichuZoka() As Object
            Get
                Return Me(Me.tableM_HtsB05x01.RiekiReserveKichuZokaColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB05x01.RiekiReserveKichuZokaColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Typed Decimal access through NullReplace.NDec. Inside BeginEdit, the change events for
        ''' this setter are held until EndEdit.
        ''' </summary>
        Public Property RiekiReserveKichuZoka() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableM_HtsB05x01.RiekiReserveKichuZokaColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("?l?? DBNull ???????A?擾????????B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsB05x01.RiekiReserveKichuZokaColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw cell, returned as is; use it where a stored zero and a null must be handled
        ''' differently.
        ''' </summary>
        Public Property NRiekiReserveSashihikiTsumitate() As Object
            Get
                Return Me(Me.tableM_HtsB05x01.RiekiReserveSashihikiTsumitateColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB05x01.RiekiReserveSashihikiTsumitateColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Typed getter through NullReplace.NDec. Nothing in this class derives this value from the
        ''' other columns of its group; it holds only what was assigned or loaded.
        ''' </summary>
        Public Property RiekiReserveSashihikiTsumitate() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableM_HtsB05x01.RiekiReserveSashihikiTsumitateColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("?l?? DBNull ???????A?擾????????B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsB05x01.RiekiReserveSashihikiTsumitateColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw Object accessor; assigning DBNull.Value here has the same effect as
        ''' SetKurikoshiKishuTsumitateNull.
        ''' </summary>
        Public Property NKurikoshiKishuTsumitate() As Object
            Get
                Return Me(Me.tableM_HtsB05x01.KurikoshiKishuTsumitateColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB05x01.KurikoshiKishuTsumitateColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal getter via NullReplace.NDec, with InvalidCastException rewrapped as
        ''' StrongTypingException. On a detached row the setter raises no events; they start once
        ''' the row is added.
        ''' </summary>
        Public Property KurikoshiKishuTsumitate() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableM_HtsB05x01.KurikoshiKishuTsumitateColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("?l?? DBNull ???????A?擾????????B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsB05x01.KurikoshiKishuTsumitateColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw cell access with no null substitution.
        ''' </summary>
        Public Property NKurikoshiKichuGensho() As Object
            Get
                Return Me(Me.tableM_HtsB05x01.KurikoshiKichuGenshoColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB05x01.KurikoshiKichuGenshoColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Typed read through NullReplace.NDec. A value such as 12.345D is stored with its full
        ''' Decimal scale, since the column has no precision limit.
        ''' </summary>
        Public Property KurikoshiKichuGensho() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableM_HtsB05x01.KurikoshiKichuGenshoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("?l?? DBNull ???????A?擾????????B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsB05x01.KurikoshiKichuGenshoColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw accessor for the cell that the typed KurikoshiKichuZokaUchi property converts.
        ''' </summary>
        Public Property NKurikoshiKichuZokaUchi() As Object
            Get
                Return Me(Me.tableM_HtsB05x01.KurikoshiKichuZokaUchiColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB05x01.KurikoshiKichuZokaUchiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Typed getter through NullReplace.NDec. The column is independent of KurikoshiKichuZoka;
        ''' no code here relates the two values.
        ''' </summary>
        Public Property KurikoshiKichuZokaUchi() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableM_HtsB05x01.KurikoshiKichuZokaUchiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("?l?? DBNull ???????A?擾????????B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsB05x01.KurikoshiKichuZokaUchiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw Object accessor; reads return DBNull.Value for an empty cell.
        ''' </summary>
        Public Property NKurikoshiKichuZoka() As Object
            Get
                Return Me(Me.tableM_HtsB05x01.KurikoshiKichuZokaColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB05x01.KurikoshiKichuZokaColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal getter via NullReplace.NDec. Each assignment on an attached row raises
        ''' M_HtsB05x01RowChanging and then M_HtsB05x01RowChanged when handlers are attached.
        ''' </summary>
        Public Property KurikoshiKichuZoka() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableM_HtsB05x01.KurikoshiKichuZokaColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("?l?? DBNull ???????A?擾????????B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsB05x01.KurikoshiKichuZokaColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw cell, returned unconverted.
        ''' </summary>
        Public Property NKurikoshiSashihikiTsumitate() As Object
            Get
                Return Me(Me.tableM_HtsB05x01.KurikoshiSashihikiTsumitateColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB05x01.KurikoshiSashihikiTsumitateColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Typed Decimal access. As with the other Sashihiki columns, the stored value is not
        ''' recomputed here from its group's other columns.
        ''' </summary>
        Public Property KurikoshiSashihikiTsumitate() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableM_HtsB05x01.KurikoshiSashihikiTsumitateColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("?l?? DBNull ???????A?擾????????B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsB05x01.KurikoshiSashihikiTsumitateColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw accessor; accepts DBNull.Value or any value the Decimal column can convert.
        ''' </summary>
        Public Property NNozeiKishuTsumitate() As Object
            Get
                Return Me(Me.tableM_HtsB05x01.NozeiKishuTsumitateColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB05x01.NozeiKishuTsumitateColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Getter via NullReplace.NDec; a cast failure becomes StrongTypingException, keeping the
        ''' original exception as its cause.
        ''' </summary>
        Public Property NozeiKishuTsumitate() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableM_HtsB05x01.NozeiKishuTsumitateColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("?l?? DBNull ???????A?擾????????B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsB05x01.NozeiKishuTsumitateColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw Object view of the cell, including DBNull.
        ''' </summary>
        Public Property NNozeiKichuGensho() As Object
            Get
                Return Me(Me.tableM_HtsB05x01.NozeiKichuGenshoColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB05x01.NozeiKichuGenshoColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Typed Decimal getter through NullReplace.NDec; the setter's value is converted to the
        ''' column's Decimal type on storage.
        ''' </summary>
        Public Property NozeiKichuGensho() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableM_HtsB05x01.NozeiKichuGenshoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("?l?? DBNull ???????A?擾????????B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsB05x01.NozeiKichuGenshoColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw cell access without substitution.
        ''' </summary>
        Public Property NNozeiKichuZoka() As Object
            Get
                Return Me(Me.tableM_HtsB05x01.NozeiKichuZokaColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB05x01.NozeiKichuZokaColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal getter via NullReplace.NDec. Reading it from a row in the Deleted state throws
        ''' before NDec is reached.
        ''' </summary>
        Public Property NozeiKichuZoka() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableM_HtsB05x01.NozeiKichuZokaColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("?l?? DBNull ???????A?擾????????B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsB05x01.NozeiKichuZokaColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw accessor for the last column of this group.
        ''' </summary>
        Public Property NNozeiSashihikiTsumitate() As Object
            Get
                Return Me(Me.tableM_HtsB05x01.NozeiSashihikiTsumitateColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB05x01.NozeiSashihikiTsumitateColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Typed Decimal access; as for the other Sashihiki columns, no code here derives its
        ''' value.
        ''' </summary>
        Public Property NozeiSashihikiTsumitate() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableM_HtsB05x01.NozeiSashihikiTsumitateColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("?l?? DBNull ???????A?擾????????B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsB05x01.NozeiSashihikiTsumitateColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw Object accessor for the first column of the MinoHojin group.
        ''' </summary>
        Public Property NMinoHojinKishuTsumitate() As Object
            Get
                Return Me(Me.tableM_HtsB05x01.MinoHojinKishuTsumitateColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB05x01.MinoHojinKishuTsumitateColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal getter via NullReplace.NDec, with InvalidCastException rewrapped as
        ''' StrongTypingException.
        ''' </summary>
        Public Property MinoHojinKishuTsumitate() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableM_HtsB05x01.MinoHojinKishuTsumitateColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("?l?? DBNull ???????A?擾????????B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsB05x01.MinoHojinKishuTsumitateColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw cell access; DBNull is returned as is.
        ''' </summary>
        Public Property NMinoHojinKichuGensho() As Object
            Get
                Return Me(Me.tableM_HtsB05x01.MinoHojinKichuGenshoColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB05x01.MinoHojinKichuGenshoColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Typed Decimal read. The Boolean MinoHojinKichuGenshoKbn that follows is a separate
        ''' column; nothing here links its value to this amount.
        ''' </summary>
        Public Property MinoHojinKichuGensho() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableM_HtsB05x01.MinoHojinKichuGenshoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("?l?? DBNull ???????A?擾????????B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsB05x01.MinoHojinKichuGenshoColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw Boolean cell; returns a boxed True or False, or DBNull.Value when the cell is empty.
        ''' </summary>
        Public Property NMinoHojinKichuGenshoKbn() As Object
            Get
                Return Me(Me.tableM_HtsB05x01.MinoHojinKichuGenshoKbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB05x01.MinoHojinKichuGenshoKbnColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Typed getter through NullReplace.NBool rather than NDec; a failing cast still surfaces
        ''' as StrongTypingException. Assigning True stores True in the Boolean column.
        ''' </summary>
        Public Property MinoHojinKichuGenshoKbn() As Boolean
            Get
                Try
                    Return NullReplace.NBool(Me(Me.tableM_HtsB05x01.MinoHojinKichuGenshoKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("?l?? DBNull ???????A?擾????????B", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableM_HtsB05x01.MinoHojinKichuGenshoKbnColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw Object accessor for a Decimal cell.
        ''' </summary>
        Public Property NMinoHojinKichuZokaChukan() As Object
            Get
                Return Me(Me.tableM_HtsB05x01.MinoHojinKichuZokaChukanColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB05x01.MinoHojinKichuZokaChukanColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal getter via NullReplace.NDec; clearing the cell needs
        ''' SetMinoHojinKichuZokaChukanNull, since the setter cannot take a null.
        ''' </summary>
        Public Property MinoHojinKichuZokaChukan() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableM_HtsB05x01.MinoHojinKichuZokaChukanColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("?l?? DBNull ???????A?擾????????B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsB05x01.MinoHojinKichuZokaChukanColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw Boolean cell access; writing the string "True" is converted by the column to the
        ''' Boolean True.
        ''' </summary>
        Public Property NMinoHojinKichuZokaChukanKbn() As Object
            Get
                Return Me(Me.tableM_HtsB05x01.MinoHojinKichuZokaChukanKbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB05x01.MinoHojinKichuZokaChukanKbnColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Typed Boolean read through NullReplace.NBool, wrapped the same way as the Decimal
        ''' getters.
        ''' </summary>
        Public Property MinoHojinKichuZokaChukanKbn() As Boolean
            Get
                Try
                    Return NullReplace.NBool(Me(Me.tableM_HtsB05x01.MinoHojinKichuZokaChukanKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("?l?? DBNull ???????A?擾????????B", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableM_HtsB05x01.MinoHojinKichuZokaChukanKbnColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw accessor for a Decimal cell, with no null substitution.
        ''' </summary>
        Public Property NMinoHojinKichuZokaKakutei() As Object
            Get
                Return Me(Me.tableM_HtsB05x01.MinoHojinKichuZokaKakuteiColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB05x01.MinoHojinKichuZokaKakuteiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal getter via NullReplace.NDec; its Boolean companion column is
        ''' MinoHojinKichuZokaKakuteiKbn.
        ''' </summary>
        Public Property MinoHojinKichuZokaKakutei() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableM_HtsB05x01.MinoHojinKichuZokaKakuteiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("?l?? DBNull ???????A?擾????????B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsB05x01.MinoHojinKichuZokaKakuteiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw Boolean cell, returned as is.
        ''' </summary>
        Public Property NMinoHojinKichuZokaKakuteiKbn() As Object
            Get
                Return Me(Me.tableM_HtsB05x01.MinoHojinKichuZokaKakuteiKbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB05x01.MinoHojinKichuZokaKakuteiKbnColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Typed Boolean access through NullReplace.NBool; on an attached row, setting it raises
        ''' the typed change events.
        ''' </summary>
        Public Property MinoHojinKichuZokaKakuteiKbn() As Boolean
            Get
                Try
                    Return NullReplace.NBool(Me(Me.tableM_HtsB05x01.MinoHojinKichuZokaKakuteiKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("?l?? DBNull ???????A?擾????????B", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableM_HtsB05x01.MinoHojinKichuZokaKakuteiKbnColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw Object accessor; reading DBNull here is the reliable null test when
        ''' IsMinoHojinSashihikiTsumitateNull is not used.
        ''' </summary>
        Public Property NMinoHojinSashihikiTsumitate() As Object
            Get
                Return Me(Me.tableM_HtsB05x01.MinoHojinSashihikiTsumitateColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB05x01.MinoHojinSashihikiTsumitateColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal getter via NullReplace.NDec; the value is stored as given and not derived from
        ''' the group's other columns.
        ''' </summary>
        Public Property MinoHojinSashihikiTsumitate() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableM_HtsB05x01.MinoHojinSashihikiTsumitateColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("?l?? DBNull ???????A?擾????????B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsB05x01.MinoHojinSashihikiTsumitateColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw Boolean cell of the MinoHojin group.
        ''' </summary>
        Public Property NMinoHojinSashihikiTsumitateKbn() As Object
            Get
                Return Me(Me.tableM_HtsB05x01.MinoHojinSashihikiTsumitateKbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB05x01.MinoHojinSashihikiTsumitateKbnColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Typed Boolean read through NullReplace.NBool, with InvalidCastException rewrapped.
        ''' </summary>
        Public Property MinoHojinSashihikiTsumitateKbn() As Boolean
            Get
                Try
                    Return NullReplace.NBool(Me(Me.tableM_HtsB05x01.MinoHojinSashihikiTsumitateKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("?l?? DBNull ???????A?擾????????B", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableM_HtsB05x01.MinoHojinSashihikiTsumitateKbnColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw Object accessor for the first column of the MinoDofuken group, which mirrors the
        ''' MinoHojin layout.
        ''' </summary>
        Public Property NMinoDofukenKishuTsumitate() As Object
            Get
                Return Me(Me.tableM_HtsB05x01.MinoDofukenKishuTsumitateColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB05x01.MinoDofukenKishuTsumitateColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal getter via NullReplace.NDec; a cast failure becomes StrongTypingException.
        ''' </summary>
        Public Property MinoDofukenKishuTsumitate() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableM_HtsB05x01.MinoDofukenKishuTsumitateColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("?l?? DBNull ???????A?擾????????B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsB05x01.MinoDofukenKishuTsumitateColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw cell access including DBNull.
        ''' </summary>
        Public Property NMinoDofukenKichuGensho() As Object
            Get
                Return Me(Me.tableM_HtsB05x01.MinoDofukenKichuGenshoColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB05x01.MinoDofukenKichuGenshoColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Typed Decimal read through NullReplace.NDec.
        ''' </summary>
        Public Property MinoDofukenKichuGensho() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableM_HtsB05x01.MinoDofukenKichuGenshoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("?l?? DBNull ???????A?擾????????B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsB05x01.MinoDofukenKichuGenshoColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw Boolean cell; DBNull.Value when empty.
        ''' </summary>
        Public Property NMinoDofukenKichuGenshoKbn() As Object
            Get
                Return Me(Me.tableM_HtsB05x01.MinoDofukenKichuGenshoKbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB05x01.MinoDofukenKichuGenshoKbnColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean getter through NullReplace.NBool; the setter stores True or False and cannot
        ''' clear the cell.
        ''' </summary>
        Public Property MinoDofukenKichuGenshoKbn() As Boolean
            Get
                Try
                    Return NullReplace.NBool(Me(Me.tableM_HtsB05x01.MinoDofukenKichuGenshoKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("?l?? DBNull ???????A?擾????????B", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableM_HtsB05x01.MinoDofukenKichuGenshoKbnColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw accessor for a Decimal cell.
        ''' </summary>
        Public Property NMinoDofukenKichuZokaChukan() As Object
            Get
                Return Me(Me.tableM_HtsB05x01.MinoDofukenKichuZokaChukanColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB05x01.MinoDofukenKichuZokaChukanColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal getter via NullReplace.NDec, wrapped against InvalidCastException.
        ''' </summary>
        Public Property MinoDofukenKichuZokaChukan() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableM_HtsB05x01.MinoDofukenKichuZokaChukanColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("?l?? DBNull ???????A?擾????????B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsB05x01.MinoDofukenKichuZokaChukanColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw Boolean cell, returned without substitution.
        ''' </summary>
        Public Property NMinoDofukenKichuZokaChukanKbn() As Object
            Get
                Return Me(Me.tableM_HtsB05x01.MinoDofukenKichuZokaChukanKbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB05x01.MinoDofukenKichuZokaChukanKbnColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Typed Boolean read through NullReplace.NBool.
        ''' </summary>
        Public Property MinoDofukenKichuZokaChukanKbn() As Boolean
            Get
                Try
                    Return NullReplace.NBool(Me(Me.tableM_HtsB05x01.MinoDofukenKichuZokaChukanKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("?l?? DBNull ???????A?擾????????B", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableM_HtsB05x01.MinoDofukenKichuZokaChukanKbnColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw Object accessor; writes are converted to Decimal by the column.
        ''' </summary>
        Public Property NMinoDofukenKichuZokaKakutei() As Object
            Get
                Return Me(Me.tableM_HtsB05x01.MinoDofukenKichuZokaKakuteiColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB05x01.MinoDofukenKichuZokaKakuteiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal getter via NullReplace.NDec; the companion Boolean column is
        ''' MinoDofukenKichuZokaKakuteiKbn.
        ''' </summary>
        Public Property MinoDofukenKichuZokaKakutei() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableM_HtsB05x01.MinoDofukenKichuZokaKakuteiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("?l?? DBNull ???????A?擾????????B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsB05x01.MinoDofukenKichuZokaKakuteiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw Boolean cell access.
        ''' </summary>
        Public Property NMinoDofukenKichuZokaKakuteiKbn() As Object
            Get
                Return Me(Me.tableM_HtsB05x01.MinoDofukenKichuZokaKakuteiKbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB05x01.MinoDofukenKichuZokaKakuteiKbnColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Typed Boolean access through NullReplace.NBool; on attached rows each assignment raises
        ''' the change events once.
        ''' </summary>
        Public Property MinoDofukenKichuZokaKakuteiKbn() As Boolean
            Get
                Try
                    Return NullReplace.NBool(Me(Me.tableM_HtsB05x01.MinoDofukenKichuZokaKakuteiKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("?l?? DBNull ???????A?擾????????B", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableM_HtsB05x01.MinoDofukenKichuZokaKakuteiKbnColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw cell of the group's Sashihiki amount.
        ''' </summary>
        Public Property NMinoDofukenSashihikiTsumitate() As Object
            Get
                Return Me(Me.tableM_HtsB05x01.MinoDofukenSashihikiTsumitateColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB05x01.MinoDofukenSashihikiTsumitateColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal getter via NullReplace.NDec; the stored value is not recomputed from the group's
        ''' other columns in this file.
        ''' </summary>
        Public Property MinoDofukenSashihikiTsumitate() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableM_HtsB05x01.MinoDofukenSashihikiTsumitateColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("?l?? DBNull ???????A?擾????????B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsB05x01.MinoDofukenSashihikiTsumitateColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw Boolean cell for the last MinoDofuken column.
        ''' </summary>
        Public Property NMinoDofukenSashihikiTsumitateKbn() As Object
            Get
                Return Me(Me.tableM_HtsB05x01.MinoDofukenSashihikiTsumitateKbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB05x01.MinoDofukenSashihikiTsumitateKbnColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Typed Boolean read through NullReplace.NBool.
        ''' </summary>
        Public Property MinoDofukenSashihikiTsumitateKbn() As Boolean
            Get
                Try
                    Return NullReplace.NBool(Me(Me.tableM_HtsB05x01.MinoDofukenSashihikiTsumitateKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("?l?? DBNull ???????A?擾????????B", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableM_HtsB05x01.MinoDofukenSashihikiTsumitateKbnColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw accessor for the first column of the MinoShichoson group, the third with the same
        ''' Decimal and Boolean layout.
        ''' </summary>
        Public Property NMinoShichosonKishuTsumitate() As Object
            Get
                Return Me(Me.tableM_HtsB05x01.MinoShichosonKishuTsumitateColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB05x01.MinoShichosonKishuTsumitateColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal getter via NullReplace.NDec; a failing cast surfaces as StrongTypingException.
        ''' </summary>
        Public Property MinoShichosonKishuTsumitate() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableM_HtsB05x01.MinoShichosonKishuTsumitateColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("?l?? DBNull ???????A?擾????????B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsB05x01.MinoShichosonKishuTsumitateColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw Object access to a Decimal cell.
        ''' </summary>
        Public Property NMinoShichosonKichuGensho() As Object
            Get
                Return Me(Me.tableM_HtsB05x01.MinoShichosonKichuGenshoColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB05x01.MinoShichosonKichuGenshoColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Typed Decimal read through NullReplace.NDec.
        ''' </summary>
        Public Property MinoShichosonKichuGensho() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableM_HtsB05x01.MinoShichosonKichuGenshoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("?l?? DBNull ???????A?擾????????B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsB05x01.MinoShichosonKichuGenshoColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw Boolean cell, DBNull.Value when empty.
        ''' </summary>
        Public Property NMinoShichosonKichuGenshoKbn() As Object
            Get
                Return Me(Me.tableM_HtsB05x01.MinoShichosonKichuGenshoKbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB05x01.MinoShichosonKichuGenshoKbnColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean getter through NullReplace.NBool, wrapped the same way as the Decimal getters.
        ''' </summary>
        Public Property MinoShichosonKichuGenshoKbn() As Boolean
            Get
                Try
                    Return NullReplace.NBool(Me(Me.tableM_HtsB05x01.MinoShichosonKichuGenshoKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("?l?? DBNull ???????A?擾????????B", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableM_HtsB05x01.MinoShichosonKichuGenshoKbnColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw accessor for a Decimal cell.
        ''' </summary>
        Public Property NMinoShichosonKichuZokaChukan() As Object
            Get
                Return Me(Me.tableM_HtsB05x01.MinoShichosonKichuZokaChukanColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB05x01.MinoShichosonKichuZokaChukanColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal getter via NullReplace.NDec; clearing the cell needs
        ''' SetMinoShichosonKichuZokaChukanNull.
        ''' </summary>
        Public Property MinoShichosonKichuZokaChukan() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableM_HtsB05x01.MinoShichosonKichuZokaChukanColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("?l?? DBNull ???????A?擾????????B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsB05x01.MinoShichosonKichuZokaChukanColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw Boolean cell access.
        ''' </summary>
        Public Property NMinoShichosonKichuZokaChukanKbn() As Object
            Get
                Return Me(Me.tableM_HtsB05x01.MinoShichosonKichuZokaChukanKbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB05x01.MinoShichosonKichuZokaChukanKbnColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Typed Boolean read through NullReplace.NBool.
        ''' </summary>
        Public Property MinoShichosonKichuZokaChukanKbn() As Boolean
            Get
                Try
                    Return NullReplace.NBool(Me(Me.tableM_HtsB05x01.MinoShichosonKichuZokaChukanKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("?l?? DBNull ???????A?擾????????B", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableM_HtsB05x01.MinoShichosonKichuZokaChukanKbnColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw Object accessor, with no null substitution.
        ''' </summary>
        Public Property NMinoShichosonKichuZokaKakutei() As Object
            Get
                Return Me(Me.tableM_HtsB05x01.MinoShichosonKichuZokaKakuteiColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB05x01.MinoShichosonKichuZokaKakuteiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal getter via NullReplace.NDec.
        ''' </summary>
        Public Property MinoShichosonKichuZokaKakutei() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableM_HtsB05x01.MinoShichosonKichuZokaKakuteiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("?l?? DBNull ???????A?擾????????B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsB05x01.MinoShichosonKichuZokaKakuteiColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw Boolean cell, returned as stored.
        ''' </summary>
        Public Property NMinoShichosonKichuZokaKakuteiKbn() As Object
            Get
                Return Me(Me.tableM_HtsB05x01.MinoShichosonKichuZokaKakuteiKbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB05x01.MinoShichosonKichuZokaKakuteiKbnColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Typed Boolean access through NullReplace.NBool.
        ''' </summary>
        Public Property MinoShichosonKichuZokaKakuteiKbn() As Boolean
            Get
                Try
                    Return NullReplace.NBool(Me(Me.tableM_HtsB05x01.MinoShichosonKichuZokaKakuteiKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("?l?? DBNull ???????A?擾????????B", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableM_HtsB05x01.MinoShichosonKichuZokaKakuteiKbnColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw cell of the MinoShichoson Sashihiki amount.
        ''' </summary>
        Public Property NMinoShichosonSashihikiTsumitate() As Object
            Get
                Return Me(Me.tableM_HtsB05x01.MinoShichosonSashihikiTsumitateColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB05x01.MinoShichosonSashihikiTsumitateColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal getter via NullReplace.NDec; the stored value is not derived in this file.
        ''' </summary>
        Public Property MinoShichosonSashihikiTsumitate() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableM_HtsB05x01.MinoShichosonSashihikiTsumitateColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("?l?? DBNull ???????A?擾????????B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsB05x01.MinoShichosonSashihikiTsumitateColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw Boolean cell for the last MinoShichoson column.
        ''' </summary>
        Public Property NMinoShichosonSashihikiTsumitateKbn() As Object
            Get
                Return Me(Me.tableM_HtsB05x01.MinoShichosonSashihikiTsumitateKbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB05x01.MinoShichosonSashihikiTsumitateKbnColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Typed Boolean read through NullReplace.NBool; it is the last Boolean column before the
        ''' Total columns.
        ''' </summary>
        Public Property MinoShichosonSashihikiTsumitateKbn() As Boolean
            Get
                Try
                    Return NullReplace.NBool(Me(Me.tableM_HtsB05x01.MinoShichosonSashihikiTsumitateKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("?l?? DBNull ???????A?擾????????B", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableM_HtsB05x01.MinoShichosonSashihikiTsumitateKbnColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw Object accessor for a Total column.
        ''' </summary>
        Public Property NRiekiTsumitateKishuTsumitateTotal() As Object
            Get
                Return Me(Me.tableM_HtsB05x01.RiekiTsumitateKishuTsumitateTotalColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB05x01.RiekiTsumitateKishuTsumitateTotalColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal getter via NullReplace.NDec. Despite the name, nothing here sums other columns
        ''' into it; for example, a row can hold 100 here while its group's columns hold other
        ''' values.
        ''' </summary>
        Public Property RiekiTsumitateKishuTsumitateTotal() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableM_HtsB05x01.RiekiTsumitateKishuTsumitateTotalColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("?l?? DBNull ???????A?擾????????B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsB05x01.RiekiTsumitateKishuTsumitateTotalColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw Total cell, with DBNull returned as is.
        ''' </summary>
        Public Property NRiekiTsumitateKichuGenshoTotal() As Object
            Get
                Return Me(Me.tableM_HtsB05x01.RiekiTsumitateKichuGenshoTotalColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB05x01.RiekiTsumitateKichuGenshoTotalColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Typed Total read through NullReplace.NDec; the value is whatever was assigned or loaded.
        ''' </summary>
        Public Property RiekiTsumitateKichuGenshoTotal() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableM_HtsB05x01.RiekiTsumitateKichuGenshoTotalColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("?l?? DBNull ???????A?擾????????B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsB05x01.RiekiTsumitateKichuGenshoTotalColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw accessor for a Total column.
        ''' </summary>
        Public Property NRiekiTsumitateKichuZokaTotal() As Object
            Get
                Return Me(Me.tableM_HtsB05x01.RiekiTsumitateKichuZokaTotalColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB05x01.RiekiTsumitateKichuZokaTotalColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal getter via NullReplace.NDec, with a cast failure rewrapped as
        ''' StrongTypingException.
        ''' </summary>
        Public Property RiekiTsumitateKichuZokaTotal() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableM_HtsB05x01.RiekiTsumitateKichuZokaTotalColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("?l?? DBNull ???????A?擾????????B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsB05x01.RiekiTsumitateKichuZokaTotalColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw Total cell.
        ''' </summary>
        Public Property NRiekiTsumitateSashihikiTsumitateTotal() As Object
            Get
                Return Me(Me.tableM_HtsB05x01.RiekiTsumitateSashihikiTsumitateTotalColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB05x01.RiekiTsumitateSashihikiTsumitateTotalColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Typed Total access; stored, not computed, like the other Total columns.
        ''' </summary>
        Public Property RiekiTsumitateSashihikiTsumitateTotal() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableM_HtsB05x01.RiekiTsumitateSashihikiTsumitateTotalColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("?l?? DBNull ???????A?擾????????B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsB05x01.RiekiTsumitateSashihikiTsumitateTotalColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw Object accessor for the first ShihonShusshi column.
        ''' </summary>
        Public Property NShihonShusshiKishuTsumitate() As Object
            Get
                Return Me(Me.tableM_HtsB05x01.ShihonShusshiKishuTsumitateColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB05x01.ShihonShusshiKishuTsumitateColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal getter via NullReplace.NDec.
        ''' </summary>
        Public Property ShihonShusshiKishuTsumitate() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableM_HtsB05x01.ShihonShusshiKishuTsumitateColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("?l?? DBNull ???????A?擾????????B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsB05x01.ShihonShusshiKishuTsumitateColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw cell access including DBNull.
        ''' </summary>
        Public Property NShihonShusshiKichuGensho() As Object
            Get
                Return Me(Me.tableM_HtsB05x01.ShihonShusshiKichuGenshoColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB05x01.ShihonShusshiKichuGenshoColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Typed Decimal read through NullReplace.NDec.
        ''' </summary>
        Public Property ShihonShusshiKichuGensho() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableM_HtsB05x01.ShihonShusshiKichuGenshoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("?l?? DBNull ???????A?擾????????B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsB05x01.ShihonShusshiKichuGenshoColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw accessor for a Decimal cell.
        ''' </summary>
        Public Property NShihonShusshiKichuZoka() As Object
            Get
                Return Me(Me.tableM_HtsB05x01.ShihonShusshiKichuZokaColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB05x01.ShihonShusshiKichuZokaColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal getter via NullReplace.NDec; the setter converts nothing, since the value is
        ''' already Decimal.
        ''' </summary>
        Public Property ShihonShusshiKichuZoka() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableM_HtsB05x01.ShihonShusshiKichuZokaColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("?l?? DBNull ???????A?擾????????B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsB05x01.ShihonShusshiKichuZokaColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw cell of the ShihonShusshi Sashihiki amount.
        ''' </summary>
        Public Property NShihonShusshiSashihikiTsumitate() As Object
            Get
                Return Me(Me.tableM_HtsB05x01.ShihonShusshiSashihikiTsumitateColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB05x01.ShihonShusshiSashihikiTsumitateColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Typed Decimal access; the stored value is not derived from the group's other columns
        ''' here.
        ''' </summary>
        Public Property ShihonShusshiSashihikiTsumitate() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableM_HtsB05x01.ShihonShusshiSashihikiTsumitateColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("?l?? DBNull ???????A?擾????????B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsB05x01.ShihonShusshiSashihikiTsumitateColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw Boolean cell, the only Boolean outside the three Mino groups.
        ''' </summary>
        Public Property NShihonShusshiSashihikiTsumitateKbn() As Object
            Get
                Return Me(Me.tableM_HtsB05x01.ShihonShusshiSashihikiTsumitateKbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB05x01.ShihonShusshiSashihikiTsumitateKbnColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean getter through NullReplace.NBool, wrapped against InvalidCastException.
        ''' </summary>
        Public Property ShihonShusshiSashihikiTsumitateKbn() As Boolean
            Get
                Try
                    Return NullReplace.NBool(Me(Me.tableM_HtsB05x01.ShihonShusshiSashihikiTsumitateKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("?l?? DBNull ???????A?擾????????B", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableM_HtsB05x01.ShihonShusshiSashihikiTsumitateKbnColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw Object accessor for the first ShihonReserve column.
        ''' </summary>
        Public Property NShihonReserveKishuTsumitate() As Object
            Get
                Return Me(Me.tableM_HtsB05x01.ShihonReserveKishuTsumitateColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB05x01.ShihonReserveKishuTsumitateColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal getter via NullReplace.NDec.
        ''' </summary>
        Public Property ShihonReserveKishuTsumitate() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableM_HtsB05x01.ShihonReserveKishuTsumitateColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("?l?? DBNull ???????A?擾????????B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsB05x01.ShihonReserveKishuTsumitateColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw cell access with no substitution.
        ''' </summary>
        Public Property NShihonReserveKichuGensho() As Object
            Get
                Return Me(Me.tableM_HtsB05x01.ShihonReserveKichuGenshoColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB05x01.ShihonReserveKichuGenshoColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Typed Decimal read through NullReplace.NDec.
        ''' </summary>
        Public Property ShihonReserveKichuGensho() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableM_HtsB05x01.ShihonReserveKichuGenshoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("?l?? DBNull ???????A?擾????????B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsB05x01.ShihonReserveKichuGenshoColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw accessor for a Decimal cell.
        ''' </summary>
        Public Property NShihonReserveKichuZoka() As Object
            Get
                Return Me(Me.tableM_HtsB05x01.ShihonReserveKichuZokaColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB05x01.ShihonReserveKichuZokaColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal getter via NullReplace.NDec; a failing cast surfaces as StrongTypingException.
        ''' </summary>
        Public Property ShihonReserveKichuZoka() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableM_HtsB05x01.ShihonReserveKichuZokaColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("?l?? DBNull ???????A?擾????????B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsB05x01.ShihonReserveKichuZokaColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw cell of the ShihonReserve Sashihiki amount.
        ''' </summary>
        Public Property NShihonReserveSashihikiTsumitate() As Object
            Get
                Return Me(Me.tableM_HtsB05x01.ShihonReserveSashihikiTsumitateColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB05x01.ShihonReserveSashihikiTsumitateColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Typed Decimal access; no code here derives it.
        ''' </summary>
        Public Property ShihonReserveSashihikiTsumitate() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableM_HtsB05x01.ShihonReserveSashihikiTsumitateColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("?l?? DBNull ???????A?擾????????B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsB05x01.ShihonReserveSashihikiTsumitateColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw String cell; returns DBNull.Value when the name is empty in the database sense,
        ''' which differs from an empty string "".
        ''' </summary>
        Public Property NShihonKbnName1() As Object
            Get
                Return Me(Me.tableM_HtsB05x01.ShihonKbnName1Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB05x01.ShihonKbnName1Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' String getter through NullReplace.NStr; unlike JimushoID, this String getter is wrapped
        ''' to rethrow InvalidCastException as StrongTypingException. Assigning Nothing through the
        ''' setter is not the same as SetShihonKbnName1Null.
        ''' </summary>
        Public Property ShihonKbnName1() As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableM_HtsB05x01.ShihonKbnName1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("?l?? DBNull ???????A?擾????????B", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableM_HtsB05x01.ShihonKbnName1Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw Object accessor for the Decimal column numbered 1.
        ''' </summary>
        Public Property NShihonKishuTsumitate1() As Object
            Get
                Return Me(Me.tableM_HtsB05x01.ShihonKishuTsumitate1Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB05x01.ShihonKishuTsumitate1Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal getter via NullReplace.NDec for the first numbered set.
        ''' </summary>
        Public Property ShihonKishuTsumitate1() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableM_HtsB05x01.ShihonKishuTsumitate1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("?l?? DBNull ???????A?擾????????B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsB05x01.ShihonKishuTsumitate1Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw cell access for set 1.
        ''' </summary>
        Public Property NShihonKichuGensho1() As Object
            Get
                Return Me(Me.tableM_HtsB05x01.ShihonKichuGensho1Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB05x01.ShihonKichuGensho1Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Typed Decimal read through NullReplace.NDec.
        ''' </summary>
        Public Property ShihonKichuGensho1() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableM_HtsB05x01.ShihonKichuGensho1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("?l?? DBNull ???????A?擾????????B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsB05x01.ShihonKichuGensho1Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw accessor for set 1.
        ''' </summary>
        Public Property NShihonKichuZoka1() As Object
            Get
                Return Me(Me.tableM_HtsB05x01.ShihonKichuZoka1Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB05x01.ShihonKichuZoka1Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal getter via NullReplace.NDec.
        ''' </summary>
        Public Property ShihonKichuZoka1() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableM_HtsB05x01.ShihonKichuZoka1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("?l?? DBNull ???????A?擾????????B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsB05x01.ShihonKichuZoka1Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw cell of the set 1 Sashihiki amount.
        ''' </summary>
        Public Property NShihonSashihikiTsumitate1() As Object
            Get
                Return Me(Me.tableM_HtsB05x01.ShihonSashihikiTsumitate1Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB05x01.ShihonSashihikiTsumitate1Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Typed Decimal access; the value is stored as given and not derived here.
        ''' </summary>
        Public Property ShihonSashihikiTsumitate1() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableM_HtsB05x01.ShihonSashihikiTsumitate1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("?l?? DBNull ???????A?擾????????B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsB05x01.ShihonSashihikiTsumitate1Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw String cell for the second name; DBNull.Value when it is empty.
        ''' </summary>
        Public Property NShihonKbnName2() As Object
            Get
                Return Me(Me.tableM_HtsB05x01.ShihonKbnName2Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB05x01.ShihonKbnName2Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' String getter through NullReplace.NStr, wrapped like ShihonKbnName1; the two names are
        ''' independent columns.
        ''' </summary>
        Public Property ShihonKbnName2() As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableM_HtsB05x01.ShihonKbnName2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("?l?? DBNull ???????A?擾????????B", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableM_HtsB05x01.ShihonKbnName2Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw Object accessor for the Decimal column numbered 2.
        ''' </summary>
        Public Property NShihonKishuTsumitate2() As Object
            Get
                Return Me(Me.tableM_HtsB05x01.ShihonKishuTsumitate2Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB05x01.ShihonKishuTsumitate2Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal getter via NullReplace.NDec for the second numbered set.
        ''' </summary>
        Public Property ShihonKishuTsumitate2() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableM_HtsB05x01.ShihonKishuTsumitate2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("?l?? DBNull ???????A?擾????????B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsB05x01.ShihonKishuTsumitate2Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw cell access for set 2.
        ''' </summary>
        Public Property NShihonKichuGensho2() As Object
            Get
                Return Me(Me.tableM_HtsB05x01.ShihonKichuGensho2Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB05x01.ShihonKichuGensho2Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Typed Decimal read through NullReplace.NDec.
        ''' </summary>
        Public Property ShihonKichuGensho2() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableM_HtsB05x01.ShihonKichuGensho2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("?l?? DBNull ???????A?擾????????B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsB05x01.ShihonKichuGensho2Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw accessor for set 2.
        ''' </summary>
        Public Property NShihonKichuZoka2() As Object
            Get
                Return Me(Me.tableM_HtsB05x01.ShihonKichuZoka2Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB05x01.ShihonKichuZoka2Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal getter via NullReplace.NDec.
        ''' </summary>
        Public Property ShihonKichuZoka2() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableM_HtsB05x01.ShihonKichuZoka2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("?l?? DBNull ???????A?擾????????B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsB05x01.ShihonKichuZoka2Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw cell of the set 2 Sashihiki amount.
        ''' </summary>
        Public Property NShihonSashihikiTsumitate2() As Object
            Get
                Return Me(Me.tableM_HtsB05x01.ShihonSashihikiTsumitate2Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB05x01.ShihonSashihikiTsumitate2Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Typed Decimal access; nothing here relates it to set 1 or to the Total columns.
        ''' </summary>
        Public Property ShihonSashihikiTsumitate2() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableM_HtsB05x01.ShihonSashihikiTsumitate2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("?l?? DBNull ???????A?擾????????B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsB05x01.ShihonSashihikiTsumitate2Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw Object accessor for a Shihon Total column.
        ''' </summary>
        Public Property NShihonKishuTsumitateTotal() As Object
            Get
                Return Me(Me.tableM_HtsB05x01.ShihonKishuTsumitateTotalColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB05x01.ShihonKishuTsumitateTotalColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal getter via NullReplace.NDec. It is not the sum of sets 1 and 2 in this code; for
        ''' instance 10 and 20 in those sets do not make this 30 unless a caller stores 30.
        ''' </summary>
        Public Property ShihonKishuTsumitateTotal() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableM_HtsB05x01.ShihonKishuTsumitateTotalColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("?l?? DBNull ???????A?擾????????B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsB05x01.ShihonKishuTsumitateTotalColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw Total cell.
        ''' </summary>
        Public Property NShihonKichuGenshoTotal() As Object
            Get
                Return Me(Me.tableM_HtsB05x01.ShihonKichuGenshoTotalColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB05x01.ShihonKichuGenshoTotalColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Typed Total read through NullReplace.NDec.
        ''' </summary>
        Public Property ShihonKichuGenshoTotal() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableM_HtsB05x01.ShihonKichuGenshoTotalColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("?l?? DBNull ???????A?擾????????B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsB05x01.ShihonKichuGenshoTotalColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw accessor for a Total column.
        ''' </summary>
        Public Property NShihonKichuZokaTotal() As Object
            Get
                Return Me(Me.tableM_HtsB05x01.ShihonKichuZokaTotalColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB05x01.ShihonKichuZokaTotalColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal getter via NullReplace.NDec; stored, not computed.
        ''' </summary>
        Public Property ShihonKichuZokaTotal() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableM_HtsB05x01.ShihonKichuZokaTotalColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("?l?? DBNull ???????A?擾????????B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsB05x01.ShihonKichuZokaTotalColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw cell; its column name has no Total suffix but sits with the Total columns in
        ''' InitClass order.
        ''' </summary>
        Public Property NShihonSashihikiTsumitate() As Object
            Get
                Return Me(Me.tableM_HtsB05x01.ShihonSashihikiTsumitateColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB05x01.ShihonSashihikiTsumitateColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal getter via NullReplace.NDec. It is distinct from
        ''' ShihonShusshiSashihikiTsumitate, ShihonReserveSashihikiTsumitate and the numbered
        ''' Sashihiki columns.
        ''' </summary>
        Public Property ShihonSashihikiTsumitate() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableM_HtsB05x01.ShihonSashihikiTsumitateColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("?l?? DBNull ???????A?擾????????B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsB05x01.ShihonSashihikiTsumitateColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw Object accessor for the first KensaKekkaSagaku column.
        ''' </summary>
        Public Property NKensaKekkaSagaku1() As Object
            Get
                Return Me(Me.tableM_HtsB05x01.KensaKekkaSagaku1Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB05x01.KensaKekkaSagaku1Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal getter via NullReplace.NDec; a cast failure becomes StrongTypingException.
        ''' </summary>
        Public Property KensaKekkaSagaku1() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableM_HtsB05x01.KensaKekkaSagaku1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("?l?? DBNull ???????A?擾????????B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsB05x01.KensaKekkaSagaku1Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw cell for the second KensaKekkaSagaku column.
        ''' </summary>
        Public Property NKensaKekkaSagaku2() As Object
            Get
                Return Me(Me.tableM_HtsB05x01.KensaKekkaSagaku2Column.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB05x01.KensaKekkaSagaku2Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Typed Decimal read through NullReplace.NDec; the value is stored, not derived from other
        ''' columns here.
        ''' </summary>
        Public Property KensaKekkaSagaku2() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableM_HtsB05x01.KensaKekkaSagaku2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("?l?? DBNull ???????A?擾????????B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsB05x01.KensaKekkaSagaku2Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw binary cell. The setter, like the typed one, throws ReadOnlyException once the row
        ''' is in the table.
        ''' </summary>
        Public Property NRowVersion() As Object
            Get
                Return Me(Me.tableM_HtsB05x01.RowVersionColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB05x01.RowVersionColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Casts the cell straight to Byte() with no NullReplace step. An empty cell holds DBNull,
        ''' so the cast fails and surfaces as StrongTypingException; check IsRowVersionNull first.
        ''' </summary>
        Public Property RowVersion() As Byte()
            Get
                Try
                    Return CType(Me(Me.tableM_HtsB05x01.RowVersionColumn.ColumnName), Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("?l?? DBNull ???????A?擾????????B", e)
                End Try
            End Get
            Set(ByVal value As Byte())
                Me(Me.tableM_HtsB05x01.RowVersionColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw String cell; returns DBNull.Value when empty.
        ''' </summary>
        Public Property NLastUpdateUserID() As Object
            Get
                Return Me(Me.tableM_HtsB05x01.LastUpdateUserIDColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB05x01.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' String getter through NullReplace.NStr, with InvalidCastException rewrapped as
        ''' StrongTypingException.
        ''' </summary>
        Public Property LastUpdateUserID() As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableM_HtsB05x01.LastUpdateUserIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("?l?? DBNull ???????A?擾????????B", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableM_HtsB05x01.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw cell; the only way to read an empty LastUpdateTime without an exception.
        ''' </summary>
        Public Property NLastUpdateTime() As Object
            Get
                Return Me(Me.tableM_HtsB05x01.LastUpdateTimeColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsB05x01.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Casts the cell straight to Date with no NullReplace step. DBNull cannot convert to Date,
        ''' so an empty cell surfaces as StrongTypingException; check IsLastUpdateTimeNull first.
        ''' </summary>
        Public Property LastUpdateTime() As Date
            Get
                Try
                    Return CType(Me(Me.tableM_HtsB05x01.LastUpdateTimeColumn.ColumnName), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("?l?? DBNull ???????A?擾????????B", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableM_HtsB05x01.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' True when the cell holds DBNull. On a row marked Deleted, this check also throws
        ''' DeletedRowInaccessibleException.
        ''' </summary>
        Public Function IsRiekiReserveKishuTsumitateNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB05x01.RiekiReserveKishuTsumitateColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Stores DBNull.Value, the only way to clear this cell besides assigning DBNull through
        ''' the N property. On an attached row it raises the change events.
        ''' </summary>
        Public Sub SetRiekiReserveKishuTsumitateNull()
            Me(Me.tableM_HtsB05x01.RiekiReserveKishuTsumitateColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Null test by column name; it reads the current version of the row.
        ''' </summary>
        Public Function IsRiekiReserveKichuGenshoNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB05x01.RiekiReserveKichuGenshoColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Clears the cell; non-key columns allow DBNull, so this cannot violate a constraint.
        ''' </summary>
        Public Sub SetRiekiReserveKichuGenshoNull()
            Me(Me.tableM_HtsB05x01.RiekiReserveKichuGenshoColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' True for DBNull only; a stored zero returns False.
        ''' </summary>
        Public Function IsRiekiReserveKichuZokaNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB05x01.RiekiReserveKichuZokaColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Sets the cell to DBNull.Value; on a detached row no events are raised.
        ''' </summary>
        Public Sub SetRiekiReserveKichuZokaNull()
            Me(Me.tableM_HtsB05x01.RiekiReserveKichuZokaColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Null test for the Sashihiki amount of this group.
        ''' </summary>
        Public Function IsRiekiReserveSashihikiTsumitateNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB05x01.RiekiReserveSashihikiTsumitateColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Clears the cell to DBNull.Value.
        ''' </summary>
        Public Sub SetRiekiReserveSashihikiTsumitateNull()
            Me(Me.tableM_HtsB05x01.RiekiReserveSashihikiTsumitateColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' True when the cell is DBNull.
        ''' </summary>
        Public Function IsKurikoshiKishuTsumitateNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB05x01.KurikoshiKishuTsumitateColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Stores DBNull.Value; inside BeginEdit the change events wait for EndEdit.
        ''' </summary>
        Public Sub SetKurikoshiKishuTsumitateNull()
            Me(Me.tableM_HtsB05x01.KurikoshiKishuTsumitateColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Null test by column name.
        ''' </summary>
        Public Function IsKurikoshiKichuGenshoNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB05x01.KurikoshiKichuGenshoColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Clears the cell to DBNull.Value.
        ''' </summary>
        Public Sub SetKurikoshiKichuGenshoNull()
            Me(Me.tableM_HtsB05x01.KurikoshiKichuGenshoColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' True when the cell is DBNull.
        ''' </summary>
        Public Function IsKurikoshiKichuZokaUchiNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB05x01.KurikoshiKichuZokaUchiColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Stores DBNull.Value in the cell.
        ''' </summary>
        Public Sub SetKurikoshiKichuZokaUchiNull()
            Me(Me.tableM_HtsB05x01.KurikoshiKichuZokaUchiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Null test; it throws on a Deleted row, like the getters.
        ''' </summary>
        Public Function IsKurikoshiKichuZokaNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB05x01.KurikoshiKichuZokaColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Clears the cell to DBNull.Value.
        ''' </summary>
        Public Sub SetKurikoshiKichuZokaNull()
            Me(Me.tableM_HtsB05x01.KurikoshiKichuZokaColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' True when the cell is DBNull.
        ''' </summary>
        Public Function IsKurikoshiSashihikiTsumitateNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB05x01.KurikoshiSashihikiTsumitateColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Stores DBNull.Value.
        ''' </summary>
        Public Sub SetKurikoshiSashihikiTsumitateNull()
            Me(Me.tableM_HtsB05x01.KurikoshiSashihikiTsumitateColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Null test by column name.
        ''' </summary>
        Public Function IsNozeiKishuTsumitateNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB05x01.NozeiKishuTsumitateColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Clears the cell to DBNull.Value; the raw N property then returns DBNull.Value.
        ''' </summary>
        Public Sub SetNozeiKishuTsumitateNull()
            Me(Me.tableM_HtsB05x01.NozeiKishuTsumitateColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' True when the cell is DBNull.
        ''' </summary>
        Public Function IsNozeiKichuGenshoNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB05x01.NozeiKichuGenshoColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Stores DBNull.Value.
        ''' </summary>
        Public Sub SetNozeiKichuGenshoNull()
            Me(Me.tableM_HtsB05x01.NozeiKichuGenshoColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Null test for this cell.
        ''' </summary>
        Public Function IsNozeiKichuZokaNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB05x01.NozeiKichuZokaColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Clears the cell to DBNull.Value.
        ''' </summary>
        Public Sub SetNozeiKichuZokaNull()
            Me(Me.tableM_HtsB05x01.NozeiKichuZokaColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' True when the cell is DBNull.
        ''' </summary>
        Public Function IsNozeiSashihikiTsumitateNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB05x01.NozeiSashihikiTsumitateColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Stores DBNull.Value in the cell.
        ''' </summary>
        Public Sub SetNozeiSashihikiTsumitateNull()
            Me(Me.tableM_HtsB05x01.NozeiSashihikiTsumitateColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Null test for the first MinoHojin column.
        ''' </summary>
        Public Function IsMinoHojinKishuTsumitateNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB05x01.MinoHojinKishuTsumitateColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Clears the cell to DBNull.Value.
        ''' </summary>
        Public Sub SetMinoHojinKishuTsumitateNull()
            Me(Me.tableM_HtsB05x01.MinoHojinKishuTsumitateColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' True when the cell is DBNull.
        ''' </summary>
        Public Function IsMinoHojinKichuGenshoNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB05x01.MinoHojinKichuGenshoColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Stores DBNull.Value.
        ''' </summary>
        Public Sub SetMinoHojinKichuGenshoNull()
            Me(Me.tableM_HtsB05x01.MinoHojinKichuGenshoColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Null test for a Boolean cell; a stored False returns False here.
        ''' </summary>
        Public Function IsMinoHojinKichuGenshoKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB05x01.MinoHojinKichuGenshoKbnColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Clears the Boolean cell to DBNull.Value, a third state the typed Boolean setter cannot
        ''' produce.
        ''' </summary>
        Public Sub SetMinoHojinKichuGenshoKbnNull()
            Me(Me.tableM_HtsB05x01.MinoHojinKichuGenshoKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' True when the cell is DBNull.
        ''' </summary>
        Public Function IsMinoHojinKichuZokaChukanNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB05x01.MinoHojinKichuZokaChukanColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Stores DBNull.Value.
        ''' </summary>
        Public Sub SetMinoHojinKichuZokaChukanNull()
            Me(Me.tableM_HtsB05x01.MinoHojinKichuZokaChukanColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Null test for a Boolean cell.
        ''' </summary>
        Public Function IsMinoHojinKichuZokaChukanKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB05x01.MinoHojinKichuZokaChukanKbnColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Clears the Boolean cell to DBNull.Value.
        ''' </summary>
        Public Sub SetMinoHojinKichuZokaChukanKbnNull()
            Me(Me.tableM_HtsB05x01.MinoHojinKichuZokaChukanKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' True when the cell is DBNull.
        ''' </summary>
        Public Function IsMinoHojinKichuZokaKakuteiNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB05x01.MinoHojinKichuZokaKakuteiColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Stores DBNull.Value.
        ''' </summary>
        Public Sub SetMinoHojinKichuZokaKakuteiNull()
            Me(Me.tableM_HtsB05x01.MinoHojinKichuZokaKakuteiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Null test for a Boolean cell.
        ''' </summary>
        Public Function IsMinoHojinKichuZokaKakuteiKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB05x01.MinoHojinKichuZokaKakuteiKbnColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Clears the Boolean cell.
        ''' </summary>
        Public Sub SetMinoHojinKichuZokaKakuteiKbnNull()
            Me(Me.tableM_HtsB05x01.MinoHojinKichuZokaKakuteiKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' True when the Sashihiki cell is DBNull.
        ''' </summary>
        Public Function IsMinoHojinSashihikiTsumitateNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB05x01.MinoHojinSashihikiTsumitateColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Stores DBNull.Value.
        ''' </summary>
        Public Sub SetMinoHojinSashihikiTsumitateNull()
            Me(Me.tableM_HtsB05x01.MinoHojinSashihikiTsumitateColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Null test for the last MinoHojin Boolean.
        ''' </summary>
        Public Function IsMinoHojinSashihikiTsumitateKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB05x01.MinoHojinSashihikiTsumitateKbnColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Clears the Boolean cell to DBNull.Value.
        ''' </summary>
        Public Sub SetMinoHojinSashihikiTsumitateKbnNull()
            Me(Me.tableM_HtsB05x01.MinoHojinSashihikiTsumitateKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Null test for the first MinoDofuken column.
        ''' </summary>
        Public Function IsMinoDofukenKishuTsumitateNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB05x01.MinoDofukenKishuTsumitateColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Clears the cell to DBNull.Value.
        ''' </summary>
        Public Sub SetMinoDofukenKishuTsumitateNull()
            Me(Me.tableM_HtsB05x01.MinoDofukenKishuTsumitateColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' True when the cell is DBNull.
        ''' </summary>
        Public Function IsMinoDofukenKichuGenshoNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB05x01.MinoDofukenKichuGenshoColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Stores DBNull.Value.
        ''' </summary>
        Public Sub SetMinoDofukenKichuGenshoNull()
            Me(Me.tableM_HtsB05x01.MinoDofukenKichuGenshoColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Null test for a Boolean cell.
        ''' </summary>
        Public Function IsMinoDofukenKichuGenshoKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB05x01.MinoDofukenKichuGenshoKbnColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Clears the Boolean cell.
        ''' </summary>
        Public Sub SetMinoDofukenKichuGenshoKbnNull()
            Me(Me.tableM_HtsB05x01.MinoDofukenKichuGenshoKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' True when the cell is DBNull.
        ''' </summary>
        Public Function IsMinoDofukenKichuZokaChukanNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB05x01.MinoDofukenKichuZokaChukanColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Stores DBNull.Value.
        ''' </summary>
        Public Sub SetMinoDofukenKichuZokaChukanNull()
            Me(Me.tableM_HtsB05x01.MinoDofukenKichuZokaChukanColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Null test for a Boolean cell.
        ''' </summary>
        Public Function IsMinoDofukenKichuZokaChukanKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB05x01.MinoDofukenKichuZokaChukanKbnColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Clears the Boolean cell.
        ''' </summary>
        Public Sub SetMinoDofukenKichuZokaChukanKbnNull()
            Me(Me.tableM_HtsB05x01.MinoDofukenKichuZokaChukanKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' True when the cell is DBNull.
        ''' </summary>
        Public Function IsMinoDofukenKichuZokaKakuteiNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB05x01.MinoDofukenKichuZokaKakuteiColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Stores DBNull.Value.
        ''' </summary>
        Public Sub SetMinoDofukenKichuZokaKakuteiNull()
            Me(Me.tableM_HtsB05x01.MinoDofukenKichuZokaKakuteiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Null test for a Boolean cell.
        ''' </summary>
        Public Function IsMinoDofukenKichuZokaKakuteiKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB05x01.MinoDofukenKichuZokaKakuteiKbnColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Clears the Boolean cell.
        ''' </summary>
        Public Sub SetMinoDofukenKichuZokaKakuteiKbnNull()
            Me(Me.tableM_HtsB05x01.MinoDofukenKichuZokaKakuteiKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' True when the Sashihiki cell is DBNull.
        ''' </summary>
        Public Function IsMinoDofukenSashihikiTsumitateNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB05x01.MinoDofukenSashihikiTsumitateColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Stores DBNull.Value.
        ''' </summary>
        Public Sub SetMinoDofukenSashihikiTsumitateNull()
            Me(Me.tableM_HtsB05x01.MinoDofukenSashihikiTsumitateColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Null test for the last MinoDofuken Boolean.
        ''' </summary>
        Public Function IsMinoDofukenSashihikiTsumitateKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB05x01.MinoDofukenSashihikiTsumitateKbnColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Clears the Boolean cell.
        ''' </summary>
        Public Sub SetMinoDofukenSashihikiTsumitateKbnNull()
            Me(Me.tableM_HtsB05x01.MinoDofukenSashihikiTsumitateKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Null test for the first MinoShichoson column.
        ''' </summary>
        Public Function IsMinoShichosonKishuTsumitateNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB05x01.MinoShichosonKishuTsumitateColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Clears the cell to DBNull.Value.
        ''' </summary>
        Public Sub SetMinoShichosonKishuTsumitateNull()
            Me(Me.tableM_HtsB05x01.MinoShichosonKishuTsumitateColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' True when the cell is DBNull.
        ''' </summary>
        Public Function IsMinoShichosonKichuGenshoNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB05x01.MinoShichosonKichuGenshoColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Stores DBNull.Value.
        ''' </summary>
        Public Sub SetMinoShichosonKichuGenshoNull()
            Me(Me.tableM_HtsB05x01.MinoShichosonKichuGenshoColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Null test for a Boolean cell.
        ''' </summary>
        Public Function IsMinoShichosonKichuGenshoKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB05x01.MinoShichosonKichuGenshoKbnColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Clears the Boolean cell.
        ''' </summary>
        Public Sub SetMinoShichosonKichuGenshoKbnNull()
            Me(Me.tableM_HtsB05x01.MinoShichosonKichuGenshoKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' True when the cell is DBNull.
        ''' </summary>
        Public Function IsMinoShichosonKichuZokaChukanNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB05x01.MinoShichosonKichuZokaChukanColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Stores DBNull.Value.
        ''' </summary>
        Public Sub SetMinoShichosonKichuZokaChukanNull()
            Me(Me.tableM_HtsB05x01.MinoShichosonKichuZokaChukanColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Null test for a Boolean cell.
        ''' </summary>
        Public Function IsMinoShichosonKichuZokaChukanKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB05x01.MinoShichosonKichuZokaChukanKbnColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Clears the Boolean cell.
        ''' </summary>
        Public Sub SetMinoShichosonKichuZokaChukanKbnNull()
            Me(Me.tableM_HtsB05x01.MinoShichosonKichuZokaChukanKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' True when the cell is DBNull.
        ''' </summary>
        Public Function IsMinoShichosonKichuZokaKakuteiNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB05x01.MinoShichosonKichuZokaKakuteiColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Stores DBNull.Value.
        ''' </summary>
        Public Sub SetMinoShichosonKichuZokaKakuteiNull()
            Me(Me.tableM_HtsB05x01.MinoShichosonKichuZokaKakuteiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Null test for a Boolean cell.
        ''' </summary>
        Public Function IsMinoShichosonKichuZokaKakuteiKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB05x01.MinoShichosonKichuZokaKakuteiKbnColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Clears the Boolean cell.
        ''' </summary>
        Public Sub SetMinoShichosonKichuZokaKakuteiKbnNull()
            Me(Me.tableM_HtsB05x01.MinoShichosonKichuZokaKakuteiKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' True when the Sashihiki cell is DBNull.
        ''' </summary>
        Public Function IsMinoShichosonSashihikiTsumitateNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB05x01.MinoShichosonSashihikiTsumitateColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Stores DBNull.Value.
        ''' </summary>
        Public Sub SetMinoShichosonSashihikiTsumitateNull()
            Me(Me.tableM_HtsB05x01.MinoShichosonSashihikiTsumitateColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Null test for the last MinoShichoson Boolean.
        ''' </summary>
        Public Function IsMinoShichosonSashihikiTsumitateKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB05x01.MinoShichosonSashihikiTsumitateKbnColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Clears the Boolean cell.
        ''' </summary>
        Public Sub SetMinoShichosonSashihikiTsumitateKbnNull()
            Me(Me.tableM_HtsB05x01.MinoShichosonSashihikiTsumitateKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Null test for a Total cell.
        ''' </summary>
        Public Function IsRiekiTsumitateKishuTsumitateTotalNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB05x01.RiekiTsumitateKishuTsumitateTotalColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Clears the Total cell; no other column changes, since totals are not maintained here.
        ''' </summary>
        Public Sub SetRiekiTsumitateKishuTsumitateTotalNull()
            Me(Me.tableM_HtsB05x01.RiekiTsumitateKishuTsumitateTotalColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' True when the Total cell is DBNull.
        ''' </summary>
        Public Function IsRiekiTsumitateKichuGenshoTotalNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB05x01.RiekiTsumitateKichuGenshoTotalColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Stores DBNull.Value in the Total cell.
        ''' </summary>
        Public Sub SetRiekiTsumitateKichuGenshoTotalNull()
            Me(Me.tableM_HtsB05x01.RiekiTsumitateKichuGenshoTotalColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Null test for a Total cell.
        ''' </summary>
        Public Function IsRiekiTsumitateKichuZokaTotalNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB05x01.RiekiTsumitateKichuZokaTotalColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Clears the Total cell.
        ''' </summary>
        Public Sub SetRiekiTsumitateKichuZokaTotalNull()
            Me(Me.tableM_HtsB05x01.RiekiTsumitateKichuZokaTotalColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' True when the Total cell is DBNull.
        ''' </summary>
        Public Function IsRiekiTsumitateSashihikiTsumitateTotalNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB05x01.RiekiTsumitateSashihikiTsumitateTotalColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Stores DBNull.Value.
        ''' </summary>
        Public Sub SetRiekiTsumitateSashihikiTsumitateTotalNull()
            Me(Me.tableM_HtsB05x01.RiekiTsumitateSashihikiTsumitateTotalColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Null test for the first ShihonShusshi column.
        ''' </summary>
        Public Function IsShihonShusshiKishuTsumitateNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB05x01.ShihonShusshiKishuTsumitateColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Clears the cell to DBNull.Value.
        ''' </summary>
        Public Sub SetShihonShusshiKishuTsumitateNull()
            Me(Me.tableM_HtsB05x01.ShihonShusshiKishuTsumitateColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' True when the cell is DBNull.
        ''' </summary>
        Public Function IsShihonShusshiKichuGenshoNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB05x01.ShihonShusshiKichuGenshoColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Stores DBNull.Value.
        ''' </summary>
        Public Sub SetShihonShusshiKichuGenshoNull()
            Me(Me.tableM_HtsB05x01.ShihonShusshiKichuGenshoColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Null test by column name.
        ''' </summary>
        Public Function IsShihonShusshiKichuZokaNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB05x01.ShihonShusshiKichuZokaColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Clears the cell.
        ''' </summary>
        Public Sub SetShihonShusshiKichuZokaNull()
            Me(Me.tableM_HtsB05x01.ShihonShusshiKichuZokaColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' True when the Sashihiki cell is DBNull.
        ''' </summary>
        Public Function IsShihonShusshiSashihikiTsumitateNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB05x01.ShihonShusshiSashihikiTsumitateColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Stores DBNull.Value.
        ''' </summary>
        Public Sub SetShihonShusshiSashihikiTsumitateNull()
            Me(Me.tableM_HtsB05x01.ShihonShusshiSashihikiTsumitateColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Null test for the ShihonShusshi Boolean cell.
        ''' </summary>
        Public Function IsShihonShusshiSashihikiTsumitateKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB05x01.ShihonShusshiSashihikiTsumitateKbnColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Clears the Boolean cell.
        ''' </summary>
        Public Sub SetShihonShusshiSashihikiTsumitateKbnNull()
            Me(Me.tableM_HtsB05x01.ShihonShusshiSashihikiTsumitateKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Null test for the first ShihonReserve column.
        ''' </summary>
        Public Function IsShihonReserveKishuTsumitateNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB05x01.ShihonReserveKishuTsumitateColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Clears the cell to DBNull.Value.
        ''' </summary>
        Public Sub SetShihonReserveKishuTsumitateNull()
            Me(Me.tableM_HtsB05x01.ShihonReserveKishuTsumitateColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' True when the cell is DBNull.
        ''' </summary>
        Public Function IsShihonReserveKichuGenshoNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB05x01.ShihonReserveKichuGenshoColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Stores DBNull.Value.
        ''' </summary>
        Public Sub SetShihonReserveKichuGenshoNull()
            Me(Me.tableM_HtsB05x01.ShihonReserveKichuGenshoColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Null test by column name.
        ''' </summary>
        Public Function IsShihonReserveKichuZokaNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB05x01.ShihonReserveKichuZokaColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Clears the cell.
        ''' </summary>
        Public Sub SetShihonReserveKichuZokaNull()
            Me(Me.tableM_HtsB05x01.ShihonReserveKichuZokaColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' True when the Sashihiki cell is DBNull.
        ''' </summary>
        Public Function IsShihonReserveSashihikiTsumitateNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB05x01.ShihonReserveSashihikiTsumitateColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Stores DBNull.Value.
        ''' </summary>
        Public Sub SetShihonReserveSashihikiTsumitateNull()
            Me(Me.tableM_HtsB05x01.ShihonReserveSashihikiTsumitateColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' True only for DBNull; an empty string "" stored in the cell returns False.
        ''' </summary>
        Public Function IsShihonKbnName1Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsB05x01.ShihonKbnName1Column.ColumnName)
        End Function

        ''' <summary>
        ''' Clears the name to DBNull.Value, which differs from assigning "".
        ''' </summary>
        Public Sub SetShihonKbnName1Null()
            Me(Me.tableM_HtsB05x01.ShihonKbnName1Column.ColumnName) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Null test for the set 1 Decimal cell.
        ''' </summary>
        Public Function IsShihonKishuTsumitate1Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsB05x01.ShihonKishuTsumitate1Column.ColumnName)
        End Function

        ''' <summary>
        ''' Clears the cell.
        ''' </summary>
        Public Sub SetShihonKishuTsumitate1Null()
            Me(Me.tableM_HtsB05x01.ShihonKishuTsumitate1Column.ColumnName) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' True when the cell is DBNull.
        ''' </summary>
        Public Function IsShihonKichuGensho1Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsB05x01.ShihonKichuGensho1Column.ColumnName)
        End Function

        ''' <summary>
        ''' Stores DBNull.Value.
        ''' </summary>
        Public Sub SetShihonKichuGensho1Null()
            Me(Me.tableM_HtsB05x01.ShihonKichuGensho1Column.ColumnName) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Null test by column name.
        ''' </summary>
        Public Function IsShihonKichuZoka1Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsB05x01.ShihonKichuZoka1Column.ColumnName)
        End Function

        ''' <summary>
        ''' Clears the cell.
        ''' </summary>
        Public Sub SetShihonKichuZoka1Null()
            Me(Me.tableM_HtsB05x01.ShihonKichuZoka1Column.ColumnName) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' True when the set 1 Sashihiki cell is DBNull.
        ''' </summary>
        Public Function IsShihonSashihikiTsumitate1Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsB05x01.ShihonSashihikiTsumitate1Column.ColumnName)
        End Function

        ''' <summary>
        ''' Stores DBNull.Value.
        ''' </summary>
        Public Sub SetShihonSashihikiTsumitate1Null()
            Me(Me.tableM_HtsB05x01.ShihonSashihikiTsumitate1Column.ColumnName) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' True only for DBNull, not for "".
        ''' </summary>
        Public Function IsShihonKbnName2Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsB05x01.ShihonKbnName2Column.ColumnName)
        End Function

        ''' <summary>
        ''' Clears the second name to DBNull.Value.
        ''' </summary>
        Public Sub SetShihonKbnName2Null()
            Me(Me.tableM_HtsB05x01.ShihonKbnName2Column.ColumnName) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Null test for the set 2 Decimal cell.
        ''' </summary>
        Public Function IsShihonKishuTsumitate2Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsB05x01.ShihonKishuTsumitate2Column.ColumnName)
        End Function

        ''' <summary>
        ''' Clears the cell.
        ''' </summary>
        Public Sub SetShihonKishuTsumitate2Null()
            Me(Me.tableM_HtsB05x01.ShihonKishuTsumitate2Column.ColumnName) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' True when the cell is DBNull.
        ''' </summary>
        Public Function IsShihonKichuGensho2Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsB05x01.ShihonKichuGensho2Column.ColumnName)
        End Function

        ''' <summary>
        ''' Stores DBNull.Value.
        ''' </summary>
        Public Sub SetShihonKichuGensho2Null()
            Me(Me.tableM_HtsB05x01.ShihonKichuGensho2Column.ColumnName) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Null test by column name.
        ''' </summary>
        Public Function IsShihonKichuZoka2Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsB05x01.ShihonKichuZoka2Column.ColumnName)
        End Function

        ''' <summary>
        ''' Clears the cell.
        ''' </summary>
        Public Sub SetShihonKichuZoka2Null()
            Me(Me.tableM_HtsB05x01.ShihonKichuZoka2Column.ColumnName) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' True when the set 2 Sashihiki cell is DBNull.
        ''' </summary>
        Public Function IsShihonSashihikiTsumitate2Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsB05x01.ShihonSashihikiTsumitate2Column.ColumnName)
        End Function

        ''' <summary>
        ''' Stores DBNull.Value.
        ''' </summary>
        Public Sub SetShihonSashihikiTsumitate2Null()
            Me(Me.tableM_HtsB05x01.ShihonSashihikiTsumitate2Column.ColumnName) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Null test for a Shihon Total cell.
        ''' </summary>
        Public Function IsShihonKishuTsumitateTotalNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB05x01.ShihonKishuTsumitateTotalColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Clears the Total cell; sets 1 and 2 are untouched.
        ''' </summary>
        Public Sub SetShihonKishuTsumitateTotalNull()
            Me(Me.tableM_HtsB05x01.ShihonKishuTsumitateTotalColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' True when the Total cell is DBNull.
        ''' </summary>
        Public Function IsShihonKichuGenshoTotalNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB05x01.ShihonKichuGenshoTotalColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Stores DBNull.Value.
        ''' </summary>
        Public Sub SetShihonKichuGenshoTotalNull()
            Me(Me.tableM_HtsB05x01.ShihonKichuGenshoTotalColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Null test for a Total cell.
        ''' </summary>
        Public Function IsShihonKichuZokaTotalNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB05x01.ShihonKichuZokaTotalColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Clears the Total cell.
        ''' </summary>
        Public Sub SetShihonKichuZokaTotalNull()
            Me(Me.tableM_HtsB05x01.ShihonKichuZokaTotalColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' True when the cell is DBNull.
        ''' </summary>
        Public Function IsShihonSashihikiTsumitateNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB05x01.ShihonSashihikiTsumitateColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Stores DBNull.Value.
        ''' </summary>
        Public Sub SetShihonSashihikiTsumitateNull()
            Me(Me.tableM_HtsB05x01.ShihonSashihikiTsumitateColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Null test for the first KensaKekkaSagaku cell.
        ''' </summary>
        Public Function IsKensaKekkaSagaku1Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsB05x01.KensaKekkaSagaku1Column.ColumnName)
        End Function

        ''' <summary>
        ''' Clears the cell.
        ''' </summary>
        Public Sub SetKensaKekkaSagaku1Null()
            Me(Me.tableM_HtsB05x01.KensaKekkaSagaku1Column.ColumnName) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' True when the second KensaKekkaSagaku cell is DBNull.
        ''' </summary>
        Public Function IsKensaKekkaSagaku2Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsB05x01.KensaKekkaSagaku2Column.ColumnName)
        End Function

        ''' <summary>
        ''' Stores DBNull.Value.
        ''' </summary>
        Public Sub SetKensaKekkaSagaku2Null()
            Me(Me.tableM_HtsB05x01.KensaKekkaSagaku2Column.ColumnName) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Null test to call before the typed RowVersion getter, which fails on DBNull.
        ''' </summary>
        Public Function IsRowVersionNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB05x01.RowVersionColumn.ColumnName)
        End Function

        ''' <summary>
        ''' On a row already in the table this throws ReadOnlyException, because the column is
        ''' read-only; it only works on detached rows.
        ''' </summary>
        Public Sub SetRowVersionNull()
            Me(Me.tableM_HtsB05x01.RowVersionColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' True when the cell is DBNull.
        ''' </summary>
        Public Function IsLastUpdateUserIDNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB05x01.LastUpdateUserIDColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Clears the cell to DBNull.Value.
        ''' </summary>
        Public Sub SetLastUpdateUserIDNull()
            Me(Me.tableM_HtsB05x01.LastUpdateUserIDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Null test to call before the typed LastUpdateTime getter, which fails on DBNull.
        ''' </summary>
        Public Function IsLastUpdateTimeNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB05x01.LastUpdateTimeColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Stores DBNull.Value; afterwards the typed getter throws StrongTypingException until a
        ''' date is assigned.
        ''' </summary>
        Public Sub SetLastUpdateTimeNull()
            Me(Me.tableM_HtsB05x01.LastUpdateTimeColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
    End Class

    ''' <summary>
    ''' Event arguments for the typed row events. They carry the row already cast to M_HtsB05x01Row
    ''' and the DataRowAction from the underlying event.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerStepThrough()> _
    Public Class M_HtsB05x01RowChangeEvent
        Inherits Global.System.EventArgs

        ''' <summary>
        ''' The row the event refers to, fixed at construction.
        ''' </summary>
        Private eventRow As M_HtsB05x01Row

        ''' <summary>
        ''' What happened to the row, copied from the underlying DataRowChangeEventArgs.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction

        ''' <summary>
        ''' Built by the table's On... overrides only when a typed handler is attached; row and
        ''' action are stored without checks.
        ''' </summary>
        Public Sub New(ByVal row As M_HtsB05x01Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        ''' <summary>
        ''' The affected row. In M_HtsB05x01RowDeleted handlers its current values can no longer be
        ''' read.
        ''' </summary>
        Public ReadOnly Property Row() As M_HtsB05x01Row
            Get
                Return Me.eventRow
            End Get
        End Property

        ''' <summary>
        ''' The DataRowAction of the change, for example Add, Change or Delete, so one handler can
        ''' serve several kinds of change.
        ''' </summary>
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Signature shared by the four typed row events; the sender is the M_HtsB05x01DataTable that
    ''' raised the event.
    ''' </summary>
    Public Delegate Sub M_HtsB05x01RowChangeEventHandler(ByVal sender As Object, ByVal e As M_HtsB05x01RowChangeEvent)
End Class
End Namespace

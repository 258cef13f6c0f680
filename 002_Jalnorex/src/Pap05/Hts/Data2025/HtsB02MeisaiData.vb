' Holds one in-memory table of rows keyed jointly by JimushoID, NaibuID and MeisaiID, as a typed
' ADO.NET DataSet with nested typed table, row, event-args and delegate classes. A new instance
' builds the table and its columns through InitClass. The binary deserialization constructor and
' ReadXmlSerializable work differently: they load a plain DataSet from serialized schema or XML,
' wrap its matching table in the typed table class, and merge columns and data in. Each of these
' paths ends in InitVars, which re-reads the cached table and column fields by name. SchemaChanged
' repeats that whenever a table or relation is removed. Rows read and write through the table's
' cached columns, so those fields must be current before any row accessor runs.
Imports System.Runtime.Serialization
Imports System.Xml


Namespace Pap05.Hts.Data2025 
'''<summary>
'''  ã}î‘ÉfÅ[É^èWçáÉNÉâÉXÅB
'''</summary>
<Serializable(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.ComponentModel.ToolboxItem(True), _
 System.Diagnostics.DebuggerStepThrough()> _
Public Class HtsB02MeisaiData
    Inherits DataSet

    ''' <summary>
    ''' InitClass assigns this value as the DataSetName of every freshly built instance.
    ''' Deserialized instances take their DataSetName from the incoming schema instead, so it may
    ''' differ there.
    ''' </summary>
    Public Const TypeDataSetId As String = "HtsB02MeisaiData"
    ''' <summary>
    ''' Cached typed reference to the single table. InitVars refreshes it by looking the table up by
    ''' name. It is Nothing when a deserialized schema carried no table of that name, and stays
    ''' Nothing between a Reset and the next InitVars.
    ''' </summary>
    Private tableM_HtsB02Meisai As M_HtsB02MeisaiDataTable

#Region " SCHEMAÉ^ÉCÉvÇê∂ê¨Ç∑ÇÈÉCÉìÉ^Å[ÉtÉFÅ[ÉXÇ≈ç≈âªÇ≥ÇÍÇ‹ÇµÇΩ "
    ''' <summary>
    ''' Builds the schema first through InitClass, and only then subscribes to the table and
    ''' relation collections. SchemaChanged reacts only to removals, so the table added inside
    ''' InitClass never reaches it.
    ''' </summary>
    <System.Diagnostics.CodeAnalysis.SuppressMessage("Microsoft.Usage", "CA2214:DoNotCallOverridableMethodsInConstructors")> _
    Public Sub New()
        MyBase.New()
        Me.InitClass()
        Dim schemaChangedDelegate As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        ' One handler serves both collections, so removing either a table or a relation makes the
        ' cached table field be looked up again.
        AddHandler Me.Tables.CollectionChanged, schemaChangedDelegate
        AddHandler Me.Relations.CollectionChanged, schemaChangedDelegate
    End Sub

    '''<summary>
    ''' ÉVÉäÉAÉâÉCÉYÉTÉ|Å[Ég ÉRÉìÉXÉgÉâÉNÉ^
    '''</summary>
    <System.Diagnostics.CodeAnalysis.SuppressMessage("Microsoft.Usage", "CA2214:DoNotCallOverridableMethodsInConstructors")> _
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        ' Calls the parameterless base constructor, so the base class does no deserialization of
        ' its own here. The schema, the settings and the data are restored by the explicit steps
        ' below, in that order.
        MyBase.New()
        ' The schema travels as a string under the "XmlSchema" key. When it is absent, the
        ' constructor falls back to building the default schema through InitClass, and the data is
        ' then read into that schema.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)

        If (strSchema IsNot Nothing) Then
            Dim ds As New DataSet()
            Dim schemaReader As New XmlTextReader(New System.IO.StringReader(strSchema))
            ' With no resolver, the reader does not fetch any external resources that the schema
            ' text refers to while it is being parsed.
            schemaReader.XmlResolver = Nothing
            ds.ReadXmlSchema(schemaReader)

            ' Only a table with exactly this name is wrapped in the typed class. Any other table
            ' in the schema still arrives through the Merge below, but as a plain DataTable.
            If (ds.Tables("M_HtsB02Meisai") IsNot Nothing) Then
                ' The copying constructor transfers table-level settings only and creates no
                ' columns. The typed table stays empty of columns until the Merge below adds them
                ' from the schema.
                Me.Tables.Add(New M_HtsB02MeisaiDataTable(ds.Tables("M_HtsB02Meisai")))
            End If
            ' These settings are copied from the schema DataSet before merging, so the merged data
            ' is checked under the sender's case sensitivity, locale and constraint settings
            ' rather than this class's defaults.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' preserveChanges False lets incoming values overwrite existing ones.
            ' MissingSchemaAction.Add creates every column and table that the typed table does not
            ' yet have, which at this point is all of them.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)

            ' Must come after Merge: InitVars finds columns by name, and before the merge the
            ' typed table had none, so every column field would have been Nothing.
            Me.InitVars()
        Else
            ' No schema string was present, so the standard table and columns are built the same
            ' way the public constructor builds them.
            Me.InitClass()
        End If

        ' Call the overridable function allowing the derived data set to
        ' deserialize data.
        Me.GetSerializationData(info, context)

        ' Ensure an event is raised after the base class has performed deserialization.
        Dim schemaChangedDelegate As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        ' Subscribed only after the schema and data are in place, matching the public
        ' constructor's order.
        AddHandler Me.Tables.CollectionChanged, schemaChangedDelegate
        AddHandler Me.Relations.CollectionChanged, schemaChangedDelegate
    End Sub
#End Region

    '==============================================================
    '== î Ç®ÇÊÇ—ÉvÉçÉpÉeÉB
    '==============================================================
    '
    <System.ComponentModel.Browsable(False), _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property M_HtsB02Meisai() As M_HtsB02MeisaiDataTable
        Get
            ' Returns the cached field rather than searching Tables. It is only as current as the
            ' last InitVars call and can be Nothing after loading a schema that lacks this table.
            Return Me.tableM_HtsB02Meisai
        End Get
    End Property
    '
    '==============================================================
    '== AÉÅÉìÉoÅ[ÉÅÉ\ÉbÉh
    '==============================================================
    Public Overrides Function Clone() As DataSet
        ' The base Clone copies structure but not rows. The copy's cached table field must then be
        ' re-pointed at the copy's own table, which is what InitVars does.
        Dim cln As HtsB02MeisaiData = CType(MyBase.Clone, HtsB02MeisaiData)
        cln.InitVars()
        Return cln
    End Function

    ''' <summary>
    ''' Returning False tells designer serialization, through the ShouldSerialize pattern, not to
    ''' persist the Tables collection, because this class rebuilds its tables itself.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Same rule for Relations: this class defines none, and the collection is not persisted by
    ''' designer serialization.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Loads the XML into a plain DataSet first and then rebuilds this instance from it with the
    ''' same steps the deserialization constructor uses. Any existing tables, rows and relations are
    ''' discarded first.
    ''' </summary>
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As XmlReader)
        ' Reset removes all tables. The removal raises SchemaChanged, whose InitVars call then
        ' finds no table, so the cached field is Nothing until the InitVars call at the end of
        ' this method.
        Me.Reset()
        Dim ds As New DataSet()
        ' ReadXml takes an inline schema when the XML contains one and otherwise infers the schema
        ' from the elements. The column types and the key therefore depend on what the reader
        ' provides.
        ds.ReadXml(reader)

        ' As in the deserialization constructor, only a table of this exact name becomes typed,
        ' and its columns arrive only with the Merge below.
        If (ds.Tables("M_HtsB02Meisai") IsNot Nothing) Then
            Me.Tables.Add(New M_HtsB02MeisaiDataTable(ds.Tables("M_HtsB02Meisai")))
        End If
        Me.DataSetName = ds.DataSetName
        Me.Prefix = ds.Prefix
        Me.Namespace = ds.Namespace
        Me.Locale = ds.Locale
        Me.CaseSensitive = ds.CaseSensitive
        Me.EnforceConstraints = ds.EnforceConstraints
        ' Copies both the merged columns and the rows into the typed table. Data is overwritten,
        ' not preserved, because preserveChanges is False.
        Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)

        ' Re-reads the table and column fields after the merge, so that typed row accessors
        ' resolve columns that actually exist.
        Me.InitVars()
    End Sub

    ''' <summary>
    ''' Produces the schema as an XmlSchema object by writing it to memory and parsing it back.
    ''' </summary>
    Protected Overrides Function GetSchemaSerializable() As System.Xml.Schema.XmlSchema
        Dim stream As New System.IO.MemoryStream()
        ' A Nothing encoding makes XmlTextWriter use its default UTF-8 output.
        Me.WriteXmlSchema(New XmlTextWriter(stream, Nothing))
        ' The stream was left positioned at its end by the write. Without rewinding, the reader
        ' would find nothing to parse.
        stream.Position = 0
        Return System.Xml.Schema.XmlSchema.Read(New XmlTextReader(stream), Nothing)
    End Function
    '
    '==============================================================
    '== Init ÉÅÉ\ÉbÉh
    '==============================================================
    Friend Sub InitVars()
        ' Looks the table up by name. An absent table yields Nothing. A table present under this
        ' name but of another class would make the cast fail with InvalidCastException.
        Me.tableM_HtsB02Meisai = CType(Me.Tables("M_HtsB02Meisai"), M_HtsB02MeisaiDataTable)
        ' Column fields are refreshed only when the table exists. Otherwise the typed table's own
        ' InitVars is skipped entirely.
        If Not (Me.tableM_HtsB02Meisai Is Nothing) Then Me.tableM_HtsB02Meisai.InitVars()
    End Sub

    ''' <summary>
    ''' Default schema for a fresh instance: DataSet settings first, then the single table, whose
    ''' own InitClass creates the columns and the key.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = TypeDataSetId
        Me.Prefix = ""
        ' A fixed en-US locale makes sorting, filtering and string comparisons independent of the
        ' machine's culture.
        Me.Locale = New System.Globalization.CultureInfo("en-US")
        ' The table inherits this setting. The three-column key therefore compares JimushoID
        ' without regard to case: "ab" and "AB" with equal NaibuID and MeisaiID count as the same
        ' key, and the second row is rejected.
        Me.CaseSensitive = False
        ' With enforcement on, the unique key and the non-null key columns are checked on each row
        ' change rather than deferred.
        Me.EnforceConstraints = True

        ' Created before it is added, so the cached field and the Tables entry refer to the same
        ' instance from the start.
        Me.tableM_HtsB02Meisai = New M_HtsB02MeisaiDataTable()
        Me.Tables.Add(Me.tableM_HtsB02Meisai)
    End Sub

    ''' <summary>
    ''' Keeps designer serialization from persisting the table property, consistent with Tables not
    ''' being persisted.
    ''' </summary>
    Private Function ShouldSerializeM_HtsB02Meisai() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Keeps the cached table field in step with the Tables collection after structural changes
    ''' made from outside.
    ''' </summary>
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As System.ComponentModel.CollectionChangeEventArgs)
        ' Only removals need handling. Every code path here that adds the table either assigns the
        ' field directly or calls InitVars afterwards.
        If (e.Action = System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars()
        End If
    End Sub
    '==============================================================
    '== ÉeÅ[ÉuÉãÉNÉâÉX
    '==============================================================
    '''<summary>
    ''' ã}î‘ÉfÅ[É^ÉeÅ[ÉuÉãâàÅB
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class M_HtsB02MeisaiDataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable

        '
        '==============================================================
        '== Ç®ÇÊÇ—ÉvÉçÉpÉeÉB
        '==============================================================
        ''[íSìñèZèäID]å^ÉfÅ[É^óÒ
        Private columnJimushoID As DataColumn
        ''[ì‡ïîID]å^ÉfÅ[É^óÒ
        Private columnNaibuID As DataColumn
        ''[ñæç◊ID]å^ÉfÅ[É^óÒ
        Private columnMeisaiID As DataColumn
        ''[äuéÂÉR[Éh]å^ÉfÅ[É^óÒ
        Private columnKabunushiCode As DataColumn
        ''[èáà ïîêî]å^ÉfÅ[É^óÒ
        Private columnJuniKabushikiSu As DataColumn
        ''[èáà ä¥åÝêî]å^ÉfÅ[É^óÒ
        Private columnJuniGiketsukenSu As DataColumn
        ''[äuéÂèZèä]å^ÉfÅ[É^óÒ
        Private columnKabunushiAddress As DataColumn
        ''[äuéÂñº]å^ÉfÅ[É^óÒ
        Private columnKabunushiName As DataColumn
        ''[äuéÂë±ï«]å^ÉfÅ[É^óÒ
        Private columnKabunushiZokugara As DataColumn
        ''[îÒéxîzñ@êlèoéÁã‡äz]å^ÉfÅ[É^óÒ
        Private columnHiShihaiHojinShusshiKingaku As DataColumn
        ''[îÒéxîzñ@êl ä¥åÝêî]å^ÉfÅ[É^óÒ
        Private columnHiShihaiHojinGiketsukenSu As DataColumn
        ''[ÇªÇÃëºäuéÂèoéÁã‡äz]å^ÉfÅ[É^óÒ
        Private columnSonotaKabunushiShusshiKingaku As DataColumn
        ''[ÇªÇÃëºäuéÂ ä¥åÝêî]å^ÉfÅ[É^óÒ
        Private columnSonotaKabunushiGiketsukenSu As DataColumn
        ''[ÇªÇÃëºäuéÂ ä¥åÝêî(äOêî)]å^ÉfÅ[É^óÒ
        Private columnSonotaKabunushiGiketsukenSuSoto As DataColumn
        ''[çsêîíl]å^ÉfÅ[É^óÒ
        Private columnRowVersion As DataColumn
        ''[çXêVé“ÉRÅ[ÉhWK]å^ÉfÅ[É^óÒ
        Private columnLastUpdateUserID As DataColumn
        ''[çXêVì˙éûWK]å^ÉfÅ[É^óÒ
        Private columnLastUpdateTime As DataColumn

        '
        '==============================================================
        '== ÉZÉbÉgÉÅÉ\ÉbÉhÉCÉxÉìÉg
        '==============================================================

        Public Event M_HtsB02MeisaiRowChanged As M_HtsB02MeisaiRowChangeEventHandler
        ''' <summary>
        ''' The four typed events are raised by the OnRow overrides below, after the base untyped
        ''' events, and carry the row already cast to the typed row class.
        ''' </summary>
        Public Event M_HtsB02MeisaiRowChanging As M_HtsB02MeisaiRowChangeEventHandler
        Public Event M_HtsB02MeisaiRowDeleted As M_HtsB02MeisaiRowChangeEventHandler
        Public Event M_HtsB02MeisaiRowDeleting As M_HtsB02MeisaiRowChangeEventHandler

        '
        '==============================================================
        '== ÉRÉìÉXÉgÉâÉNÉ^
        '==============================================================
        Friend Sub New()
            ' The table name must stay "M_HtsB02Meisai", because the DataSet finds this table by
            ' that exact string in InitVars and in both deserialization paths.
            MyBase.New("M_HtsB02Meisai")
            Me.InitClass()
        End Sub

        ''' <summary>
        ''' Used only when rebuilding from a deserialized schema table. It deliberately skips
        ''' InitClass, so the columns and the key come from the later Merge, not from here.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            ' Case sensitivity is set only when the source table differed from its own DataSet.
            ' Otherwise this table keeps following its new parent. Example: a source DataSet with
            ' False and a table with True gives this table True.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then Me.CaseSensitive = table.CaseSensitive
            ' Locales are compared by their name strings. "en-US" against "en-US" copies nothing,
            ' so the table inherits the parent's locale.
            If (table.Locale.ToString() <> table.DataSet.Locale.ToString()) Then Me.Locale = table.Locale
            ' Same rule for the XML namespace: it is copied only when the source table overrode
            ' its DataSet's namespace.
            If (table.Namespace <> table.DataSet.Namespace) Then Me.Namespace = table.Namespace
            ' Prefix, minimum capacity and display expression are copied unconditionally, because
            ' they are not inherited from the DataSet.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub

        '
        '==============================================================
        '== ÉvÉçÉpÉeÉB
        '==============================================================
        <System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                ' Counts every entry in Rows, including rows marked Deleted that have not yet been
                ' accepted, so it can exceed the number of live rows.
                Return Me.Rows.Count
            End Get
        End Property

        'íSìñèZèäID
        Friend ReadOnly Property JimushoIDColumn() As DataColumn
            Get
                ' Each column property returns the field set by InitClass or InitVars. It is
                ' Nothing if the column was missing when InitVars last ran.
                Return Me.columnJimushoID
            End Get
        End Property

        '
        '''<summary> ì‡ïîID </summary>
        Friend ReadOnly Property NaibuIDColumn() As DataColumn
            Get
                Return Me.columnNaibuID
            End Get
        End Property

        '
        '''<summary> ñæç◊ID </summary>
        Friend ReadOnly Property MeisaiIDColumn() As DataColumn
            Get
                Return Me.columnMeisaiID
            End Get
        End Property

        '
        '''<summary> äuéÂÉR[Éh </summary>
        Friend ReadOnly Property KabunushiCodeColumn() As DataColumn
            Get
                Return Me.columnKabunushiCode
            End Get
        End Property

        '
        '''<summary> èáà ïîêî </summary>
        Friend ReadOnly Property JuniKabushikiSuColumn() As DataColumn
            Get
                Return Me.columnJuniKabushikiSu
            End Get
        End Property

        '
        '''<summary> èáà ä¥åÝêî </summary>
        Friend ReadOnly Property JuniGiketsukenSuColumn() As DataColumn
            Get
                Return Me.columnJuniGiketsukenSu
            End Get
        End Property

        '
        '''<summary> äuéÂèZèä </summary>
        Friend ReadOnly Property KabunushiAddressColumn() As DataColumn
            Get
                Return Me.columnKabunushiAddress
            End Get
        End Property

        '
        '''<summary> äuéÂñº </summary>
        Friend ReadOnly Property KabunushiNameColumn() As DataColumn
            Get
                Return Me.columnKabunushiName
            End Get
        End Property

        '
        '''<summary> äuéÂë±ï« </summary>
        Friend ReadOnly Property KabunushiZokugaraColumn() As DataColumn
            Get
                Return Me.columnKabunushiZokugara
            End Get
        End Property

        '
        '''<summary> îÒéxîzñ@êlèoéÁã‡äz </summary>
        Friend ReadOnly Property HiShihaiHojinShusshiKingakuColumn() As DataColumn
            Get
                Return Me.columnHiShihaiHojinShusshiKingaku
            End Get
        End Property

        '
        '''<summary> îÒéxîzñ@êl ä¥åÝêî </summary>
        Friend ReadOnly Property HiShihaiHojinGiketsukenSuColumn() As DataColumn
            Get
                Return Me.columnHiShihaiHojinGiketsukenSu
            End Get
        End Property

        '
        '''<summary> ÇªÇÃëºäuéÂèoéÁã‡äz </summary>
        Friend ReadOnly Property SonotaKabunushiShusshiKingakuColumn() As DataColumn
            Get
                Return Me.columnSonotaKabunushiShusshiKingaku
            End Get
        End Property

        '
        '''<summary> ÇªÇÃëºäuéÂ ä¥åÝêî </summary>
        Friend ReadOnly Property SonotaKabunushiGiketsukenSuColumn() As DataColumn
            Get
                Return Me.columnSonotaKabunushiGiketsukenSu
            End Get
        End Property

        '
        '''<summary> ÇªÇÃëºäuéÂ ä¥åÝêî(äOêî) </summary>
        Friend ReadOnly Property SonotaKabunushiGiketsukenSuSotoColumn() As DataColumn
            Get
                Return Me.columnSonotaKabunushiGiketsukenSuSoto
            End Get
        End Property

        '
        '''<summary> çsêîíl </summary>
        Friend ReadOnly Property RowVersionColumn() As DataColumn
            Get
                ' The column behind this property is read-only once a row joins the table (see
                ' InitClass).
                Return Me.columnRowVersion
            End Get
        End Property

        '
        '''<summary> çXêVé“ÉRÅ[ÉhWK </summary>
        Friend ReadOnly Property LastUpdateUserIDColumn() As DataColumn
            Get
                Return Me.columnLastUpdateUserID
            End Get
        End Property

        '
        '''<summary> çXêVì˙éûWK </summary>
        Friend ReadOnly Property LastUpdateTimeColumn() As DataColumn
            Get
                Return Me.columnLastUpdateTime
            End Get
        End Property

        '
        Public Default ReadOnly Property Item(ByVal index As Integer) As M_HtsB02MeisaiRow
            Get
                ' Casts the row at that position. Positions are zero-based, follow the Rows
                ' collection order and include Deleted rows.
                Return CType(Me.Rows(index), M_HtsB02MeisaiRow)
            End Get
        End Property

        '
        '==============================================================
        '== AÉÅÉìÉoÅ[ÉÅÉ\ÉbÉh
        '==============================================================

        Public Overloads Sub AddM_HtsB02MeisaiRow(ByVal row As M_HtsB02MeisaiRow)
            ' The row must come from this table's NewRow. A row that already belongs to a table is
            ' rejected by Rows.Add, and a duplicate or null key throws as well.
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddM_HtsB02MeisaiRow( _
            ByVal JimushoID As String, _
            ByVal NaibuID As Integer, _
            ByVal MeisaiID As Integer, _
            ByVal KabunushiCode As String, _
            ByVal JuniKabushikiSu As Integer, _
            ByVal JuniGiketsukenSu As Integer, _
            ByVal KabunushiAddress As String, _
            ByVal KabunushiName As String, _
            ByVal KabunushiZokugara As String, _
            ByVal HiShihaiHojinShusshiKingaku As Decimal, _
            ByVal HiShihaiHojinGiketsukenSu As Integer, _
            ByVal SonotaKabunushiShusshiKingaku As Decimal, _
            ByVal SonotaKabunushiGiketsukenSu As Integer, _
            ByVal SonotaKabunushiGiketsukenSuSoto As Integer, _
            ByVal RowVersion() As Byte, _
            ByVal LastUpdateUserID As String, _
            ByVal LastUpdateTime As Date) As M_HtsB02MeisaiRow

            ' NewRow goes through NewRowFromBuilder, so the cast to the typed row always succeeds
            ' for rows made by this table.
            Dim rowM_HtsB02MeisaiRow As M_HtsB02MeisaiRow = CType(Me.NewRow, M_HtsB02MeisaiRow)

            ' Values are assigned by position. Their order must match the order in which InitClass
            ' adds the columns, JimushoID first and LastUpdateTime last, seventeen in all.
            ' Reordering either list would silently put values in the wrong columns.
            rowM_HtsB02MeisaiRow.ItemArray = New Object() { _
                JimushoID, _
                NaibuID, _
                MeisaiID, _
                KabunushiCode, _
                JuniKabushikiSu, _
                JuniGiketsukenSu, _
                KabunushiAddress, _
                KabunushiName, _
                KabunushiZokugara, _
                HiShihaiHojinShusshiKingaku, _
                HiShihaiHojinGiketsukenSu, _
                SonotaKabunushiShusshiKingaku, _
                SonotaKabunushiGiketsukenSu, _
                SonotaKabunushiGiketsukenSuSoto, _
                RowVersion, _
                LastUpdateUserID, _
                LastUpdateTime}
            ' Adding the row is where the key is checked. A second row with the same JimushoID,
            ' NaibuID and MeisaiID, or with any of them null, throws and is not added.
            Me.Rows.Add(rowM_HtsB02MeisaiRow)
            Return rowM_HtsB02MeisaiRow
        End Function

        Public Function FindByJimushoIDNaibuIDMeisaiID( _
            ByVal JimushoID As String, _
            ByVal NaibuID As Integer, _
            ByVal MeisaiID As Integer) As M_HtsB02MeisaiRow
            ' Searches the primary key made by the unique constraint, with values in key order
            ' JimushoID, NaibuID, MeisaiID. No match returns Nothing. Example: after adding ("A1",
            ' 1, 2), Find("A1", 1, 2) returns that row and Find("A1", 1, 3) returns Nothing.
            Return CType(Me.Rows.Find(New Object() {JimushoID, NaibuID, MeisaiID}), M_HtsB02MeisaiRow)
        End Function
        '
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            ' Enumerates the rows as typed row objects, Deleted ones included, so For Each over
            ' the table sees the same rows as Count.
            Return Me.Rows.GetEnumerator()
        End Function

        '
        Public Overrides Function Clone() As DataTable
            ' The base Clone copies structure without rows. InitVars then re-reads the columns by
            ' name, so the cached fields refer to the columns the clone actually holds.
            Dim cln As M_HtsB02MeisaiDataTable = CType(MyBase.Clone, M_HtsB02MeisaiDataTable)
            cln.InitVars()
            Return cln
        End Function

        '
        Protected Overrides Function CreateInstance() As DataTable
            ' Lets the base class create copies, for example in Clone, as this typed class instead
            ' of a plain DataTable.
            Dim rd As New M_HtsB02MeisaiDataTable()
            Return rd
        End Function

        '
        Friend Sub InitVars()
            ' Column lookup by name returns Nothing for an absent column. Each row accessor
            ' dereferences these fields, so each column must exist under exactly these names
            ' before rows are read or written.
            Me.columnJimushoID = Me.Columns("JimushoID")
            Me.columnNaibuID = Me.Columns("NaibuID")
            Me.columnMeisaiID = Me.Columns("MeisaiID")
            Me.columnKabunushiCode = Me.Columns("KabunushiCode")
            Me.columnJuniKabushikiSu = Me.Columns("JuniKabushikiSu")
            Me.columnJuniGiketsukenSu = Me.Columns("JuniGiketsukenSu")
            Me.columnKabunushiAddress = Me.Columns("KabunushiAddress")
            Me.columnKabunushiName = Me.Columns("KabunushiName")
            Me.columnKabunushiZokugara = Me.Columns("KabunushiZokugara")
            Me.columnHiShihaiHojinShusshiKingaku = Me.Columns("HiShihaiHojinShusshiKingaku")
            Me.columnHiShihaiHojinGiketsukenSu = Me.Columns("HiShihaiHojinGiketsukenSu")
            Me.columnSonotaKabunushiShusshiKingaku = Me.Columns("SonotaKabunushiShusshiKingaku")
            Me.columnSonotaKabunushiGiketsukenSu = Me.Columns("SonotaKabunushiGiketsukenSu")
            Me.columnSonotaKabunushiGiketsukenSuSoto = Me.Columns("SonotaKabunushiGiketsukenSuSoto")
            Me.columnRowVersion = Me.Columns("RowVersion")
            Me.columnLastUpdateUserID = Me.Columns("LastUpdateUserID")
            Me.columnLastUpdateTime = Me.Columns("LastUpdateTime")
        End Sub

        '
        Private Sub InitClass()
            'íSìñèZèäID
            Me.columnJimushoID = New DataColumn( _
                "JimushoID", _
                GetType(System.String), _
                Nothing, _
                System.Data.MappingType.Element)

            ' MappingType.Element writes each column as an XML child element. The Nothing
            ' expression makes it an ordinary stored column. The order of these Add calls fixes
            ' the ordinals that ItemArray relies on.
            Me.Columns.Add(Me.columnJimushoID)
            '
            ' ì‡ïîID
            Me.columnNaibuID = New DataColumn( _
                "NaibuID", _
                GetType(System.Int32), _
                Nothing, _
                System.Data.MappingType.Element)

            ' NaibuID and MeisaiID are Int32 and form the key with JimushoID, so the values passed
            ' to Find must be Integers as well.
            Me.Columns.Add(Me.columnNaibuID)
            '
            ' ñæç◊ID
            Me.columnMeisaiID = New DataColumn( _
                "MeisaiID", _
                GetType(System.Int32), _
                Nothing, _
                System.Data.MappingType.Element)

            Me.Columns.Add(Me.columnMeisaiID)
            '
            ' äuéÂÉR[Éh
            Me.columnKabunushiCode = New DataColumn( _
                "KabunushiCode", _
                GetType(System.String), _
                Nothing, _
                System.Data.MappingType.Element)

            Me.Columns.Add(Me.columnKabunushiCode)
            '
            ' èáà ïîêî
            Me.columnJuniKabushikiSu = New DataColumn( _
                "JuniKabushikiSu", _
                GetType(System.Int32), _
                Nothing, _
                System.Data.MappingType.Element)

            Me.Columns.Add(Me.columnJuniKabushikiSu)
            '
            ' èáà ä¥åÝêî
            Me.columnJuniGiketsukenSu = New DataColumn( _
                "JuniGiketsukenSu", _
                GetType(System.Int32), _
                Nothing, _
                System.Data.MappingType.Element)

            Me.Columns.Add(Me.columnJuniGiketsukenSu)
            '
            ' äuéÂèZèä
            Me.columnKabunushiAddress = New DataColumn( _
                "KabunushiAddress", _
                GetType(System.String), _
                Nothing, _
                System.Data.MappingType.Element)

            Me.Columns.Add(Me.columnKabunushiAddress)
            '
            ' äuéÂñº
            Me.columnKabunushiName = New DataColumn( _
                "KabunushiName", _
                GetType(System.String), _
                Nothing, _
                System.Data.MappingType.Element)

            Me.Columns.Add(Me.columnKabunushiName)
            '
            ' äuéÂë±ï«
            Me.columnKabunushiZokugara = New DataColumn( _
                "KabunushiZokugara", _
                GetType(System.String), _
                Nothing, _
                System.Data.MappingType.Element)

            Me.Columns.Add(Me.columnKabunushiZokugara)
            '
            ' îÒéxîzñ@êlèoéÁã‡äz
            Me.columnHiShihaiHojinShusshiKingaku = New DataColumn( _
                "HiShihaiHojinShusshiKingaku", _
                GetType(System.Decimal), _
                Nothing, _
                System.Data.MappingType.Element)

            ' The two Kingaku columns hold Decimal values, while the Su columns are Int32.
            Me.Columns.Add(Me.columnHiShihaiHojinShusshiKingaku)
            '
            ' îÒéxîzñ@êl ä¥åÝêî
            Me.columnHiShihaiHojinGiketsukenSu = New DataColumn( _
                "HiShihaiHojinGiketsukenSu", _
                GetType(System.Int32), _
                Nothing, _
                System.Data.MappingType.Element)

            Me.Columns.Add(Me.columnHiShihaiHojinGiketsukenSu)
            '
            ' ÇªÇÃëºäuéÂèoéÁã‡äz
            Me.columnSonotaKabunushiShusshiKingaku = New DataColumn( _
                "SonotaKabunushiShusshiKingaku", _
                GetType(System.Decimal), _
                Nothing, _
                System.Data.MappingType.Element)

            Me.Columns.Add(Me.columnSonotaKabunushiShusshiKingaku)
            '
            ' ÇªÇÃëºäuéÂ ä¥åÝêî
            Me.columnSonotaKabunushiGiketsukenSu = New DataColumn( _
                "SonotaKabunushiGiketsukenSu", _
                GetType(System.Int32), _
                Nothing, _
                System.Data.MappingType.Element)

            Me.Columns.Add(Me.columnSonotaKabunushiGiketsukenSu)
            '
            ' ÇªÇÃëºäuéÂ ä¥åÝêî(äOêî)
            Me.columnSonotaKabunushiGiketsukenSuSoto = New DataColumn( _
                "SonotaKabunushiGiketsukenSuSoto", _
                GetType(System.Int32), _
                Nothing, _
                System.Data.MappingType.Element)

            Me.Columns.Add(Me.columnSonotaKabunushiGiketsukenSuSoto)
            '
            ' çsêîíl
            Me.columnRowVersion = New DataColumn( _
                "RowVersion", _
                GetType(System.Byte()), _
                Nothing, _
                System.Data.MappingType.Element)

            ' Binary column. Its values are Byte arrays, and the typed getter casts to Byte()
            ' directly rather than going through NullReplace.
            Me.Columns.Add(Me.columnRowVersion)
            '
            ' çXêVé“ÉRÅ[ÉhWK
            Me.columnLastUpdateUserID = New DataColumn( _
                "LastUpdateUserID", _
                GetType(System.String), _
                Nothing, _
                System.Data.MappingType.Element)

            Me.Columns.Add(Me.columnLastUpdateUserID)
            '
            ' çXêVì˙éûWK
            Me.columnLastUpdateTime = New DataColumn( _
                "LastUpdateTime", _
                GetType(System.DateTime), _
                Nothing, _
                System.Data.MappingType.Element)

            ' LastUpdateTime is DateTime. The typed getter converts it with CDate, so a null value
            ' surfaces as a StrongTypingException.
            Me.Columns.Add(Me.columnLastUpdateTime)
            '
            Me.Constraints.Add(New UniqueConstraint("HtsB02MeisaiDataKey1", New DataColumn() {Me.columnJimushoID, Me.columnNaibuID, Me.columnMeisaiID}, True))
            ' The constraint above makes the three key columns the primary key, which is what
            ' Rows.Find searches. A row with any of them null is refused with
            ' NoNullAllowedException when added.
            Me.columnJimushoID.AllowDBNull = False
            Me.columnNaibuID.AllowDBNull = False
            Me.columnMeisaiID.AllowDBNull = False
            ' Once a row belongs to the table, changing RowVersion through NRowVersion, RowVersion
            ' or SetRowVersionNull raises ReadOnlyException. The AddM_HtsB02MeisaiRow overload
            ' sets it on the new row before adding it.
            Me.columnRowVersion.ReadOnly = True

        End Sub

        '
        Public Function NewM_HtsB02MeisaiRow() As M_HtsB02MeisaiRow
            ' Returns a detached row in which no column has a default value. It must be filled,
            ' including the three key columns, before being passed to AddM_HtsB02MeisaiRow.
            Return CType(Me.NewRow, M_HtsB02MeisaiRow)
        End Function

        '
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' The base NewRow calls this method, which is how every row of this table becomes an
            ' M_HtsB02MeisaiRow.
            Return New M_HtsB02MeisaiRow(builder)
        End Function

        '
        Protected Overrides Function GetRowType() As System.Type
            ' Tells the base class which row type to use when it creates typed row arrays.
            Return GetType(M_HtsB02MeisaiRow)
        End Function

        '
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            ' The base event fires first, so untyped RowChanged handlers run before the typed
            ' ones.
            MyBase.OnRowChanged(e)
            ' The implicit backing field of the event is checked, so the typed event-args object
            ' is created only when someone has subscribed.
            If (Not (Me.M_HtsB02MeisaiRowChangedEvent) Is Nothing) Then
                RaiseEvent M_HtsB02MeisaiRowChanged(Me, New M_HtsB02MeisaiRowChangeEvent(CType(e.Row, M_HtsB02MeisaiRow), e.Action))
            End If
        End Sub

        '
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            ' Changing handlers run before the change is committed, so an exception thrown by a
            ' typed handler here cancels the change.
            MyBase.OnRowChanging(e)
            If (Not (Me.M_HtsB02MeisaiRowChangingEvent) Is Nothing) Then
                RaiseEvent M_HtsB02MeisaiRowChanging(Me, New M_HtsB02MeisaiRowChangeEvent(CType(e.Row, M_HtsB02MeisaiRow), e.Action))
            End If
        End Sub

        '
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            ' Raised after a row is marked Deleted; the row stays in Rows until changes are
            ' accepted.
            MyBase.OnRowDeleted(e)
            If (Not (Me.M_HtsB02MeisaiRowDeletedEvent) Is Nothing) Then
                RaiseEvent M_HtsB02MeisaiRowDeleted(Me, New M_HtsB02MeisaiRowChangeEvent(CType(e.Row, M_HtsB02MeisaiRow), e.Action))
            End If
        End Sub

        '
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            ' Raised before deletion; a handler that throws prevents the row from being marked
            ' Deleted.
            MyBase.OnRowDeleting(e)
            If (Not (Me.M_HtsB02MeisaiRowDeletingEvent) Is Nothing) Then
                RaiseEvent M_HtsB02MeisaiRowDeleting(Me, New M_HtsB02MeisaiRowChangeEvent(CType(e.Row, M_HtsB02MeisaiRow), e.Action))
            End If
        End Sub

        '
        Public Sub RemoveM_HtsB02MeisaiRow(ByVal row As M_HtsB02MeisaiRow)
            ' Rows.Remove deletes the row and accepts that change at once, so no Deleted row is
            ' left behind for a later update step to act on.
            Me.Rows.Remove(row)
        End Sub

    End Class

    '
    '==============================================================
    '== ÉçÉEÉNÉâÉX
    '==============================================================
    '''<summary>
    ''' ã}î‘ÉfÅ[É^çsÇ≈Ç∑ÅB
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class M_HtsB02MeisaiRow
        Inherits DataRow

        '
        '==============================================================
        '== Ç®ÇÊÇ—ÉvÉçÉpÉeÉB
        '==============================================================
        Private tableM_HtsB02Meisai As M_HtsB02MeisaiDataTable
        '
        Friend Sub New(ByVal rb As DataRowBuilder)
            ' Only this table's NewRowFromBuilder creates these rows, so the owning table is
            ' always the typed class.
            MyBase.New(rb)
            ' The owning table is cached once. Every accessor reaches its column through this
            ' reference, and so depends on the table's column fields set by InitVars.
            Me.tableM_HtsB02Meisai = CType(Me.Table, M_HtsB02MeisaiDataTable)
        End Sub
        '
        ''DB[íSìñèZèäID]Ç÷ÇÃÉQÉbÉgÉ^óp
        Public Property NJimushoID() As Object
            Get
                ' Each N-prefixed property reads and writes the raw stored Object, DBNull
                ' included, with no conversion, for callers that must see nulls directly.
                Return Me.Item(Me.tableM_HtsB02Meisai.JimushoIDColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me.Item(Me.tableM_HtsB02Meisai.JimushoIDColumn.ColumnName) = value
            End Set
        End Property

        ''[íSìñèZèäID]å^ÉvÉçÉpÉeÉB
        Public Property JimushoID() As String
            Get
                ' The typed getter passes the raw value to NullReplace.NStr and returns whatever
                ' that gives back. It adds no null check of its own.
                Return Framework.Library.NullReplace.NStr(Me.Item(Me.tableM_HtsB02Meisai.JimushoIDColumn.ColumnName))
            End Get
            Set(ByVal value As String)
                ' Writes the String as is. Because JimushoID is a key column, changing it on an
                ' attached row re-checks uniqueness and can throw a ConstraintException.
                Me.Item(Me.tableM_HtsB02Meisai.JimushoIDColumn.ColumnName) = value
            End Set
        End Property

        '
        ''DB[ì‡ïîID]Ç÷ÇÃÉQÉbÉgÉ^óp
        Public Property NNaibuID() As Object
            Get
                Return Me.Item(Me.tableM_HtsB02Meisai.NaibuIDColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me.Item(Me.tableM_HtsB02Meisai.NaibuIDColumn.ColumnName) = value
            End Set
        End Property

        ''[ì‡ïîID]å^ÉvÉçÉpÉeÉB
        Public Property NaibuID() As Integer
            Get
                ' Passes the raw value to NullReplace.NInt and returns its result as an Integer.
                Return Framework.Library.NullReplace.NInt(Me.Item(Me.tableM_HtsB02Meisai.NaibuIDColumn.ColumnName))
            End Get
            Set(ByVal value As Integer)
                ' NaibuID is part of the key as well, so this setter is also subject to the
                ' uniqueness check on attached rows.
                Me.Item(Me.tableM_HtsB02Meisai.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        '
        ''DB[ñæç◊ID]Ç÷ÇÃÉQÉbÉgÉ^óp
        Public Property NMeisaiID() As Object
            Get
                Return Me.Item(Me.tableM_HtsB02Meisai.MeisaiIDColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me.Item(Me.tableM_HtsB02Meisai.MeisaiIDColumn.ColumnName) = value
            End Set
        End Property

        ''[ñæç◊ID]å^ÉvÉçÉpÉeÉB
        Public Property MeisaiID() As Integer
            Get
                Return Framework.Library.NullReplace.NInt(Me.Item(Me.tableM_HtsB02Meisai.MeisaiIDColumn.ColumnName))
            End Get
            Set(ByVal value As Integer)
                Me.Item(Me.tableM_HtsB02Meisai.MeisaiIDColumn.ColumnName) = value
            End Set
        End Property
        '
        ''DB[äuéÂÉR[Éh]Ç÷ÇÃÉQÉbÉgÉ^óp
        Public Property NKabunushiCode() As Object
            Get
                Return Me.Item(Me.tableM_HtsB02Meisai.KabunushiCodeColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me.Item(Me.tableM_HtsB02Meisai.KabunushiCodeColumn.ColumnName) = value
            End Set
        End Property

        ''[äuéÂÉR[Éh]å^ÉvÉçÉpÉeÉB
        Public Property KabunushiCode() As String
            Get
                Try
                    ' Any InvalidCastException raised while reading or converting is rethrown as a
                    ' StrongTypingException with the original as its inner exception. The message
                    ' text is passed along unchanged.
                    Return Framework.Library.NullReplace.NStr(Me.Item(Me.tableM_HtsB02Meisai.KabunushiCodeColumn.ColumnName))
                Catch ex As System.InvalidCastException
                    Throw New StrongTypingException("?l?? DBNull ???????A?擾????????B", ex)
                End Try
            End Get
            Set(ByVal value As String)
                Me.Item(Me.tableM_HtsB02Meisai.KabunushiCodeColumn.ColumnName) = value
            End Set
        End Property
        '
        ''DB[èáà ïîêî]Ç÷ÇÃÉQÉbÉgÉ^óp
        Public Property NJuniKabushikiSu() As Object
            Get
                Return Me.Item(Me.tableM_HtsB02Meisai.JuniKabushikiSuColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me.Item(Me.tableM_HtsB02Meisai.JuniKabushikiSuColumn.ColumnName) = value
            End Set
        End Property

        ''[èáà ïîêî]å^ÉvÉçÉpÉeÉB
        Public Property JuniKabushikiSu() As Integer
            Get
                Try
                    ' Same wrapping as the other typed getters, with NullReplace.NInt doing the
                    ' conversion.
                    Return Framework.Library.NullReplace.NInt(Me.Item(Me.tableM_HtsB02Meisai.JuniKabushikiSuColumn.ColumnName))
                Catch ex As System.InvalidCastException
                    Throw New StrongTypingException("?l?? DBNull ???????A?擾????????B", ex)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me.Item(Me.tableM_HtsB02Meisai.JuniKabushikiSuColumn.ColumnName) = value
            End Set
        End Property

        '
        ''DB[èáà ä¥åÝêî]Ç÷ÇÃÉQÉbÉgÉ^óp
        Public Property NJuniGiketsukenSu() As Object
            Get
                Return Me.Item(Me.tableM_HtsB02Meisai.JuniGiketsukenSuColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me.Item(Me.tableM_HtsB02Meisai.JuniGiketsukenSuColumn.ColumnName) = value
            End Set
        End Property

        ''[èáà ä¥åÝêî]å^ÉvÉçÉpÉeÉB
        Public Property JuniGiketsukenSu() As Integer
            Get
                Try
                    Return Framework.Library.NullReplace.NInt(Me.Item(Me.tableM_HtsB02Meisai.JuniGiketsukenSuColumn.ColumnName))
                Catch ex As System.InvalidCastException
                    Throw New StrongTypingException("?l?? DBNull ???????A?擾????????B", ex)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me.Item(Me.tableM_HtsB02Meisai.JuniGiketsukenSuColumn.ColumnName) = value
            End Set
        End Property
        '
        ''DB[äuéÂèZèä]Ç÷ÇÃÉQÉbÉgÉ^óp
        Public Property NKabunushiAddress() As Object
            Get
                Return Me.Item(Me.tableM_HtsB02Meisai.KabunushiAddressColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me.Item(Me.tableM_HtsB02Meisai.KabunushiAddressColumn.ColumnName) = value
            End Set
        End Property

        ''[äuéÂèZèä]å^ÉvÉçÉpÉeÉB
        Public Property KabunushiAddress() As String
            Get
                Try
                    Return Framework.Library.NullReplace.NStr(Me.Item(Me.tableM_HtsB02Meisai.KabunushiAddressColumn.ColumnName))
                Catch ex As System.InvalidCastException
                    Throw New StrongTypingException("?l?? DBNull ???????A?擾????????B", ex)
                End Try
            End Get
            Set(ByVal value As String)
                Me.Item(Me.tableM_HtsB02Meisai.KabunushiAddressColumn.ColumnName) = value
            End Set
        End Property
        '
        ''DB[äuéÂñº]Ç÷ÇÃÉQÉbÉgÉ^óp
        Public Property NKabunushiName() As Object
            Get
                Return Me.Item(Me.tableM_HtsB02Meisai.KabunushiNameColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me.Item(Me.tableM_HtsB02Meisai.KabunushiNameColumn.ColumnName) = value
            End Set
        End Property

        ''[äuéÂñº]å^ÉvÉçÉpÉeÉB
        Public Property KabunushiName() As String
            Get
                Try
                    Return Framework.Library.NullReplace.NStr(Me.Item(Me.tableM_HtsB02Meisai.KabunushiNameColumn.ColumnName))
                Catch ex As System.InvalidCastException
                    Throw New StrongTypingException("?l?? DBNull ???????A?擾????????B", ex)
                End Try
            End Get
            Set(ByVal value As String)
                Me.Item(Me.tableM_HtsB02Meisai.KabunushiNameColumn.ColumnName) = value
            End Set
        End Property
        '
        ''DB[äuéÂë±ï«]Ç÷ÇÃÉQÉbÉgÉ^óp
        Public Property NKabunushiZokugara() As Object
            Get
                Return Me.Item(Me.tableM_HtsB02Meisai.KabunushiZokugaraColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me.Item(Me.tableM_HtsB02Meisai.KabunushiZokugaraColumn.ColumnName) = value
            End Set
        End Property

        ''[äuéÂë±ï«]å^ÉvÉçÉpÉeÉB
        Public Property KabunushiZokugara() As String
            Get
                Try
                    Return Framework.Library.NullReplace.NStr(Me.Item(Me.tableM_HtsB02Meisai.KabunushiZokugaraColumn.ColumnName))
                Catch ex As System.InvalidCastException
                    Throw New StrongTypingException("?l?? DBNull ???????A?擾????????B", ex)
                End Try
            End Get
            Set(ByVal value As String)
                Me.Item(Me.tableM_HtsB02Meisai.KabunushiZokugaraColumn.ColumnName) = value
            End Set
        End Property
        '
        ''DB[îÒéxîzñ@êlèoéÁã‡äz]Ç÷ÇÃÉQÉbÉgÉ^óp
        Public Property NHiShihaiHojinShusshiKingaku() As Object
            Get
                Return Me.Item(Me.tableM_HtsB02Meisai.HiShihaiHojinShusshiKingakuColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me.Item(Me.tableM_HtsB02Meisai.HiShihaiHojinShusshiKingakuColumn.ColumnName) = value
            End Set
        End Property

        ''[îÒéxîzñ@êlèoéÁã‡äz]å^ÉvÉçÉpÉeÉB
        Public Property HiShihaiHojinShusshiKingaku() As Decimal
            Get
                Try
                    ' The two Kingaku getters use NullReplace.NDec and return Decimal.
                    Return Framework.Library.NullReplace.NDec(Me.Item(Me.tableM_HtsB02Meisai.HiShihaiHojinShusshiKingakuColumn.ColumnName))
                Catch ex As System.InvalidCastException
                    Throw New StrongTypingException("?l?? DBNull ???????A?擾????????B", ex)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me.Item(Me.tableM_HtsB02Meisai.HiShihaiHojinShusshiKingakuColumn.ColumnName) = value
            End Set
        End Property
        '
        ''DB[îÒéxîzñ@êl ä¥åÝêî]Ç÷ÇÃÉQÉbÉgÉ^óp
        Public Property NHiShihaiHojinGiketsukenSu() As Object
            Get
                Return Me.Item(Me.tableM_HtsB02Meisai.HiShihaiHojinGiketsukenSuColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me.Item(Me.tableM_HtsB02Meisai.HiShihaiHojinGiketsukenSuColumn.ColumnName) = value
            End Set
        End Property

        ''[îÒéxîzñ@êl ä¥åÝêî]å^ÉvÉçÉpÉeÉB
        Public Property HiShihaiHojinGiketsukenSu() As Integer
            Get
                Try
                    Return Framework.Library.NullReplace.NInt(Me.Item(Me.tableM_HtsB02Meisai.HiShihaiHojinGiketsukenSuColumn.ColumnName))
                Catch ex As System.InvalidCastException
                    Throw New StrongTypingException("?l?? DBNull ???????A?擾????????B", ex)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me.Item(Me.tableM_HtsB02Meisai.HiShihaiHojinGiketsukenSuColumn.ColumnName) = value
            End Set
        End Property

        '
        ''DB[ÇªÇÃëºäuéÂèoéÁã‡äz]Ç÷ÇÃÉQÉbÉgÉ^óp
        Public Property NSonotaKabunushiShusshiKingaku() As Object
            Get
                Return Me.Item(Me.tableM_HtsB02Meisai.SonotaKabunushiShusshiKingakuColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me.Item(Me.tableM_HtsB02Meisai.SonotaKabunushiShusshiKingakuColumn.ColumnName) = value
            End Set
        End Property

        ''[ÇªÇÃëºäuéÂèoéÁã‡äz]å^ÉvÉçÉpÉeÉB
        Public Property SonotaKabunushiShusshiKingaku() As Decimal
            Get
                Try
                    Return Framework.Library.NullReplace.NDec(Me.Item(Me.tableM_HtsB02Meisai.SonotaKabunushiShusshiKingakuColumn.ColumnName))
                Catch ex As System.InvalidCastException
                    Throw New StrongTypingException("?l?? DBNull ???????A?擾????????B", ex)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me.Item(Me.tableM_HtsB02Meisai.SonotaKabunushiShusshiKingakuColumn.ColumnName) = value
            End Set
        End Property
        '
        ''DB[ÇªÇÃëºäuéÂ ä¥åÝêî]Ç÷ÇÃÉQÉbÉgÉ^óp
        Public Property NSonotaKabunushiGiketsukenSu() As Object
            Get
                Return Me.Item(Me.tableM_HtsB02Meisai.SonotaKabunushiGiketsukenSuColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me.Item(Me.tableM_HtsB02Meisai.SonotaKabunushiGiketsukenSuColumn.ColumnName) = value
            End Set
        End Property

        ''[ÇªÇÃëºäuéÂ ä¥åÝêî]å^ÉvÉçÉpÉeÉB
        Public Property SonotaKabunushiGiketsukenSu() As Integer
            Get
                Try
                    Return Framework.Library.NullReplace.NInt(Me.Item(Me.tableM_HtsB02Meisai.SonotaKabunushiGiketsukenSuColumn.ColumnName))
                Catch ex As System.InvalidCastException
                    Throw New StrongTypingException("?l?? DBNull ???????A?擾????????B", ex)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me.Item(Me.tableM_HtsB02Meisai.SonotaKabunushiGiketsukenSuColumn.ColumnName) = value
            End Set
        End Property

        '
        ''DB[ÇªÇÃëºäuéÂ ä¥åÝêî(äOêî)]Ç÷ÇÃÉQÉbÉgÉ^óp
        Public Property NSonotaKabunushiGiketsukenSuSoto() As Object
            Get
                Return Me.Item(Me.tableM_HtsB02Meisai.SonotaKabunushiGiketsukenSuSotoColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me.Item(Me.tableM_HtsB02Meisai.SonotaKabunushiGiketsukenSuSotoColumn.ColumnName) = value
            End Set
        End Property

        ''[ÇªÇÃëºäuéÂ ä¥åÝêî(äOêî)]å^ÉvÉçÉpÉeÉB
        Public Property SonotaKabunushiGiketsukenSuSoto() As Integer
            Get
                Try
                    Return Framework.Library.NullReplace.NInt(Me.Item(Me.tableM_HtsB02Meisai.SonotaKabunushiGiketsukenSuSotoColumn.ColumnName))
                Catch ex As System.InvalidCastException
                    Throw New StrongTypingException("?l?? DBNull ???????A?擾????????B", ex)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me.Item(Me.tableM_HtsB02Meisai.SonotaKabunushiGiketsukenSuSotoColumn.ColumnName) = value
            End Set
        End Property
        '
        ''DB[çsêîíl]Ç÷ÇÃÉQÉbÉgÉ^óp
        Public Property NRowVersion() As Object
            Get
                Return Me.Item(Me.tableM_HtsB02Meisai.RowVersionColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                ' On an attached row, this write to the read-only column raises ReadOnlyException
                ' whatever the value.
                Me.Item(Me.tableM_HtsB02Meisai.RowVersionColumn.ColumnName) = value
            End Set
        End Property

        ''[çsêîíl]å^ÉvÉçÉpÉeÉB
        Public Property RowVersion() As Byte()
            Get
                Try
                    ' A direct cast, with no NullReplace call: a DBNull value cannot become
                    ' Byte(), so the InvalidCastException it raises is rethrown as
                    ' StrongTypingException. Check IsRowVersionNull first.
                    Return CType(Me.Item(Me.tableM_HtsB02Meisai.RowVersionColumn.ColumnName), Byte())
                Catch ex As System.InvalidCastException
                    Throw New StrongTypingException("?l?? DBNull ???????A?擾????????B", ex)
                End Try
            End Get
            Set(ByVal value As Byte())
                ' Subject to the same read-only rule as NRowVersion once the row is in the table.
                Me.Item(Me.tableM_HtsB02Meisai.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        '
        ''DB[çXêVé“ÉRÅ[ÉhWK]Ç÷ÇÃÉQÉbÉgÉ^óp
        Public Property NLastUpdateUserID() As Object
            Get
                Return Me.Item(Me.tableM_HtsB02Meisai.LastUpdateUserIDColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me.Item(Me.tableM_HtsB02Meisai.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property

        ''[çXêVé“ÉRÅ[ÉhWK]å^ÉvÉçÉpÉeÉB
        Public Property LastUpdateUserID() As String
            Get
                Try
                    Return Framework.Library.NullReplace.NStr(Me.Item(Me.tableM_HtsB02Meisai.LastUpdateUserIDColumn.ColumnName))
                Catch ex As System.InvalidCastException
                    Throw New StrongTypingException("?l?? DBNull ???????A?擾????????B", ex)
                End Try
            End Get
            Set(ByVal value As String)
                Me.Item(Me.tableM_HtsB02Meisai.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        '
        ''DB[çXêVì˙éûWK]Ç÷ÇÃÉQÉbÉgÉ^óp
        Public Property NLastUpdateTime() As Object
            Get
                Return Me.Item(Me.tableM_HtsB02Meisai.LastUpdateTimeColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me.Item(Me.tableM_HtsB02Meisai.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property

        ''[çXêVì˙éûWK]å^ÉvÉçÉpÉeÉB
        Public Property LastUpdateTime() As Date
            Get
                Try
                    ' CDate cannot convert DBNull, so a null LastUpdateTime reaches the catch
                    ' below and is rethrown as StrongTypingException. Check IsLastUpdateTimeNull
                    ' first.
                    Return CDate(Me.Item(Me.tableM_HtsB02Meisai.LastUpdateTimeColumn.ColumnName))
                Catch ex As System.InvalidCastException
                    Throw New StrongTypingException("?l?? DBNull ???????A?擾????????B", ex)
                End Try
            End Get
            Set(ByVal value As Date)
                Me.Item(Me.tableM_HtsB02Meisai.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property

        '
        '==============================================================
        '== DBNullÉvÉçÉpÉeÉB
        '==============================================================
        '
        ''[äuéÂÉR[Éh]ÇÕ DBNullÇíÔóqÇµÇƒÇ¢ÇÈÇ©ÇÃîªíË
        Public Function IsKabunushiCodeNull() As Boolean
            ' Null checks and null setters exist only for non-key columns. The three key columns
            ' refuse nulls once the row is in the table.
            Return Me.IsNull(Me.tableM_HtsB02Meisai.KabunushiCodeColumn.ColumnName)
        End Function

        ''[äuéÂÉR[Éh]Ç… DBNull ÇÉZÉbÉg
        Public Sub SetKabunushiCodeNull()
            ' Stores DBNull directly, which the N-prefixed getter then returns as is.
            Me.Item(Me.tableM_HtsB02Meisai.KabunushiCodeColumn.ColumnName) = System.Convert.DBNull
        End Sub
        '
        ''[èáà ïîêî]ÇÕ DBNullÇíÔóqÇµÇƒÇ¢ÇÈÇ©ÇÃîªíË
        Public Function IsJuniKabushikiSuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB02Meisai.JuniKabushikiSuColumn.ColumnName)
        End Function

        ''[èáà ïîêî]Ç… DBNull ÇÉZÉbÉg
        Public Sub SetJuniKabushikiSuNull()
            Me.Item(Me.tableM_HtsB02Meisai.JuniKabushikiSuColumn.ColumnName) = System.Convert.DBNull
        End Sub
        '
        ''[èáà ä¥åÝêî]ÇÕ DBNullÇíÔóqÇµÇƒÇ¢ÇÈÇ©ÇÃîªíË
        Public Function IsJuniGiketsukenSuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB02Meisai.JuniGiketsukenSuColumn.ColumnName)
        End Function

        ''[èáà ä¥åÝêî]Ç… DBNull ÇÉZÉbÉg
        Public Sub SetJuniGiketsukenSuNull()
            Me.Item(Me.tableM_HtsB02Meisai.JuniGiketsukenSuColumn.ColumnName) = System.Convert.DBNull
        End Sub
        '
        ''[äuéÂèZèä]ÇÕ DBNullÇíÔóqÇµÇƒÇ¢ÇÈÇ©ÇÃîªíË
        Public Function IsKabunushiAddressNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB02Meisai.KabunushiAddressColumn.ColumnName)
        End Function

        ''[äuéÂèZèä]Ç… DBNull ÇÉZÉbÉg
        Public Sub SetKabunushiAddressNull()
            Me.Item(Me.tableM_HtsB02Meisai.KabunushiAddressColumn.ColumnName) = System.Convert.DBNull
        End Sub
        '
        ''[äuéÂñº]ÇÕ DBNullÇíÔóqÇµÇƒÇ¢ÇÈÇ©ÇÃîªíË
        Public Function IsKabunushiNameNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB02Meisai.KabunushiNameColumn.ColumnName)
        End Function

        ''[äuéÂñº]Ç… DBNull ÇÉZÉbÉg
        Public Sub SetKabunushiNameNull()
            Me.Item(Me.tableM_HtsB02Meisai.KabunushiNameColumn.ColumnName) = System.Convert.DBNull
        End Sub
        '
        ''[äuéÂë±ï«]ÇÕ DBNullÇíÔóqÇµÇƒÇ¢ÇÈÇ©ÇÃîªíË
        Public Function IsKabunushiZokugaraNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB02Meisai.KabunushiZokugaraColumn.ColumnName)
        End Function

        ''[äuéÂë±ï«]Ç… DBNull ÇÉZÉbÉg
        Public Sub SetKabunushiZokugaraNull()
            Me.Item(Me.tableM_HtsB02Meisai.KabunushiZokugaraColumn.ColumnName) = System.Convert.DBNull
        End Sub
        '
        ''[îÒéxîzñ@êlèoéÁã‡äz]ÇÕ DBNullÇíÔóqÇµÇƒÇ¢ÇÈÇ©ÇÃîªíË
        Public Function IsHiShihaiHojinShusshiKingakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB02Meisai.HiShihaiHojinShusshiKingakuColumn.ColumnName)
        End Function

        ''[îÒéxîzñ@êlèoéÁã‡äz]Ç… DBNull ÇÉZÉbÉg
        Public Sub SetHiShihaiHojinShusshiKingakuNull()
            Me.Item(Me.tableM_HtsB02Meisai.HiShihaiHojinShusshiKingakuColumn.ColumnName) = System.Convert.DBNull
        End Sub
        '
        ''[îÒéxîzñ@êl ä¥åÝêî]ÇÕ DBNullÇíÔóqÇµÇƒÇ¢ÇÈÇ©ÇÃîªíË
        Public Function IsHiShihaiHojinGiketsukenSuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB02Meisai.HiShihaiHojinGiketsukenSuColumn.ColumnName)
        End Function

        ''[îÒéxîzñ@êl ä¥åÝêî]Ç… DBNull ÇÉZÉbÉg
        Public Sub SetHiShihaiHojinGiketsukenSuNull()
            Me.Item(Me.tableM_HtsB02Meisai.HiShihaiHojinGiketsukenSuColumn.ColumnName) = System.Convert.DBNull
        End Sub
        '
        ''[ÇªÇÃëºäuéÂèoéÁã‡äz]ÇÕ DBNullÇíÔóqÇµÇƒÇ¢ÇÈÇ©ÇÃîªíË
        Public Function IsSonotaKabunushiShusshiKingakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB02Meisai.SonotaKabunushiShusshiKingakuColumn.ColumnName)
        End Function

        ''[ÇªÇÃëºäuéÂèoéÁã‡äz]Ç… DBNull ÇÉZÉbÉg
        Public Sub SetSonotaKabunushiShusshiKingakuNull()
            Me.Item(Me.tableM_HtsB02Meisai.SonotaKabunushiShusshiKingakuColumn.ColumnName) = System.Convert.DBNull
        End Sub
        '
        ''[ÇªÇÃëºäuéÂ ä¥åÝêî]ÇÕ DBNullÇíÔóqÇµÇƒÇ¢ÇÈÇ©ÇÃîªíË
        Public Function IsSonotaKabunushiGiketsukenSuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB02Meisai.SonotaKabunushiGiketsukenSuColumn.ColumnName)
        End Function

        ''[ÇªÇÃëºäuéÂ ä¥åÝêî]Ç… DBNull ÇÉZÉbÉg
        Public Sub SetSonotaKabunushiGiketsukenSuNull()
            Me.Item(Me.tableM_HtsB02Meisai.SonotaKabunushiGiketsukenSuColumn.ColumnName) = System.Convert.DBNull
        End Sub
        '
        ''[ÇªÇÃëºäuéÂ ä¥åÝêî(äOêî)]ÇÕ DBNullÇíÔóqÇµÇƒÇ¢ÇÈÇ©ÇÃîªíË
        Public Function IsSonotaKabunushiGiketsukenSuSotoNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB02Meisai.SonotaKabunushiGiketsukenSuSotoColumn.ColumnName)
        End Function

        ''[ÇªÇÃëºäuéÂ ä¥åÝêî(äOêî)]Ç… DBNull ÇÉZÉbÉg
        Public Sub SetSonotaKabunushiGiketsukenSuSotoNull()
            Me.Item(Me.tableM_HtsB02Meisai.SonotaKabunushiGiketsukenSuSotoColumn.ColumnName) = System.Convert.DBNull
        End Sub
        '
        ''[çsêîíl]ÇÕ DBNullÇíÔóqÇµÇƒÇ¢ÇÈÇ©ÇÃîªíË
        Public Function IsRowVersionNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB02Meisai.RowVersionColumn.ColumnName)
        End Function

        ''[çsêîíl]Ç… DBNull ÇÉZÉbÉg
        Public Sub SetRowVersionNull()
            ' RowVersion is read-only, so this succeeds only on a row that is not yet in the table
            ' and raises ReadOnlyException otherwise.
            Me.Item(Me.tableM_HtsB02Meisai.RowVersionColumn.ColumnName) = System.Convert.DBNull
        End Sub
        '
        ''[çXêVé“ÉRÅ[ÉhWK]ÇÕ DBNullÇíÔóqÇµÇƒÇ¢ÇÈÇ©ÇÃîªíË
        Public Function IsLastUpdateUserIDNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB02Meisai.LastUpdateUserIDColumn.ColumnName)
        End Function

        ''[çXêVé“ÉRÅ[ÉhWK]Ç… DBNull ÇÉZÉbÉg
        Public Sub SetLastUpdateUserIDNull()
            Me.Item(Me.tableM_HtsB02Meisai.LastUpdateUserIDColumn.ColumnName) = System.Convert.DBNull
        End Sub
        '
        ''[çXêVì˙éûWK]ÇÕ DBNullÇíÔóqÇµÇƒÇ¢ÇÈÇ©ÇÃîªíË
        Public Function IsLastUpdateTimeNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB02Meisai.LastUpdateTimeColumn.ColumnName)
        End Function

        ''[çXêVì˙éûWK]Ç… DBNull ÇÉZÉbÉg
        Public Sub SetLastUpdateTimeNull()
            ' After this, the typed LastUpdateTime getter throws StrongTypingException until a
            ' date is stored again.
            Me.Item(Me.tableM_HtsB02Meisai.LastUpdateTimeColumn.ColumnName) = System.Convert.DBNull
        End Sub

    End Class

    '
    '==============================================================
    '== ÉçÉEÉNÉâÉX
    '==============================================================
    '''<summary>
    ''' ã}î‘ÉfÅ[É^çsÅ@ÉCÉxÉìÉgÉNÉâÉXÅB
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class M_HtsB02MeisaiRowChangeEvent
        Inherits EventArgs

        ''' <summary>
        ''' The row and action are fixed at construction. The table's OnRow overrides fill them from
        ''' the base event arguments.
        ''' </summary>
        Private eventRow As M_HtsB02MeisaiRow
        Private eventAction As DataRowAction

        ''' <summary>
        ''' The action is passed straight from the base event, for example Add, Change or Delete.
        ''' </summary>
        Public Sub New(ByVal row As M_HtsB02MeisaiRow, ByVal action As DataRowAction)
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        '
        Public ReadOnly Property Row() As M_HtsB02MeisaiRow
            Get
                ' The row as passed at construction; for deletion events it may already be marked
                ' Deleted.
                Return Me.eventRow
            End Get
        End Property
        '
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    '
    '==============================================================
    '== ÉfÉäÉQÅ[ÉgÉ^
    '==============================================================
    Public Delegate Sub M_HtsB02MeisaiRowChangeEventHandler(ByVal sender As Object, ByVal e As M_HtsB02MeisaiRowChangeEvent)

End Class
End Namespace

' Holds one table, M_HtsB02, with 31 typed columns inside a strongly typed ADO.NET DataSet, and
' adds a typed row class and typed change events on top of the standard DataSet, DataTable and
' DataRow behaviour. A new set builds its schema in code. The serialization constructor and
' ReadXmlSerializable instead rebuild it from XML: they read into a plain DataSet, wrap its
' M_HtsB02 table in the typed class and merge the content in. After every such build InitVars must
' run, so that the set's table field and the table's cached column fields point at the live
' objects; every row accessor reaches its column name through those fields. The table keys rows on
' the pair JimushoID and NaibuID and re-raises the base row-change hooks as four typed events.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml
Imports System.Xml.Schema
Imports Jalnorex.Pap05.Framework.Library

Namespace Pap05.Hts.Data2025

	''' <summary>
	''' Typed set whose single table field follows the Tables collection through InitVars. Clone,
	''' the serialization constructor and ReadXmlSerializable each end with that call, and
	''' SchemaChanged repeats it after a removal, so the exposed table always comes from what Tables
	''' currently holds.
	''' </summary>
	<Serializable(), _
	 System.Diagnostics.DebuggerStepThrough(), _
	 System.ComponentModel.ToolboxItem(True), _
	 System.ComponentModel.DesignerCategoryAttribute("code")> _
	 Public Class HtsB02Data
		Inherits DataSet

		''' <summary>
		''' Read by the M_HtsB02 property and refreshed by InitVars. It becomes Nothing after the
		''' table is removed, or when a deserialized schema or XML carries no table of that name.
		''' </summary>
		Private tableM_HtsB02 As M_HtsB02DataTable
		''' <summary>
		''' Only a set built by InitClass takes this as its DataSetName; a set rebuilt from a schema
		''' or from XML copies the name found in that source.
		''' </summary>
		Public Const TypeDataSetId As String = "HtsB02Data"

		''' <summary>
		''' Builds the code-defined schema first and only then subscribes to collection changes, so
		''' adding the built-in table never reaches SchemaChanged.
		''' </summary>
		Public Sub New()
			MyBase.New()
			InitClass()
			Dim s1 As New System.ComponentModel.CollectionChangeEventHandler(AddressOf Me.SchemaChanged)
			AddHandler Me.Tables.CollectionChanged, s1
			AddHandler Me.Relations.CollectionChanged, s1
		End Sub

		''' <summary>
		''' Deserialization constructor. When the serialized data carries an XmlSchema entry, the
		''' table layout comes from that schema; otherwise the code-built layout is used. Either
		''' way, GetSerializationData then loads the serialized content into the tables prepared
		''' here.
		''' </summary>
		Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
			Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
			If (Not (strSchema) Is Nothing) Then
				Dim ds As DataSet = New DataSet()
				' Parsing into a throwaway DataSet yields a plain DataTable named M_HtsB02 whose
				' table-level settings the typed constructor copies; the typed table itself starts
				' with no columns.
				ds.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(strSchema)))
				' If the schema has no table of this name, no typed table is added and InitVars
				' later leaves the table field as Nothing.
				If (Not (ds.Tables("M_HtsB02")) Is Nothing) Then
					Me.Tables.Add(New M_HtsB02DataTable(ds.Tables("M_HtsB02")))
				End If
				' Set-level settings come from the parsed schema, because InitClass, which would
				' otherwise supply them, does not run on this branch.
				Me.DataSetName = ds.DataSetName
				Me.Prefix = ds.Prefix
				Me.Namespace = ds.Namespace
				Me.Locale = ds.Locale
				Me.CaseSensitive = ds.CaseSensitive
				Me.EnforceConstraints = ds.EnforceConstraints
				' MissingSchemaAction.Add lets Merge copy the parsed columns into the empty typed
				' table of the same name. With preserveChanges False, incoming values take
				' precedence.
				Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
				' Must follow Merge: before it the typed table has no columns, so every cached
				' column field would resolve to Nothing and any row accessor would fail on a null
				' reference.
				Me.InitVars()
			Else
				' No schema entry, so this falls back to the same code-built layout a new set
				' gets.
				Me.InitClass()
			End If
			' Runs after either branch has put the tables in place, so the serialized content has
			' a schema to load into.
			Me.GetSerializationData(info, context)
			' Subscribed last, as in the parameterless constructor, so the table additions made
			' above do not reach SchemaChanged.
			Dim s1 As New System.ComponentModel.CollectionChangeEventHandler(AddressOf Me.SchemaChanged)
			AddHandler Me.Tables.CollectionChanged, s1
			AddHandler Me.Relations.CollectionChanged, s1
		End Sub

		<System.ComponentModel.Browsable(False), _
		 System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
		 Public ReadOnly Property M_HtsB02() As M_HtsB02DataTable
			Get
				' Returns the cached field rather than looking in Tables, so the result is only as
				' current as the last InitVars call.
				Return Me.tableM_HtsB02
			End Get
		End Property

		''' <summary>
		''' The base Clone returns another HtsB02Data with the structure copied and no rows.
		''' InitVars then ties the clone's table field to the table actually held in the clone's own
		''' Tables collection.
		''' </summary>
		Public Overrides Function Clone() As DataSet
			Dim cln As HtsB02Data = CType(MyBase.Clone(), HtsB02Data)
			cln.InitVars()
			Return cln
		End Function

		''' <summary>
		''' Returning False here and in ShouldSerializeRelations keeps the typed table and relations
		''' out of designer serialization, since InitClass recreates them in code.
		''' </summary>
		Protected Overrides Function ShouldSerializeTables() As Boolean
			Return False
		End Function

		Protected Overrides Function ShouldSerializeRelations() As Boolean
			Return False
		End Function

		''' <summary>
		''' Reset first empties this set's tables and relations, so nothing from the old layout
		''' survives. The XML, with any inline schema, is then read into a plain DataSet and rebuilt
		''' the same way the deserialization constructor rebuilds a schema.
		''' </summary>
		Protected Overrides Sub ReadXmlSerializable(ByVal reader As XmlReader)
			Me.Reset()
			Dim ds As DataSet = New DataSet()
			' ReadXml reads or infers the schema and loads the rows in one pass, so this merge
			' carries data as well as columns.
			ds.ReadXml(reader)
			' When the XML has no M_HtsB02 table, only the tables Merge adds remain, and the table
			' field ends up Nothing.
			If (Not (ds.Tables("M_HtsB02")) Is Nothing) Then
				Me.Tables.Add(New M_HtsB02DataTable(ds.Tables("M_HtsB02")))
			End If
			Me.DataSetName = ds.DataSetName
			Me.Prefix = ds.Prefix
			Me.Namespace = ds.Namespace
			Me.Locale = ds.Locale
			Me.CaseSensitive = ds.CaseSensitive
			Me.EnforceConstraints = ds.EnforceConstraints
			' Rows read by ReadXml land in the typed table here because it has the same table name
			' as the parsed one.
			Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
			' Needed because Reset dropped the table the field pointed to, and the merged table
			' has no cached column fields yet.
			Me.InitVars()
		End Sub

		''' <summary>
		''' Writes this set's current schema into a memory stream and parses it back, giving XML
		''' serialization an XmlSchema object that matches the live layout, including a layout
		''' rebuilt from XML.
		''' </summary>
		Protected Overrides Function GetSchemaSerializable() As XmlSchema
			Dim stream As System.IO.MemoryStream = New System.IO.MemoryStream()
			Me.WriteXmlSchema(New XmlTextWriter(stream, Nothing))
			' The writer leaves the stream at its end; without rewinding to 0, XmlSchema.Read
			' would find no content.
			stream.Position = 0
			Return XmlSchema.Read(New XmlTextReader(stream), Nothing)
		End Function

		''' <summary>
		''' Re-resolves the table by name and, if it exists, has the table re-resolve its own column
		''' fields. A missing table yields Nothing rather than an error, so callers of M_HtsB02 must
		''' allow for Nothing.
		''' </summary>
		Friend Sub InitVars()
			Me.tableM_HtsB02 = CType(Me.Tables("M_HtsB02"), M_HtsB02DataTable)
			If (Not (Me.tableM_HtsB02) Is Nothing) Then
				Me.tableM_HtsB02.InitVars()
			End If
		End Sub

		''' <summary>
		''' Code-built default schema, used by new sets and by deserialization without a schema. The
		''' table inherits CaseSensitive False, so the key compares JimushoID without case: "ab" and
		''' "AB" with the same NaibuID count as the same key. With EnforceConstraints True, key and
		''' not-null rules are checked as rows are added or changed.
		''' </summary>
		Private Sub InitClass()
			Me.DataSetName = TypeDataSetId
			Me.Prefix = ""
			' A fixed culture, rather than the machine's current one, keeps string comparison and
			' formatting inside the set the same on every machine.
			Me.Locale = New System.Globalization.CultureInfo("en-US")
			Me.CaseSensitive = False
			Me.EnforceConstraints = True
			Me.tableM_HtsB02 = New M_HtsB02DataTable()
			Me.Tables.Add(Me.tableM_HtsB02)
		End Sub

		''' <summary>
		''' False keeps the designer from serializing the table property on its own.
		''' </summary>
		Private Function ShouldSerializeM_HtsB02() As Boolean
			Return False
		End Function

		''' <summary>
		''' Reacts only to removals. After a table or relation is removed, InitVars re-reads the
		''' table field, so it becomes Nothing instead of pointing at a table no longer in this set.
		''' Additions are ignored, so a table named M_HtsB02 added later is not picked up until
		''' InitVars runs by another path.
		''' </summary>
		Private Sub SchemaChanged(ByVal sender As Object, ByVal e As System.ComponentModel.CollectionChangeEventArgs)
			If (e.Action = System.ComponentModel.CollectionChangeAction.Remove) Then
				Me.InitVars()
			End If
		End Sub

		''' <summary>
		''' Typed table keyed on JimushoID plus NaibuID. It makes every row it creates an
		''' M_HtsB02Row and can be enumerated directly in For Each.
		''' </summary>
		<System.Diagnostics.DebuggerStepThrough()> _
		Public Class M_HtsB02DataTable
			Inherits DataTable
			Implements System.Collections.IEnumerable

			''' <summary>
			''' Cached column references, one per column. InitClass fills them while building the
			''' columns; InitVars refills them by name when the columns arrive another way, such as
			''' Merge. Row accessors read ColumnName through these fields, so a field left Nothing
			''' breaks the accessors for that column.
			''' </summary>
			Private columnJimushoID As DataColumn
			Private columnNaibuID As DataColumn
			Private columnKimatsuKabushikiSu As DataColumn
			Private columnKimatsuKabushikiSuUchi As DataColumn
			Private columnKimatsuKabushikiTani As DataColumn
			Private columnKabunushiShusshikin As DataColumn
			Private columnKabunushiShusshikinTani As DataColumn
			Private columnDozokuHanteiRateKabushikiSu As DataColumn
			Private columnKimatsuGiketukenSu As DataColumn
			Private columnKimatsuGiketsukenSuUchi As DataColumn
			Private columnKimatsuGiketukenSuSoto As DataColumn
			Private columnKabunushiGiketsukenSu As DataColumn
			Private columnKabunushiGiketsukenSuKbn As DataColumn
			Private columnDozokuHanteiRateGiketsukenSu As DataColumn
			Private columnKimatsuShainSuTotal As DataColumn
			Private columnShainDozokuTotalMax As DataColumn
			Private columnDozokuHanteiRateShainSu As DataColumn
			Private columnDozokuHanteiRate As DataColumn
			Private columnSonotaKabunushiKabusikiSu As DataColumn
			Private columnSonotaKabunushiKabusikiSuTani As DataColumn
			Private columnTokuteiHanteiRateKabushikiSu As DataColumn
			Private columnSonotaKabunushiGiketsukenSu As DataColumn
			Private columnSonotaKabunushiGiketsukenSuKbn As DataColumn
			Private columnTokuteiHanteiRateGiketsukenSu As DataColumn
			Private columnSonotaKabunushiDozokuTotalMax As DataColumn
			Private columnTokuteiHanteiRateShainSu As DataColumn
			Private columnTokuteiHanteiRate As DataColumn
			Private columnHanteiResult As DataColumn
			Private columnRowVersion As DataColumn
			Private columnLastUpdateUserID As DataColumn
			Private columnLastUpdateTime As DataColumn

			''' <summary>
			''' Used for sets built in code and by CreateInstance; it creates all columns and the
			''' key at once.
			''' </summary>
			Friend Sub New()
				MyBase.New("M_HtsB02")
				Me.InitClass()
			End Sub

			''' <summary>
			''' Copies table-level settings from a schema-loaded table but no columns; the columns
			''' arrive later through Merge. CaseSensitive, Locale and Namespace are copied only when
			''' they differ from the source set's values, and otherwise follow this set. The source
			''' table must belong to a DataSet, because its DataSet's settings are read for those
			''' comparisons.
			''' </summary>
			Friend Sub New(ByVal table As DataTable)
				MyBase.New(table.TableName)
				If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
					Me.CaseSensitive = table.CaseSensitive
				End If
				' Locales are compared by name: fr-FR against an en-US set differs and is copied,
				' while two separate CultureInfo objects both named en-US count as equal.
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
			''' Same value as Rows.Count, hidden from property browsers.
			''' </summary>
			<System.ComponentModel.Browsable(False)> _
			Public ReadOnly Property Count() As Integer
				Get
					Return Me.Rows.Count
				End Get
			End Property

			''' <summary>
			''' Column accessors are Friend, so code outside this assembly reaches columns only
			''' through Columns by name. Each accessor returns its cached field, which is Nothing
			''' until InitClass or InitVars has filled it.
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

			Friend ReadOnly Property KimatsuKabushikiSuColumn() As DataColumn
				Get
					Return Me.columnKimatsuKabushikiSu
				End Get
			End Property

			Friend ReadOnly Property KimatsuKabushikiSuUchiColumn() As DataColumn
				Get
					Return Me.columnKimatsuKabushikiSuUchi
				End Get
			End Property

			Friend ReadOnly Property KimatsuKabushikiTaniColumn() As DataColumn
				Get
					Return Me.columnKimatsuKabushikiTani
				End Get
			End Property

			Friend ReadOnly Property KabunushiShusshikinColumn() As DataColumn
				Get
					Return Me.columnKabunushiShusshikin
				End Get
			End Property

			Friend ReadOnly Property KabunushiShusshikinTaniColumn() As DataColumn
				Get
					Return Me.columnKabunushiShusshikinTani
				End Get
			End Property

			Friend ReadOnly Property DozokuHanteiRateKabushikiSuColumn() As DataColumn
				Get
					Return Me.columnDozokuHanteiRateKabushikiSu
				End Get
			End Property

			Friend ReadOnly Property KimatsuGiketukenSuColumn() As DataColumn
				Get
					Return Me.columnKimatsuGiketukenSu
				End Get
			End Property

			Friend ReadOnly Property KimatsuGiketsukenSuUchiColumn() As DataColumn
				Get
					Return Me.columnKimatsuGiketsukenSuUchi
				End Get
			End Property

			Friend ReadOnly Property KimatsuGiketukenSuSotoColumn() As DataColumn
				Get
					Return Me.columnKimatsuGiketukenSuSoto
				End Get
			End Property

			Friend ReadOnly Property KabunushiGiketsukenSuColumn() As DataColumn
				Get
					Return Me.columnKabunushiGiketsukenSu
				End Get
			End Property

			Friend ReadOnly Property KabunushiGiketsukenSuKbnColumn() As DataColumn
				Get
					Return Me.columnKabunushiGiketsukenSuKbn
				End Get
			End Property

			Friend ReadOnly Property DozokuHanteiRateGiketsukenSuColumn() As DataColumn
				Get
					Return Me.columnDozokuHanteiRateGiketsukenSu
				End Get
			End Property

			Friend ReadOnly Property KimatsuShainSuTotalColumn() As DataColumn
				Get
					Return Me.columnKimatsuShainSuTotal
				End Get
			End Property

			Friend ReadOnly Property ShainDozokuTotalMaxColumn() As DataColumn
				Get
					Return Me.columnShainDozokuTotalMax
				End Get
			End Property

			Friend ReadOnly Property DozokuHanteiRateShainSuColumn() As DataColumn
				Get
					Return Me.columnDozokuHanteiRateShainSu
				End Get
			End Property

			Friend ReadOnly Property DozokuHanteiRateColumn() As DataColumn
				Get
					Return Me.columnDozokuHanteiRate
				End Get
			End Property

			Friend ReadOnly Property SonotaKabunushiKabusikiSuColumn() As DataColumn
				Get
					Return Me.columnSonotaKabunushiKabusikiSu
				End Get
			End Property

			Friend ReadOnly Property SonotaKabunushiKabusikiSuTaniColumn() As DataColumn
				Get
					Return Me.columnSonotaKabunushiKabusikiSuTani
				End Get
			End Property

			Friend ReadOnly Property TokuteiHanteiRateKabushikiSuColumn() As DataColumn
				Get
					Return Me.columnTokuteiHanteiRateKabushikiSu
				End Get
			End Property

			Friend ReadOnly Property SonotaKabunushiGiketsukenSuColumn() As DataColumn
				Get
					Return Me.columnSonotaKabunushiGiketsukenSu
				End Get
			End Property

			Friend ReadOnly Property SonotaKabunushiGiketsukenSuKbnColumn() As DataColumn
				Get
					Return Me.columnSonotaKabunushiGiketsukenSuKbn
				End Get
			End Property

			Friend ReadOnly Property TokuteiHanteiRateGiketsukenSuColumn() As DataColumn
				Get
					Return Me.columnTokuteiHanteiRateGiketsukenSu
				End Get
			End Property

			Friend ReadOnly Property SonotaKabunushiDozokuTotalMaxColumn() As DataColumn
				Get
					Return Me.columnSonotaKabunushiDozokuTotalMax
				End Get
			End Property

			Friend ReadOnly Property TokuteiHanteiRateShainSuColumn() As DataColumn
				Get
					Return Me.columnTokuteiHanteiRateShainSu
				End Get
			End Property

			Friend ReadOnly Property TokuteiHanteiRateColumn() As DataColumn
				Get
					Return Me.columnTokuteiHanteiRate
				End Get
			End Property

			Friend ReadOnly Property HanteiResultColumn() As DataColumn
				Get
					Return Me.columnHanteiResult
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
			''' Indexes Rows by position and casts the result. The cast holds because
			''' NewRowFromBuilder makes every row an M_HtsB02Row; an index outside 0 to Count - 1
			''' raises from Rows.
			''' </summary>
			Default Public ReadOnly Property Item(ByVal index As Integer) As M_HtsB02Row
				Get
					Return CType(Me.Rows(index), M_HtsB02Row)
				End Get
			End Property

			''' <summary>
			''' These events and the three that follow are typed counterparts of the DataTable row
			''' events. The On… overrides below raise them with the row already cast.
			''' </summary>
			Public Event M_HtsB02RowChanged As M_HtsB02RowChangeEventHandler

			Public Event M_HtsB02RowChanging As M_HtsB02RowChangeEventHandler

			Public Event M_HtsB02RowDeleted As M_HtsB02RowChangeEventHandler

			Public Event M_HtsB02RowDeleting As M_HtsB02RowChangeEventHandler

			''' <summary>
			''' Expects a detached row from NewM_HtsB02Row. Rows.Add rejects a row that already
			''' belongs to a table, and a duplicate JimushoID and NaibuID pair raises
			''' ConstraintException while constraints are enforced.
			''' </summary>
			Public Overloads Sub AddM_HtsB02Row(ByVal row As M_HtsB02Row)
				Me.Rows.Add(row)
			End Sub

			''' <summary>
			''' Builds and adds a row in one call by assigning ItemArray by position. The argument
			''' order must therefore stay identical to the column order in InitClass: adding a
			''' column there without updating this list shifts every later value into the wrong
			''' column or breaks its type conversion.
			''' </summary>
			Public Overloads Function AddM_HtsB02Row(ByVal JimushoID As String, ByVal NaibuID As Integer, _
			 ByVal KimatsuKabushikiSu As Decimal, ByVal KimatsuKabushikiSuUchi As Decimal, ByVal KimatsuKabushikiTani As String, ByVal KabunushiShusshikin As Decimal, _
			 ByVal KabunushiShusshikinTani As String, ByVal DozokuHanteiRateKabushikiSu As Decimal, ByVal KimatsuGiketukenSu As Integer, ByVal KimatsuGiketsukenSuUchi As Integer, ByVal KimatsuGiketukenSuSoto As Integer, ByVal KabunushiGiketsukenSu As Integer, _
			 ByVal KabunushiGiketsukenSuKbn As Boolean, ByVal DozokuHanteiRateGiketsukenSu As Decimal, ByVal KimatsuShainSuTotal As Integer, ByVal ShainDozokuTotalMax As Integer, _
			 ByVal DozokuHanteiRateShainSu As Decimal, ByVal DozokuHanteiRate As Decimal, ByVal SonotaKabunushiKabusikiSu As Decimal, _
			 ByVal SonotaKabunushiKabusikiSuTani As String, ByVal TokuteiHanteiRateKabushikiSu As Decimal, ByVal SonotaKabunushiGiketsukenSu As Integer, ByVal SonotaKabunushiGiketsukenSuKbn As Boolean, ByVal TokuteiHanteiRateGiketsukenSu As Decimal, ByVal SonotaKabunushiDozokuTotalMax As Integer, _
			 ByVal TokuteiHanteiRateShainSu As Decimal, ByVal TokuteiHanteiRate As Decimal, ByVal HanteiResult As String, ByVal RowVersion() As Byte, ByVal LastUpdateUserID As String, _
			 ByVal LastUpdateTime As Date) As M_HtsB02Row
				' Created through NewRow, so the row takes this table's schema and column defaults
				' and is already of the typed class.
				Dim rowM_HtsB02Row As M_HtsB02Row = CType(Me.NewRow(), M_HtsB02Row)
				rowM_HtsB02Row.ItemArray = New Object() {JimushoID, NaibuID, KimatsuKabushikiSu, KimatsuKabushikiSuUchi, KimatsuKabushikiTani, KabunushiShusshikin, _
				 KabunushiShusshikinTani, DozokuHanteiRateKabushikiSu, KimatsuGiketukenSu, KimatsuGiketsukenSuUchi, KimatsuGiketukenSuSoto, KabunushiGiketsukenSu, _
				 KabunushiGiketsukenSuKbn, DozokuHanteiRateGiketsukenSu, KimatsuShainSuTotal, ShainDozokuTotalMax, _
				 DozokuHanteiRateShainSu, DozokuHanteiRate, SonotaKabunushiKabusikiSu, _
				 SonotaKabunushiKabusikiSuTani, TokuteiHanteiRateKabushikiSu, SonotaKabunushiGiketsukenSu, SonotaKabunushiGiketsukenSuKbn, TokuteiHanteiRateGiketsukenSu, SonotaKabunushiDozokuTotalMax, _
				 TokuteiHanteiRateShainSu, TokuteiHanteiRate, HanteiResult, RowVersion, LastUpdateUserID, _
				 LastUpdateTime}
				' Adding the row runs the key check and fires RowChanging and RowChanged with
				' action Add, which surface as the typed events.
				Me.Rows.Add(rowM_HtsB02Row)
				Return rowM_HtsB02Row
			End Function

			''' <summary>
			''' Relies on the primary key. Values go in key column order: ("A1", 3) finds the row
			''' whose JimushoID is "A1" and whose NaibuID is 3, and Nothing comes back when no row
			''' matches. Because CaseSensitive is False, "a1" finds the same row. Rows.Find throws
			''' MissingPrimaryKeyException when the table has no primary key.
			''' </summary>
			Public Function FindByJimushoIDNaibuID(ByVal JimushoID As String, ByVal NaibuID As Integer) As M_HtsB02Row
				Return CType(Me.Rows.Find(New Object() {JimushoID, NaibuID}), M_HtsB02Row)
			End Function

			''' <summary>
			''' Lets For Each run over the table itself; the items come out as Object and can be
			''' cast to M_HtsB02Row.
			''' </summary>
			Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
				Return Me.Rows.GetEnumerator()
			End Function

			''' <summary>
			''' The base Clone makes the new table through CreateInstance and copies the structure
			''' without rows. InitVars then binds the clone's column fields to the clone's own
			''' columns rather than leaving whatever its constructor set.
			''' </summary>
			Public Overrides Function Clone() As DataTable
				Dim cln As M_HtsB02DataTable = CType(MyBase.Clone(), M_HtsB02DataTable)
				cln.InitVars()
				Return cln
			End Function

			''' <summary>
			''' Makes framework copies such as Clone and Copy produce this typed class rather than a
			''' plain DataTable.
			''' </summary>
			Protected Overrides Function CreateInstance() As DataTable
				Return New M_HtsB02DataTable()
			End Function

			''' <summary>
			''' Looks each column up by name. A missing name leaves that field Nothing instead of
			''' raising, and the failure surfaces only when a row accessor for that column is used.
			''' </summary>
			Friend Sub InitVars()
				Me.columnJimushoID = Me.Columns("JimushoID")
				Me.columnNaibuID = Me.Columns("NaibuID")
				Me.columnKimatsuKabushikiSu = Me.Columns("KimatsuKabushikiSu")
				Me.columnKimatsuKabushikiSuUchi = Me.Columns("KimatsuKabushikiSuUchi")
				Me.columnKimatsuKabushikiTani = Me.Columns("KimatsuKabushikiTani")
				Me.columnKabunushiShusshikin = Me.Columns("KabunushiShusshikin")
				Me.columnKabunushiShusshikinTani = Me.Columns("KabunushiShusshikinTani")
				Me.columnDozokuHanteiRateKabushikiSu = Me.Columns("DozokuHanteiRateKabushikiSu")
				Me.columnKimatsuGiketukenSu = Me.Columns("KimatsuGiketukenSu")
				Me.columnKimatsuGiketsukenSuUchi = Me.Columns("KimatsuGiketsukenSuUchi")
				Me.columnKimatsuGiketukenSuSoto = Me.Columns("KimatsuGiketukenSuSoto")
				Me.columnKabunushiGiketsukenSu = Me.Columns("KabunushiGiketsukenSu")
				Me.columnKabunushiGiketsukenSuKbn = Me.Columns("KabunushiGiketsukenSuKbn")
				Me.columnDozokuHanteiRateGiketsukenSu = Me.Columns("DozokuHanteiRateGiketsukenSu")
				Me.columnKimatsuShainSuTotal = Me.Columns("KimatsuShainSuTotal")
				Me.columnShainDozokuTotalMax = Me.Columns("ShainDozokuTotalMax")
				Me.columnDozokuHanteiRateShainSu = Me.Columns("DozokuHanteiRateShainSu")
				Me.columnDozokuHanteiRate = Me.Columns("DozokuHanteiRate")
				Me.columnSonotaKabunushiKabusikiSu = Me.Columns("SonotaKabunushiKabusikiSu")
				Me.columnSonotaKabunushiKabusikiSuTani = Me.Columns("SonotaKabunushiKabusikiSuTani")
				Me.columnTokuteiHanteiRateKabushikiSu = Me.Columns("TokuteiHanteiRateKabushikiSu")
				Me.columnSonotaKabunushiGiketsukenSu = Me.Columns("SonotaKabunushiGiketsukenSu")
				Me.columnSonotaKabunushiGiketsukenSuKbn = Me.Columns("SonotaKabunushiGiketsukenSuKbn")
				Me.columnTokuteiHanteiRateGiketsukenSu = Me.Columns("TokuteiHanteiRateGiketsukenSu")
				Me.columnSonotaKabunushiDozokuTotalMax = Me.Columns("SonotaKabunushiDozokuTotalMax")
				Me.columnTokuteiHanteiRateShainSu = Me.Columns("TokuteiHanteiRateShainSu")
				Me.columnTokuteiHanteiRate = Me.Columns("TokuteiHanteiRate")
				Me.columnHanteiResult = Me.Columns("HanteiResult")
				Me.columnRowVersion = Me.Columns("RowVersion")
				Me.columnLastUpdateUserID = Me.Columns("LastUpdateUserID")
				Me.columnLastUpdateTime = Me.Columns("LastUpdateTime")
			End Sub

			''' <summary>
			''' Defines all 31 columns with Element mapping, so each is written as a child element
			''' in XML. The key constraint is added after the columns it covers exist.
			''' </summary>
			Private Sub InitClass()
				Me.columnJimushoID = New DataColumn("JimushoID", GetType(System.String), Nothing, System.Data.MappingType.Element)
				Me.Columns.Add(Me.columnJimushoID)
				Me.columnNaibuID = New DataColumn("NaibuID", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
				Me.Columns.Add(Me.columnNaibuID)
				Me.columnKimatsuKabushikiSu = New DataColumn("KimatsuKabushikiSu", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
				Me.Columns.Add(Me.columnKimatsuKabushikiSu)
				Me.columnKimatsuKabushikiSuUchi = New DataColumn("KimatsuKabushikiSuUchi", GetType(Decimal), Nothing, System.Data.MappingType.Element)
				Me.Columns.Add(Me.columnKimatsuKabushikiSuUchi)
				Me.columnKimatsuKabushikiTani = New DataColumn("KimatsuKabushikiTani", GetType(System.String), Nothing, System.Data.MappingType.Element)
				Me.Columns.Add(Me.columnKimatsuKabushikiTani)
				Me.columnKabunushiShusshikin = New DataColumn("KabunushiShusshikin", GetType(Decimal), Nothing, System.Data.MappingType.Element)
				Me.Columns.Add(Me.columnKabunushiShusshikin)
				Me.columnKabunushiShusshikinTani = New DataColumn("KabunushiShusshikinTani", GetType(System.String), Nothing, System.Data.MappingType.Element)
				Me.Columns.Add(Me.columnKabunushiShusshikinTani)
				Me.columnDozokuHanteiRateKabushikiSu = New DataColumn("DozokuHanteiRateKabushikiSu", GetType(Decimal), Nothing, System.Data.MappingType.Element)
				Me.Columns.Add(Me.columnDozokuHanteiRateKabushikiSu)
				Me.columnKimatsuGiketukenSu = New DataColumn("KimatsuGiketukenSu", GetType(Integer), Nothing, System.Data.MappingType.Element)
				Me.Columns.Add(Me.columnKimatsuGiketukenSu)
				Me.columnKimatsuGiketsukenSuUchi = New DataColumn("KimatsuGiketsukenSuUchi", GetType(Integer), Nothing, System.Data.MappingType.Element)
				Me.Columns.Add(Me.columnKimatsuGiketsukenSuUchi)
				Me.columnKimatsuGiketukenSuSoto = New DataColumn("KimatsuGiketukenSuSoto", GetType(Integer), Nothing, System.Data.MappingType.Element)
				Me.Columns.Add(Me.columnKimatsuGiketukenSuSoto)
				Me.columnKabunushiGiketsukenSu = New DataColumn("KabunushiGiketsukenSu", GetType(Integer), Nothing, System.Data.MappingType.Element)
				Me.Columns.Add(Me.columnKabunushiGiketsukenSu)
				Me.columnKabunushiGiketsukenSuKbn = New DataColumn("KabunushiGiketsukenSuKbn", GetType(Boolean), Nothing, System.Data.MappingType.Element)
				Me.Columns.Add(Me.columnKabunushiGiketsukenSuKbn)
				Me.columnDozokuHanteiRateGiketsukenSu = New DataColumn("DozokuHanteiRateGiketsukenSu", GetType(Decimal), Nothing, System.Data.MappingType.Element)
				Me.Columns.Add(Me.columnDozokuHanteiRateGiketsukenSu)
				Me.columnKimatsuShainSuTotal = New DataColumn("KimatsuShainSuTotal", GetType(Integer), Nothing, System.Data.MappingType.Element)
				Me.Columns.Add(Me.columnKimatsuShainSuTotal)
				Me.columnShainDozokuTotalMax = New DataColumn("ShainDozokuTotalMax", GetType(Integer), Nothing, System.Data.MappingType.Element)
				Me.Columns.Add(Me.columnShainDozokuTotalMax)
				Me.columnDozokuHanteiRateShainSu = New DataColumn("DozokuHanteiRateShainSu", GetType(Decimal), Nothing, System.Data.MappingType.Element)
				Me.Columns.Add(Me.columnDozokuHanteiRateShainSu)
				Me.columnDozokuHanteiRate = New DataColumn("DozokuHanteiRate", GetType(Decimal), Nothing, System.Data.MappingType.Element)
				Me.Columns.Add(Me.columnDozokuHanteiRate)
				Me.columnSonotaKabunushiKabusikiSu = New DataColumn("SonotaKabunushiKabusikiSu", GetType(Decimal), Nothing, System.Data.MappingType.Element)
				Me.Columns.Add(Me.columnSonotaKabunushiKabusikiSu)
				Me.columnSonotaKabunushiKabusikiSuTani = New DataColumn("SonotaKabunushiKabusikiSuTani", GetType(System.String), Nothing, System.Data.MappingType.Element)
				Me.Columns.Add(Me.columnSonotaKabunushiKabusikiSuTani)
				Me.columnTokuteiHanteiRateKabushikiSu = New DataColumn("TokuteiHanteiRateKabushikiSu", GetType(Decimal), Nothing, System.Data.MappingType.Element)
				Me.Columns.Add(Me.columnTokuteiHanteiRateKabushikiSu)
				Me.columnSonotaKabunushiGiketsukenSu = New DataColumn("SonotaKabunushiGiketsukenSu", GetType(Integer), Nothing, System.Data.MappingType.Element)
				Me.Columns.Add(Me.columnSonotaKabunushiGiketsukenSu)
				Me.columnSonotaKabunushiGiketsukenSuKbn = New DataColumn("SonotaKabunushiGiketsukenSuKbn", GetType(Boolean), Nothing, System.Data.MappingType.Element)
				Me.Columns.Add(Me.columnSonotaKabunushiGiketsukenSuKbn)
				Me.columnTokuteiHanteiRateGiketsukenSu = New DataColumn("TokuteiHanteiRateGiketsukenSu", GetType(Decimal), Nothing, System.Data.MappingType.Element)
				Me.Columns.Add(Me.columnTokuteiHanteiRateGiketsukenSu)
				Me.columnSonotaKabunushiDozokuTotalMax = New DataColumn("SonotaKabunushiDozokuTotalMax", GetType(Integer), Nothing, System.Data.MappingType.Element)
				Me.Columns.Add(Me.columnSonotaKabunushiDozokuTotalMax)
				Me.columnTokuteiHanteiRateShainSu = New DataColumn("TokuteiHanteiRateShainSu", GetType(Decimal), Nothing, System.Data.MappingType.Element)
				Me.Columns.Add(Me.columnTokuteiHanteiRateShainSu)
				Me.columnTokuteiHanteiRate = New DataColumn("TokuteiHanteiRate", GetType(Decimal), Nothing, System.Data.MappingType.Element)
				Me.Columns.Add(Me.columnTokuteiHanteiRate)
				Me.columnHanteiResult = New DataColumn("HanteiResult", GetType(System.String), Nothing, System.Data.MappingType.Element)
				Me.Columns.Add(Me.columnHanteiResult)
				Me.columnRowVersion = New DataColumn("RowVersion", GetType(Byte()), Nothing, System.Data.MappingType.Element)
				Me.Columns.Add(Me.columnRowVersion)
				Me.columnLastUpdateUserID = New DataColumn("LastUpdateUserID", GetType(System.String), Nothing, System.Data.MappingType.Element)
				Me.Columns.Add(Me.columnLastUpdateUserID)
				Me.columnLastUpdateTime = New DataColumn("LastUpdateTime", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
				Me.Columns.Add(Me.columnLastUpdateTime)
				' The final True makes this unique constraint the primary key, which
				' FindByJimushoIDNaibuID needs. It also rejects a second row with the same pair,
				' such as ("A1", 3) twice.
				Me.Constraints.Add(New UniqueConstraint("HtsB02DataKey1", New DataColumn() {Me.columnJimushoID, Me.columnNaibuID}, True))
				' Both key columns refuse DBNull. This matches the row's JimushoID and NaibuID
				' getters, which have no DBNull handling.
				Me.columnJimushoID.AllowDBNull = False
				Me.columnNaibuID.AllowDBNull = False
			End Sub

			''' <summary>
			''' Returns a detached typed row holding the column defaults. It is not in Rows until it
			''' is passed to AddM_HtsB02Row.
			''' </summary>
			Public Function NewM_HtsB02Row() As M_HtsB02Row
				Return CType(Me.NewRow(), M_HtsB02Row)
			End Function

			''' <summary>
			''' The framework calls this for every row the table creates, which is what makes each
			''' cast to M_HtsB02Row in this file hold.
			''' </summary>
			Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
				Return New M_HtsB02Row(builder)
			End Function

			''' <summary>
			''' Tells the framework the typed row class, so row arrays it builds for this table use
			''' M_HtsB02Row.
			''' </summary>
			Protected Overrides Function GetRowType() As System.Type
				Return GetType(M_HtsB02Row)
			End Function

			''' <summary>
			''' The base handler runs first, so the standard RowChanged event fires before the typed
			''' one. The typed event argument is built only when a handler is attached, tested
			''' through the backing field VB creates for each event.
			''' </summary>
			Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
				MyBase.OnRowChanged(e)
				If (Not (Me.M_HtsB02RowChangedEvent) Is Nothing) Then
					RaiseEvent M_HtsB02RowChanged(Me, New M_HtsB02RowChangeEvent(CType(e.Row, M_HtsB02Row), e.Action))
				End If
			End Sub

			''' <summary>
			''' Same pattern for RowChanging, which fires before the change is committed.
			''' </summary>
			Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
				MyBase.OnRowChanging(e)
				If (Not (Me.M_HtsB02RowChangingEvent) Is Nothing) Then
					RaiseEvent M_HtsB02RowChanging(Me, New M_HtsB02RowChangeEvent(CType(e.Row, M_HtsB02Row), e.Action))
				End If
			End Sub

			''' <summary>
			''' Deleted fires once the row is in the Deleted state, so handlers can read only its
			''' Original version; reading current values there throws
			''' DeletedRowInaccessibleException.
			''' </summary>
			Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
				MyBase.OnRowDeleted(e)
				If (Not (Me.M_HtsB02RowDeletedEvent) Is Nothing) Then
					RaiseEvent M_HtsB02RowDeleted(Me, New M_HtsB02RowChangeEvent(CType(e.Row, M_HtsB02Row), e.Action))
				End If
			End Sub

			''' <summary>
			''' Deleting fires while the row still holds current values, the last point at which
			''' handlers can read them normally.
			''' </summary>
			Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
				MyBase.OnRowDeleting(e)
				If (Not (Me.M_HtsB02RowDeletingEvent) Is Nothing) Then
					RaiseEvent M_HtsB02RowDeleting(Me, New M_HtsB02RowChangeEvent(CType(e.Row, M_HtsB02Row), e.Action))
				End If
			End Sub

			''' <summary>
			''' Rows.Remove drops the row outright instead of marking it Deleted, so the removal
			''' does not show up in GetChanges; calling Delete on the row records a deletion
			''' instead.
			''' </summary>
			Public Sub RemoveM_HtsB02Row(ByVal row As M_HtsB02Row)
				Me.Rows.Remove(row)
			End Sub
		End Class

		''' <summary>
		''' Typed row that exposes each column twice: an N-prefixed Object property for the raw
		''' stored value, and a typed property that converts on read. Is…Null and Set…Null pairs
		''' cover the 29 columns other than the key.
		''' </summary>
		<System.Diagnostics.DebuggerStepThrough()> _
		Public Class M_HtsB02Row
			Inherits DataRow

			''' <summary>
			''' The owning typed table, captured once at construction. Every accessor reaches its
			''' column name through this reference, so that table's cached column fields must be
			''' current.
			''' </summary>
			Private tableM_HtsB02 As M_HtsB02DataTable

			''' <summary>
			''' Rows are created only through the framework's row builder, via NewRowFromBuilder, so
			''' Me.Table is already the typed table when the cast runs.
			''' </summary>
			Friend Sub New(ByVal rb As DataRowBuilder)
				MyBase.New(rb)
				Me.tableM_HtsB02 = CType(Me.Table, M_HtsB02DataTable)
			End Sub

			''' <summary>
			''' N-prefixed pairs pass values through with no conversion. Reads hand back
			''' DBNull.Value as it is, so callers test for it themselves, and writes accept any
			''' Object, leaving type conversion to the column.
			''' </summary>
			Public Property NJimushoID() As Object
				Get
					Return Me(Me.tableM_HtsB02.JimushoIDColumn.ColumnName)
				End Get
				Set(ByVal value As Object)
					Me(Me.tableM_HtsB02.JimushoIDColumn.ColumnName) = value
				End Set
			End Property

			''' <summary>
			''' Converts through NullReplace.NStr without the Try used by the non-key getters; what
			''' a stored DBNull would become is decided by that library method.
			''' </summary>
			Public Property JimushoID() As String
				Get
					Return Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsB02.JimushoIDColumn.ColumnName))
				End Get
				Set(ByVal value As String)
					Me(Me.tableM_HtsB02.JimushoIDColumn.ColumnName) = value
				End Set
			End Property

			Public Property NNaibuID() As Object
				Get
					Return Me(Me.tableM_HtsB02.NaibuIDColumn.ColumnName)
				End Get
				Set(ByVal value As Object)
					Me(Me.tableM_HtsB02.NaibuIDColumn.ColumnName) = value
				End Set
			End Property

			''' <summary>
			''' On a row already in the table, changing NaibuID re-checks the key: setting it to 3
			''' when another row has the same JimushoID and NaibuID 3 raises ConstraintException.
			''' </summary>
			Public Property NaibuID() As Integer
				Get
					Return Jalnorex.Pap05.Framework.Library.NullReplace.NInt(Me(Me.tableM_HtsB02.NaibuIDColumn.ColumnName))
				End Get
				Set(ByVal value As Integer)
					Me(Me.tableM_HtsB02.NaibuIDColumn.ColumnName) = value
				End Set
			End Property

			Public Property NKimatsuKabushikiSu() As Object
				Get
					Return Me(Me.tableM_HtsB02.KimatsuKabushikiSuColumn.ColumnName)
				End Get
				Set(ByVal value As Object)
					Me(Me.tableM_HtsB02.KimatsuKabushikiSuColumn.ColumnName) = value
				End Set
			End Property

			''' <summary>
			''' Typed getters for the nullable columns share this shape: the stored value goes
			''' through NullReplace.NDec, and an InvalidCastException from that conversion is
			''' rethrown as StrongTypingException with the original as inner exception. Test
			''' IsKimatsuKabushikiSuNull first when DBNull must be told apart from a value.
			''' </summary>
			Public Property KimatsuKabushikiSu() As Decimal
				Get
					Try
						Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB02.KimatsuKabushikiSuColumn.ColumnName))
					Catch e As InvalidCastException
						Throw New StrongTypingException("列は DBNull に設定されています。", e)
					End Try
				End Get
				Set(ByVal value As Decimal)
					' The setter takes a Decimal, so a typed setter can never store DBNull;
					' SetKimatsuKabushikiSuNull does that.
					Me(Me.tableM_HtsB02.KimatsuKabushikiSuColumn.ColumnName) = value
				End Set
			End Property

			Public Property NKimatsuKabushikiSuUchi() As Object
				Get
					Return Me(Me.tableM_HtsB02.KimatsuKabushikiSuUchiColumn.ColumnName)
				End Get
				Set(ByVal value As Object)
					Me(Me.tableM_HtsB02.KimatsuKabushikiSuUchiColumn.ColumnName) = value
				End Set
			End Property

			Public Property KimatsuKabushikiSuUchi() As Decimal
				Get
					Try
						Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB02.KimatsuKabushikiSuUchiColumn.ColumnName))
					Catch e As InvalidCastException
						Throw New StrongTypingException("列は DBNull に設定されています。", e)
					End Try
				End Get
				Set(ByVal value As Decimal)
					Me(Me.tableM_HtsB02.KimatsuKabushikiSuUchiColumn.ColumnName) = value
				End Set
			End Property

			Public Property NKimatsuKabushikiTani() As Object
				Get
					Return Me(Me.tableM_HtsB02.KimatsuKabushikiTaniColumn.ColumnName)
				End Get
				Set(ByVal value As Object)
					Me(Me.tableM_HtsB02.KimatsuKabushikiTaniColumn.ColumnName) = value
				End Set
			End Property

			Public Property KimatsuKabushikiTani() As String
				Get
					Try
						Return Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsB02.KimatsuKabushikiTaniColumn.ColumnName))
					Catch e As InvalidCastException
						Throw New StrongTypingException("列は DBNull に設定されています。", e)
					End Try
				End Get
				Set(ByVal value As String)
					Me(Me.tableM_HtsB02.KimatsuKabushikiTaniColumn.ColumnName) = value
				End Set
			End Property

			Public Property NKabunushiShusshikin() As Object
				Get
					Return Me(Me.tableM_HtsB02.KabunushiShusshikinColumn.ColumnName)
				End Get
				Set(ByVal value As Object)
					Me(Me.tableM_HtsB02.KabunushiShusshikinColumn.ColumnName) = value
				End Set
			End Property

			Public Property KabunushiShusshikin() As Decimal
				Get
					Try
						Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB02.KabunushiShusshikinColumn.ColumnName))
					Catch e As InvalidCastException
						Throw New StrongTypingException("列は DBNull に設定されています。", e)
					End Try
				End Get
				Set(ByVal value As Decimal)
					Me(Me.tableM_HtsB02.KabunushiShusshikinColumn.ColumnName) = value
				End Set
			End Property

			Public Property NKabunushiShusshikinTani() As Object
				Get
					Return Me(Me.tableM_HtsB02.KabunushiShusshikinTaniColumn.ColumnName)
				End Get
				Set(ByVal value As Object)
					Me(Me.tableM_HtsB02.KabunushiShusshikinTaniColumn.ColumnName) = value
				End Set
			End Property

			Public Property KabunushiShusshikinTani() As String
				Get
					Try
						Return Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsB02.KabunushiShusshikinTaniColumn.ColumnName))
					Catch e As InvalidCastException
						Throw New StrongTypingException("列は DBNull に設定されています。", e)
					End Try
				End Get
				Set(ByVal value As String)
					Me(Me.tableM_HtsB02.KabunushiShusshikinTaniColumn.ColumnName) = value
				End Set
			End Property

			Public Property NDozokuHanteiRateKabushikiSu() As Object
				Get
					Return Me(Me.tableM_HtsB02.DozokuHanteiRateKabushikiSuColumn.ColumnName)
				End Get
				Set(ByVal value As Object)
					Me(Me.tableM_HtsB02.DozokuHanteiRateKabushikiSuColumn.ColumnName) = value
				End Set
			End Property

			Public Property DozokuHanteiRateKabushikiSu() As Decimal
				Get
					Try
						Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB02.DozokuHanteiRateKabushikiSuColumn.ColumnName))
					Catch e As InvalidCastException
						Throw New StrongTypingException("列は DBNull に設定されています。", e)
					End Try
				End Get
				Set(ByVal value As Decimal)
					Me(Me.tableM_HtsB02.DozokuHanteiRateKabushikiSuColumn.ColumnName) = value
				End Set
			End Property

			Public Property NKimatsuGiketukenSu() As Object
				Get
					Return Me(Me.tableM_HtsB02.KimatsuGiketukenSuColumn.ColumnName)
				End Get
				Set(ByVal value As Object)
					Me(Me.tableM_HtsB02.KimatsuGiketukenSuColumn.ColumnName) = value
				End Set
			End Property

			''' <summary>
			''' Integer columns convert through NullReplace.NInt. The setter takes Integer, matching
			''' the Int32 column, so writes need no narrowing.
			''' </summary>
			Public Property KimatsuGiketukenSu() As Integer
				Get
					Try
						Return Jalnorex.Pap05.Framework.Library.NullReplace.NInt(Me(Me.tableM_HtsB02.KimatsuGiketukenSuColumn.ColumnName))
					Catch e As InvalidCastException
						Throw New StrongTypingException("列は DBNull に設定されています。", e)
					End Try
				End Get
				Set(ByVal value As Integer)
					Me(Me.tableM_HtsB02.KimatsuGiketukenSuColumn.ColumnName) = value
				End Set
			End Property

			Public Property NKimatsuGiketsukenSuUchi() As Object
				Get
					Return Me(Me.tableM_HtsB02.KimatsuGiketsukenSuUchiColumn.ColumnName)
				End Get
				Set(ByVal value As Object)
					Me(Me.tableM_HtsB02.KimatsuGiketsukenSuUchiColumn.ColumnName) = value
				End Set
			End Property

			Public Property KimatsuGiketsukenSuUchi() As Integer
				Get
					Try
						Return Jalnorex.Pap05.Framework.Library.NullReplace.NInt(Me(Me.tableM_HtsB02.KimatsuGiketsukenSuUchiColumn.ColumnName))
					Catch e As InvalidCastException
						Throw New StrongTypingException("列は DBNull に設定されています。", e)
					End Try
				End Get
				Set(ByVal value As Integer)
					Me(Me.tableM_HtsB02.KimatsuGiketsukenSuUchiColumn.ColumnName) = value
				End Set
			End Property

			Public Property NKimatsuGiketukenSuSoto() As Object
				Get
					Return Me(Me.tableM_HtsB02.KimatsuGiketukenSuSotoColumn.ColumnName)
				End Get
				Set(ByVal value As Object)
					Me(Me.tableM_HtsB02.KimatsuGiketukenSuSotoColumn.ColumnName) = value
				End Set
			End Property

			Public Property KimatsuGiketukenSuSoto() As Integer
				Get
					Try
						Return Jalnorex.Pap05.Framework.Library.NullReplace.NInt(Me(Me.tableM_HtsB02.KimatsuGiketukenSuSotoColumn.ColumnName))
					Catch e As InvalidCastException
						Throw New StrongTypingException("列は DBNull に設定されています。", e)
					End Try
				End Get
				Set(ByVal value As Integer)
					Me(Me.tableM_HtsB02.KimatsuGiketukenSuSotoColumn.ColumnName) = value
				End Set
			End Property

			Public Property NKabunushiGiketsukenSu() As Object
				Get
					Return Me(Me.tableM_HtsB02.KabunushiGiketsukenSuColumn.ColumnName)
				End Get
				Set(ByVal value As Object)
					Me(Me.tableM_HtsB02.KabunushiGiketsukenSuColumn.ColumnName) = value
				End Set
			End Property

			Public Property KabunushiGiketsukenSu() As Integer
				Get
					Try
						Return Jalnorex.Pap05.Framework.Library.NullReplace.NInt(Me(Me.tableM_HtsB02.KabunushiGiketsukenSuColumn.ColumnName))
					Catch e As InvalidCastException
						Throw New StrongTypingException("列は DBNull に設定されています。", e)
					End Try
				End Get
				Set(ByVal value As Integer)
					Me(Me.tableM_HtsB02.KabunushiGiketsukenSuColumn.ColumnName) = value
				End Set
			End Property

			Public Property NKabunushiGiketsukenSuKbn() As Object
				Get
					Return Me(Me.tableM_HtsB02.KabunushiGiketsukenSuKbnColumn.ColumnName)
				End Get
				Set(ByVal value As Object)
					Me(Me.tableM_HtsB02.KabunushiGiketsukenSuKbnColumn.ColumnName) = value
				End Set
			End Property

			''' <summary>
			''' Boolean columns convert through NullReplace.NBool. The raw value, DBNull included,
			''' is visible only through NKabunushiGiketsukenSuKbn or IsKabunushiGiketsukenSuKbnNull.
			''' </summary>
			Public Property KabunushiGiketsukenSuKbn() As Boolean
				Get
					Try
						Return Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsB02.KabunushiGiketsukenSuKbnColumn.ColumnName))
					Catch e As InvalidCastException
						Throw New StrongTypingException("列は DBNull に設定されています。", e)
					End Try
				End Get
				Set(ByVal value As Boolean)
					Me(Me.tableM_HtsB02.KabunushiGiketsukenSuKbnColumn.ColumnName) = value
				End Set
			End Property

			Public Property NDozokuHanteiRateGiketsukenSu() As Object
				Get
					Return Me(Me.tableM_HtsB02.DozokuHanteiRateGiketsukenSuColumn.ColumnName)
				End Get
				Set(ByVal value As Object)
					Me(Me.tableM_HtsB02.DozokuHanteiRateGiketsukenSuColumn.ColumnName) = value
				End Set
			End Property

			Public Property DozokuHanteiRateGiketsukenSu() As Decimal
				Get
					Try
						Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB02.DozokuHanteiRateGiketsukenSuColumn.ColumnName))
					Catch e As InvalidCastException
						Throw New StrongTypingException("列は DBNull に設定されています。", e)
					End Try
				End Get
				Set(ByVal value As Decimal)
					Me(Me.tableM_HtsB02.DozokuHanteiRateGiketsukenSuColumn.ColumnName) = value
				End Set
			End Property

			Public Property NKimatsuShainSuTotal() As Object
				Get
					Return Me(Me.tableM_HtsB02.KimatsuShainSuTotalColumn.ColumnName)
				End Get
				Set(ByVal value As Object)
					Me(Me.tableM_HtsB02.KimatsuShainSuTotalColumn.ColumnName) = value
				End Set
			End Property

			Public Property KimatsuShainSuTotal() As Integer
				Get
					Try
						Return Jalnorex.Pap05.Framework.Library.NullReplace.NInt(Me(Me.tableM_HtsB02.KimatsuShainSuTotalColumn.ColumnName))
					Catch e As InvalidCastException
						Throw New StrongTypingException("列は DBNull に設定されています。", e)
					End Try
				End Get
				Set(ByVal value As Integer)
					Me(Me.tableM_HtsB02.KimatsuShainSuTotalColumn.ColumnName) = value
				End Set
			End Property

			Public Property NShainDozokuTotalMax() As Object
				Get
					Return Me(Me.tableM_HtsB02.ShainDozokuTotalMaxColumn.ColumnName)
				End Get
				Set(ByVal value As Object)
					Me(Me.tableM_HtsB02.ShainDozokuTotalMaxColumn.ColumnName) = value
				End Set
			End Property

			Public Property ShainDozokuTotalMax() As Integer
				Get
					Try
						Return Jalnorex.Pap05.Framework.Library.NullReplace.NInt(Me(Me.tableM_HtsB02.ShainDozokuTotalMaxColumn.ColumnName))
					Catch e As InvalidCastException
						Throw New StrongTypingException("列は DBNull に設定されています。", e)
					End Try
				End Get
				Set(ByVal value As Integer)
					Me(Me.tableM_HtsB02.ShainDozokuTotalMaxColumn.ColumnName) = value
				End Set
			End Property

			Public Property NDozokuHanteiRateShainSu() As Object
				Get
					Return Me(Me.tableM_HtsB02.DozokuHanteiRateShainSuColumn.ColumnName)
				End Get
				Set(ByVal value As Object)
					Me(Me.tableM_HtsB02.DozokuHanteiRateShainSuColumn.ColumnName) = value
				End Set
			End Property

			Public Property DozokuHanteiRateShainSu() As Decimal
				Get
					Try
						Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB02.DozokuHanteiRateShainSuColumn.ColumnName))
					Catch e As InvalidCastException
						Throw New StrongTypingException("列は DBNull に設定されています。", e)
					End Try
				End Get
				Set(ByVal value As Decimal)
					Me(Me.tableM_HtsB02.DozokuHanteiRateShainSuColumn.ColumnName) = value
				End Set
			End Property

			Public Property NDozokuHanteiRate() As Object
				Get
					Return Me(Me.tableM_HtsB02.DozokuHanteiRateColumn.ColumnName)
				End Get
				Set(ByVal value As Object)
					Me(Me.tableM_HtsB02.DozokuHanteiRateColumn.ColumnName) = value
				End Set
			End Property

			Public Property DozokuHanteiRate() As Decimal
				Get
					Try
						Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB02.DozokuHanteiRateColumn.ColumnName))
					Catch e As InvalidCastException
						Throw New StrongTypingException("列は DBNull に設定されています。", e)
					End Try
				End Get
				Set(ByVal value As Decimal)
					Me(Me.tableM_HtsB02.DozokuHanteiRateColumn.ColumnName) = value
				End Set
			End Property

			Public Property NSonotaKabunushiKabusikiSu() As Object
				Get
					Return Me(Me.tableM_HtsB02.SonotaKabunushiKabusikiSuColumn.ColumnName)
				End Get
				Set(ByVal value As Object)
					Me(Me.tableM_HtsB02.SonotaKabunushiKabusikiSuColumn.ColumnName) = value
				End Set
			End Property

			Public Property SonotaKabunushiKabusikiSu() As Decimal
				Get
					Try
						Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB02.SonotaKabunushiKabusikiSuColumn.ColumnName))
					Catch e As InvalidCastException
						Throw New StrongTypingException("列は DBNull に設定されています。", e)
					End Try
				End Get
				Set(ByVal value As Decimal)
					Me(Me.tableM_HtsB02.SonotaKabunushiKabusikiSuColumn.ColumnName) = value
				End Set
			End Property

			Public Property NSonotaKabunushiKabusikiSuTani() As Object
				Get
					Return Me(Me.tableM_HtsB02.SonotaKabunushiKabusikiSuTaniColumn.ColumnName)
				End Get
				Set(ByVal value As Object)
					Me(Me.tableM_HtsB02.SonotaKabunushiKabusikiSuTaniColumn.ColumnName) = value
				End Set
			End Property

			Public Property SonotaKabunushiKabusikiSuTani() As String
				Get
					Try
						Return Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsB02.SonotaKabunushiKabusikiSuTaniColumn.ColumnName))
					Catch e As InvalidCastException
						Throw New StrongTypingException("列は DBNull に設定されています。", e)
					End Try
				End Get
				Set(ByVal value As String)
					Me(Me.tableM_HtsB02.SonotaKabunushiKabusikiSuTaniColumn.ColumnName) = value
				End Set
			End Property

			Public Property NTokuteiHanteiRateKabushikiSu() As Object
				Get
					Return Me(Me.tableM_HtsB02.TokuteiHanteiRateKabushikiSuColumn.ColumnName)
				End Get
				Set(ByVal value As Object)
					Me(Me.tableM_HtsB02.TokuteiHanteiRateKabushikiSuColumn.ColumnName) = value
				End Set
			End Property

			Public Property TokuteiHanteiRateKabushikiSu() As Decimal
				Get
					Try
						Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB02.TokuteiHanteiRateKabushikiSuColumn.ColumnName))
					Catch e As InvalidCastException
						Throw New StrongTypingException("列は DBNull に設定されています。", e)
					End Try
				End Get
				Set(ByVal value As Decimal)
					Me(Me.tableM_HtsB02.TokuteiHanteiRateKabushikiSuColumn.ColumnName) = value
				End Set
			End Property

			Public Property NSonotaKabunushiGiketsukenSu() As Object
				Get
					Return Me(Me.tableM_HtsB02.SonotaKabunushiGiketsukenSuColumn.ColumnName)
				End Get
				Set(ByVal value As Object)
					Me(Me.tableM_HtsB02.SonotaKabunushiGiketsukenSuColumn.ColumnName) = value
				End Set
			End Property

			Public Property SonotaKabunushiGiketsukenSu() As Integer
				Get
					Try
						Return Jalnorex.Pap05.Framework.Library.NullReplace.NInt(Me(Me.tableM_HtsB02.SonotaKabunushiGiketsukenSuColumn.ColumnName))
					Catch e As InvalidCastException
						Throw New StrongTypingException("列は DBNull に設定されています。", e)
					End Try
				End Get
				Set(ByVal value As Integer)
					Me(Me.tableM_HtsB02.SonotaKabunushiGiketsukenSuColumn.ColumnName) = value
				End Set
			End Property

			Public Property NSonotaKabunushiGiketsukenSuKbn() As Object
				Get
					Return Me(Me.tableM_HtsB02.SonotaKabunushiGiketsukenSuKbnColumn.ColumnName)
				End Get
				Set(ByVal value As Object)
					Me(Me.tableM_HtsB02.SonotaKabunushiGiketsukenSuKbnColumn.ColumnName) = value
				End Set
			End Property

			Public Property SonotaKabunushiGiketsukenSuKbn() As Boolean
				Get
					Try
						Return Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsB02.SonotaKabunushiGiketsukenSuKbnColumn.ColumnName))
					Catch e As InvalidCastException
						Throw New StrongTypingException("列は DBNull に設定されています。", e)
					End Try
				End Get
				Set(ByVal value As Boolean)
					Me(Me.tableM_HtsB02.SonotaKabunushiGiketsukenSuKbnColumn.ColumnName) = value
				End Set
			End Property

			Public Property NTokuteiHanteiRateGiketsukenSu() As Object
				Get
					Return Me(Me.tableM_HtsB02.TokuteiHanteiRateGiketsukenSuColumn.ColumnName)
				End Get
				Set(ByVal value As Object)
					Me(Me.tableM_HtsB02.TokuteiHanteiRateGiketsukenSuColumn.ColumnName) = value
				End Set
			End Property

			Public Property TokuteiHanteiRateGiketsukenSu() As Decimal
				Get
					Try
						Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB02.TokuteiHanteiRateGiketsukenSuColumn.ColumnName))
					Catch e As InvalidCastException
						Throw New StrongTypingException("列は DBNull に設定されています。", e)
					End Try
				End Get
				Set(ByVal value As Decimal)
					Me(Me.tableM_HtsB02.TokuteiHanteiRateGiketsukenSuColumn.ColumnName) = value
				End Set
			End Property

			Public Property NSonotaKabunushiDozokuTotalMax() As Object
				Get
					Return Me(Me.tableM_HtsB02.SonotaKabunushiDozokuTotalMaxColumn.ColumnName)
				End Get
				Set(ByVal value As Object)
					Me(Me.tableM_HtsB02.SonotaKabunushiDozokuTotalMaxColumn.ColumnName) = value
				End Set
			End Property

			Public Property SonotaKabunushiDozokuTotalMax() As Integer
				Get
					Try
						Return Jalnorex.Pap05.Framework.Library.NullReplace.NInt(Me(Me.tableM_HtsB02.SonotaKabunushiDozokuTotalMaxColumn.ColumnName))
					Catch e As InvalidCastException
						Throw New StrongTypingException("列は DBNull に設定されています。", e)
					End Try
				End Get
				Set(ByVal value As Integer)
					Me(Me.tableM_HtsB02.SonotaKabunushiDozokuTotalMaxColumn.ColumnName) = value
				End Set
			End Property

			Public Property NTokuteiHanteiRateShainSu() As Object
				Get
					Return Me(Me.tableM_HtsB02.TokuteiHanteiRateShainSuColumn.ColumnName)
				End Get
				Set(ByVal value As Object)
					Me(Me.tableM_HtsB02.TokuteiHanteiRateShainSuColumn.ColumnName) = value
				End Set
			End Property

			Public Property TokuteiHanteiRateShainSu() As Decimal
				Get
					Try
						Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB02.TokuteiHanteiRateShainSuColumn.ColumnName))
					Catch e As InvalidCastException
						Throw New StrongTypingException("列は DBNull に設定されています。", e)
					End Try
				End Get
				Set(ByVal value As Decimal)
					Me(Me.tableM_HtsB02.TokuteiHanteiRateShainSuColumn.ColumnName) = value
				End Set
			End Property

			Public Property NTokuteiHanteiRate() As Object
				Get
					Return Me(Me.tableM_HtsB02.TokuteiHanteiRateColumn.ColumnName)
				End Get
				Set(ByVal value As Object)
					Me(Me.tableM_HtsB02.TokuteiHanteiRateColumn.ColumnName) = value
				End Set
			End Property

			Public Property TokuteiHanteiRate() As Decimal
				Get
					Try
						Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB02.TokuteiHanteiRateColumn.ColumnName))
					Catch e As InvalidCastException
						Throw New StrongTypingException("列は DBNull に設定されています。", e)
					End Try
				End Get
				Set(ByVal value As Decimal)
					Me(Me.tableM_HtsB02.TokuteiHanteiRateColumn.ColumnName) = value
				End Set
			End Property

			Public Property NHanteiResult() As Object
				Get
					Return Me(Me.tableM_HtsB02.HanteiResultColumn.ColumnName)
				End Get
				Set(ByVal value As Object)
					Me(Me.tableM_HtsB02.HanteiResultColumn.ColumnName) = value
				End Set
			End Property

			Public Property HanteiResult() As String
				Get
					Try
						Return Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsB02.HanteiResultColumn.ColumnName))
					Catch e As InvalidCastException
						Throw New StrongTypingException("列は DBNull に設定されています。", e)
					End Try
				End Get
				Set(ByVal value As String)
					Me(Me.tableM_HtsB02.HanteiResultColumn.ColumnName) = value
				End Set
			End Property

			Public Property NRowVersion() As Object
				Get
					Return Me(Me.tableM_HtsB02.RowVersionColumn.ColumnName)
				End Get
				Set(ByVal value As Object)
					Me(Me.tableM_HtsB02.RowVersionColumn.ColumnName) = value
				End Set
			End Property

			''' <summary>
			''' Unlike most typed getters, this one casts the raw value directly instead of going
			''' through NullReplace. A stored DBNull, as on a fresh row from NewM_HtsB02Row before a
			''' version is set, makes the cast raise, which surfaces as StrongTypingException.
			''' </summary>
			Public Property RowVersion() As Byte()
				Get
					Try
						Return CType(Me(Me.tableM_HtsB02.RowVersionColumn.ColumnName), Byte())
					Catch e As InvalidCastException
						Throw New StrongTypingException("列は DBNull に設定されています。", e)
					End Try
				End Get
				Set(ByVal value As Byte())
					Me(Me.tableM_HtsB02.RowVersionColumn.ColumnName) = value
				End Set
			End Property

			Public Property NLastUpdateUserID() As Object
				Get
					Return Me(Me.tableM_HtsB02.LastUpdateUserIDColumn.ColumnName)
				End Get
				Set(ByVal value As Object)
					Me(Me.tableM_HtsB02.LastUpdateUserIDColumn.ColumnName) = value
				End Set
			End Property

			Public Property LastUpdateUserID() As String
				Get
					Try
						Return Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsB02.LastUpdateUserIDColumn.ColumnName))
					Catch e As InvalidCastException
						Throw New StrongTypingException("列は DBNull に設定されています。", e)
					End Try
				End Get
				Set(ByVal value As String)
					Me(Me.tableM_HtsB02.LastUpdateUserIDColumn.ColumnName) = value
				End Set
			End Property

			Public Property NLastUpdateTime() As Object
				Get
					Return Me(Me.tableM_HtsB02.LastUpdateTimeColumn.ColumnName)
				End Get
				Set(ByVal value As Object)
					Me(Me.tableM_HtsB02.LastUpdateTimeColumn.ColumnName) = value
				End Set
			End Property

			''' <summary>
			''' Also a direct cast: converting DBNull.Value to DateTime raises InvalidCastException,
			''' which is rethrown as StrongTypingException, so an unset column must be checked with
			''' IsLastUpdateTimeNull before reading.
			''' </summary>
			Public Property LastUpdateTime() As DateTime
				Get
					Try
						Return CType(Me(Me.tableM_HtsB02.LastUpdateTimeColumn.ColumnName), DateTime)
					Catch e As InvalidCastException
						Throw New StrongTypingException("列は DBNull に設定されています。", e)
					End Try
				End Get
				Set(ByVal value As DateTime)
					Me(Me.tableM_HtsB02.LastUpdateTimeColumn.ColumnName) = value
				End Set
			End Property

			''' <summary>
			''' The Is…Null methods test the stored value with DataRow.IsNull. Through the typed API
			''' this is the only way to tell DBNull apart, because the typed getters either convert
			''' or throw.
			''' </summary>
			Public Function IsKimatsuKabushikiSuNull() As Boolean
				Return Me.IsNull(Me.tableM_HtsB02.KimatsuKabushikiSuColumn.ColumnName)
			End Function

			''' <summary>
			''' The Set…Null methods write DBNull.Value, which the typed setters cannot. Only the
			''' two key columns refuse DBNull, so these writes pass the not-null rule for every
			''' column that has one.
			''' </summary>
			Public Sub SetKimatsuKabushikiSuNull()
				Me(Me.tableM_HtsB02.KimatsuKabushikiSuColumn.ColumnName) = DBNull.Value
			End Sub

			Public Function IsKimatsuKabushikiSuUchiNull() As Boolean
				Return Me.IsNull(Me.tableM_HtsB02.KimatsuKabushikiSuUchiColumn.ColumnName)
			End Function

			Public Sub SetKimatsuKabushikiSuUchiNull()
				Me(Me.tableM_HtsB02.KimatsuKabushikiSuUchiColumn.ColumnName) = DBNull.Value
			End Sub

			Public Function IsKimatsuKabushikiTaniNull() As Boolean
				Return Me.IsNull(Me.tableM_HtsB02.KimatsuKabushikiTaniColumn.ColumnName)
			End Function

			Public Sub SetKimatsuKabushikiTaniNull()
				Me(Me.tableM_HtsB02.KimatsuKabushikiTaniColumn.ColumnName) = DBNull.Value
			End Sub

			Public Function IsKabunushiShusshikinNull() As Boolean
				Return Me.IsNull(Me.tableM_HtsB02.KabunushiShusshikinColumn.ColumnName)
			End Function

			Public Sub SetKabunushiShusshikinNull()
				Me(Me.tableM_HtsB02.KabunushiShusshikinColumn.ColumnName) = DBNull.Value
			End Sub

			Public Function IsKabunushiShusshikinTaniNull() As Boolean
				Return Me.IsNull(Me.tableM_HtsB02.KabunushiShusshikinTaniColumn.ColumnName)
			End Function

			Public Sub SetKabunushiShusshikinTaniNull()
				Me(Me.tableM_HtsB02.KabunushiShusshikinTaniColumn.ColumnName) = DBNull.Value
			End Sub

			Public Function IsDozokuHanteiRateKabushikiSuNull() As Boolean
				Return Me.IsNull(Me.tableM_HtsB02.DozokuHanteiRateKabushikiSuColumn.ColumnName)
			End Function

			Public Sub SetDozokuHanteiRateKabushikiSuNull()
				Me(Me.tableM_HtsB02.DozokuHanteiRateKabushikiSuColumn.ColumnName) = DBNull.Value
			End Sub

			Public Function IsKimatsuGiketukenSuNull() As Boolean
				Return Me.IsNull(Me.tableM_HtsB02.KimatsuGiketukenSuColumn.ColumnName)
			End Function

			Public Sub SetKimatsuGiketukenSuNull()
				Me(Me.tableM_HtsB02.KimatsuGiketukenSuColumn.ColumnName) = DBNull.Value
			End Sub

			Public Function IsKimatsuGiketsukenSuUchiNull() As Boolean
				Return Me.IsNull(Me.tableM_HtsB02.KimatsuGiketsukenSuUchiColumn.ColumnName)
			End Function

			Public Sub SetKimatsuGiketsukenSuUchiNull()
				Me(Me.tableM_HtsB02.KimatsuGiketsukenSuUchiColumn.ColumnName) = DBNull.Value
			End Sub

			Public Function IsKimatsuGiketukenSuSotoNull() As Boolean
				Return Me.IsNull(Me.tableM_HtsB02.KimatsuGiketukenSuSotoColumn.ColumnName)
			End Function

			Public Sub SetKimatsuGiketukenSuSotoNull()
				Me(Me.tableM_HtsB02.KimatsuGiketukenSuSotoColumn.ColumnName) = DBNull.Value
			End Sub

			Public Function IsKabunushiGiketsukenSuNull() As Boolean
				Return Me.IsNull(Me.tableM_HtsB02.KabunushiGiketsukenSuColumn.ColumnName)
			End Function

			Public Sub SetKabunushiGiketsukenSuNull()
				Me(Me.tableM_HtsB02.KabunushiGiketsukenSuColumn.ColumnName) = DBNull.Value
			End Sub

			Public Function IsKabunushiGiketsukenSuKbnNull() As Boolean
				Return Me.IsNull(Me.tableM_HtsB02.KabunushiGiketsukenSuKbnColumn.ColumnName)
			End Function

			Public Sub SetKabunushiGiketsukenSuKbnNull()
				Me(Me.tableM_HtsB02.KabunushiGiketsukenSuKbnColumn.ColumnName) = DBNull.Value
			End Sub

			Public Function IsDozokuHanteiRateGiketsukenSuNull() As Boolean
				Return Me.IsNull(Me.tableM_HtsB02.DozokuHanteiRateGiketsukenSuColumn.ColumnName)
			End Function

			Public Sub SetDozokuHanteiRateGiketsukenSuNull()
				Me(Me.tableM_HtsB02.DozokuHanteiRateGiketsukenSuColumn.ColumnName) = DBNull.Value
			End Sub

			Public Function IsKimatsuShainSuTotalNull() As Boolean
				Return Me.IsNull(Me.tableM_HtsB02.KimatsuShainSuTotalColumn.ColumnName)
			End Function

			Public Sub SetKimatsuShainSuTotalNull()
				Me(Me.tableM_HtsB02.KimatsuShainSuTotalColumn.ColumnName) = DBNull.Value
			End Sub

			Public Function IsShainDozokuTotalMaxNull() As Boolean
				Return Me.IsNull(Me.tableM_HtsB02.ShainDozokuTotalMaxColumn.ColumnName)
			End Function

			Public Sub SetShainDozokuTotalMaxNull()
				Me(Me.tableM_HtsB02.ShainDozokuTotalMaxColumn.ColumnName) = DBNull.Value
			End Sub

			Public Function IsDozokuHanteiRateShainSuNull() As Boolean
				Return Me.IsNull(Me.tableM_HtsB02.DozokuHanteiRateShainSuColumn.ColumnName)
			End Function

			Public Sub SetDozokuHanteiRateShainSuNull()
				Me(Me.tableM_HtsB02.DozokuHanteiRateShainSuColumn.ColumnName) = DBNull.Value
			End Sub

			Public Function IsDozokuHanteiRateNull() As Boolean
				Return Me.IsNull(Me.tableM_HtsB02.DozokuHanteiRateColumn.ColumnName)
			End Function

			Public Sub SetDozokuHanteiRateNull()
				Me(Me.tableM_HtsB02.DozokuHanteiRateColumn.ColumnName) = DBNull.Value
			End Sub

			Public Function IsSonotaKabunushiKabusikiSuNull() As Boolean
				Return Me.IsNull(Me.tableM_HtsB02.SonotaKabunushiKabusikiSuColumn.ColumnName)
			End Function

			Public Sub SetSonotaKabunushiKabusikiSuNull()
				Me(Me.tableM_HtsB02.SonotaKabunushiKabusikiSuColumn.ColumnName) = DBNull.Value
			End Sub

			Public Function IsSonotaKabunushiKabusikiSuTaniNull() As Boolean
				Return Me.IsNull(Me.tableM_HtsB02.SonotaKabunushiKabusikiSuTaniColumn.ColumnName)
			End Function

			Public Sub SetSonotaKabunushiKabusikiSuTaniNull()
				Me(Me.tableM_HtsB02.SonotaKabunushiKabusikiSuTaniColumn.ColumnName) = DBNull.Value
			End Sub

			Public Function IsTokuteiHanteiRateKabushikiSuNull() As Boolean
				Return Me.IsNull(Me.tableM_HtsB02.TokuteiHanteiRateKabushikiSuColumn.ColumnName)
			End Function

			Public Sub SetTokuteiHanteiRateKabushikiSuNull()
				Me(Me.tableM_HtsB02.TokuteiHanteiRateKabushikiSuColumn.ColumnName) = DBNull.Value
			End Sub

			Public Function IsSonotaKabunushiGiketsukenSuNull() As Boolean
				Return Me.IsNull(Me.tableM_HtsB02.SonotaKabunushiGiketsukenSuColumn.ColumnName)
			End Function

			Public Sub SetSonotaKabunushiGiketsukenSuNull()
				Me(Me.tableM_HtsB02.SonotaKabunushiGiketsukenSuColumn.ColumnName) = DBNull.Value
			End Sub

			Public Function IsSonotaKabunushiGiketsukenSuKbnNull() As Boolean
				Return Me.IsNull(Me.tableM_HtsB02.SonotaKabunushiGiketsukenSuKbnColumn.ColumnName)
			End Function

			Public Sub SetSonotaKabunushiGiketsukenSuKbnNull()
				Me(Me.tableM_HtsB02.SonotaKabunushiGiketsukenSuKbnColumn.ColumnName) = DBNull.Value
			End Sub

			Public Function IsTokuteiHanteiRateGiketsukenSuNull() As Boolean
				Return Me.IsNull(Me.tableM_HtsB02.TokuteiHanteiRateGiketsukenSuColumn.ColumnName)
			End Function

			Public Sub SetTokuteiHanteiRateGiketsukenSuNull()
				Me(Me.tableM_HtsB02.TokuteiHanteiRateGiketsukenSuColumn.ColumnName) = DBNull.Value
			End Sub

			Public Function IsSonotaKabunushiDozokuTotalMaxNull() As Boolean
				Return Me.IsNull(Me.tableM_HtsB02.SonotaKabunushiDozokuTotalMaxColumn.ColumnName)
			End Function

			Public Sub SetSonotaKabunushiDozokuTotalMaxNull()
				Me(Me.tableM_HtsB02.SonotaKabunushiDozokuTotalMaxColumn.ColumnName) = DBNull.Value
			End Sub

			Public Function IsTokuteiHanteiRateShainSuNull() As Boolean
				Return Me.IsNull(Me.tableM_HtsB02.TokuteiHanteiRateShainSuColumn.ColumnName)
			End Function

			Public Sub SetTokuteiHanteiRateShainSuNull()
				Me(Me.tableM_HtsB02.TokuteiHanteiRateShainSuColumn.ColumnName) = DBNull.Value
			End Sub

			Public Function IsTokuteiHanteiRateNull() As Boolean
				Return Me.IsNull(Me.tableM_HtsB02.TokuteiHanteiRateColumn.ColumnName)
			End Function

			Public Sub SetTokuteiHanteiRateNull()
				Me(Me.tableM_HtsB02.TokuteiHanteiRateColumn.ColumnName) = DBNull.Value
			End Sub

			Public Function IsHanteiResultNull() As Boolean
				Return Me.IsNull(Me.tableM_HtsB02.HanteiResultColumn.ColumnName)
			End Function

			Public Sub SetHanteiResultNull()
				Me(Me.tableM_HtsB02.HanteiResultColumn.ColumnName) = DBNull.Value
			End Sub

			''' <summary>
			''' This check matters most for RowVersion and LastUpdateTime, because their getters
			''' throw on DBNull instead of converting it.
			''' </summary>
			Public Function IsRowVersionNull() As Boolean
				Return Me.IsNull(Me.tableM_HtsB02.RowVersionColumn.ColumnName)
			End Function

			Public Sub SetRowVersionNull()
				Me(Me.tableM_HtsB02.RowVersionColumn.ColumnName) = DBNull.Value
			End Sub

			Public Function IsLastUpdateUserIDNull() As Boolean
				Return Me.IsNull(Me.tableM_HtsB02.LastUpdateUserIDColumn.ColumnName)
			End Function

			Public Sub SetLastUpdateUserIDNull()
				Me(Me.tableM_HtsB02.LastUpdateUserIDColumn.ColumnName) = DBNull.Value
			End Sub

			Public Function IsLastUpdateTimeNull() As Boolean
				Return Me.IsNull(Me.tableM_HtsB02.LastUpdateTimeColumn.ColumnName)
			End Function

			''' <summary>
			''' On a row that is in the table, this write, like any other value write, raises
			''' RowChanging and RowChanged with action Change, and so the typed events.
			''' </summary>
			Public Sub SetLastUpdateTimeNull()
				Me(Me.tableM_HtsB02.LastUpdateTimeColumn.ColumnName) = DBNull.Value
			End Sub
		End Class

		''' <summary>
		''' Event data for the four typed row events: the row already cast to M_HtsB02Row, and the
		''' DataRowAction the base hook passed in, such as Add when a row enters Rows, Change for a
		''' value write or Delete for a deletion.
		''' </summary>
		<System.Diagnostics.DebuggerStepThrough()> _
		Public Class M_HtsB02RowChangeEvent
			Inherits EventArgs

			Private eventRow As M_HtsB02Row
			Private eventAction As DataRowAction

			Public Sub New(ByVal row As M_HtsB02Row, ByVal action As DataRowAction)
				MyBase.New()
				Me.eventRow = row
				Me.eventAction = action
			End Sub

			Public ReadOnly Property Row() As M_HtsB02Row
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
		''' Handler signature shared by all four typed events of M_HtsB02DataTable; the sender is
		''' the table that raises the event.
		''' </summary>
		Public Delegate Sub M_HtsB02RowChangeEventHandler(ByVal sender As Object, ByVal e As M_HtsB02RowChangeEvent)
	End Class

End Namespace

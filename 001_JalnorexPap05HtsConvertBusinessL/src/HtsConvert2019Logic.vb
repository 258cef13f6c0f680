Option Explicit On
Option Strict On

Imports System.Text
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.BusinessLogic

''' <summary>
''' 標準Ver2019へコンバートするためのクラス
''' </summary>
''' <remarks></remarks>
Public Class HtsConvert2019Logic
	Inherits HtsConvertBase

	''' <summary>アップデートバージョン取得</summary>
	Private Const ConvertedVersion As String = "20190901"

	''' <summary>リビジョン番号取得</summary>
	Private Const Revision As String = "31.1.0"

	''' <summary>前バージョン取得</summary>
	Friend Overrides ReadOnly Property CurrentVersion() As Integer
		Get
			' Also passed to HtsConvert2018Logic.Convert when 2018 data must first be brought
			' up to date.
			Return 2018
		End Get
	End Property

	''' <summary>次バージョン取得</summary>
	Friend Overrides ReadOnly Property NextVersion() As Integer
		Get
			' Together with CurrentVersion this marks the step from 2018 to 2019 data. Inside this
			' class only CurrentVersion is read, and NextVersion is not referenced here.
			Return 2019
		End Get
	End Property

	'２次定義情報生成時にカラム追加が必要なテーブル定義情報
	'キーはテーブル名称
	'値はカラム定義(キー:カラム名称、値：型)
	Private m_addCoumunListBasicInfo As Dictionary(Of String, String) = Nothing
	''' <summary>
	''' Besides serving GetAddColumnInfo for M_HtsChihoBasicInfo2019, this dictionary is enumerated
	''' directly by ConvertDataHtsChihoBasicInfoFrom1To2. Its key NofuNewYoshikiSelectKbn is also
	''' the column Convert2 tests to decide whether redefinition has already happened.
	''' </summary>
	Private m_addCoumunListChihoBasicInfo As Dictionary(Of String, String) = Nothing
	''' <summary>
	''' Columns added to M_HtsC06x2019. Its one Boolean entry is created by AddColumn and then set
	''' False on every row by SetColumnInitialValue.
	''' </summary>
	Private m_addCoumunListHtsC06 As Dictionary(Of String, String) = Nothing
	''' <summary>
	''' This is the only list with a Decimal type. AddColumn creates the column, but
	''' ConvertDataFrom1To2 skips M_HtsC06x05x2019 entirely, so the column keeps DBNull in every
	''' row.
	''' </summary>
	Private m_addCoumunListHtsC06x05 As Dictionary(Of String, String) = Nothing
	''' <summary>
	''' Four Boolean columns for M_HtsC06x14x2019. SetColumnInitialValue sets each of them to False
	''' on every row.
	''' </summary>
	Private m_addCoumunListHtsC06x14 As Dictionary(Of String, String) = Nothing
	''' <summary>
	''' M_HtsC07x02x02x2019 and M_HtsC20x04x02x2019 receive a column of the same name. Each table
	''' has its own dictionary here and its own DataColumnCollection, so the shared name causes no
	''' clash.
	''' </summary>
	Private m_addCoumunListHtsC07x02x02 As Dictionary(Of String, String) = Nothing
	Private m_addCoumunListHtsC20x04x02 As Dictionary(Of String, String) = Nothing
	'削除するテーブル
	Private m_deleteTableNameList As List(Of String) = Nothing

	''' <summary>
	''' コンストラクタ
	''' </summary>
	''' <remarks></remarks>
	Public Sub New()
		' The column and table lists are filled once here and only read afterwards, so every
		' conversion on one instance shares them.
		InitializeDefinitionInfo2nd()
	End Sub

	''' <summary>
	''' 集計データコンバート処理とリビジョンチェック処理
	''' </summary>
	''' <param name="userContext">コンテキスト情報</param>
	''' <param name="convertKbn">コンバート区分</param>
	''' <param name="originalData">集計データ</param>
	''' <param name="updateVersion">入力アップデートバージョン</param>
	''' <returns>集計データ</returns>
	''' <remarks>リビジョンチェックNG、コンバート処理スキップの場合は入力をそのまま返す</remarks>
	Public Function MenuConvertController(ByVal userContext As UserContextData, ByVal convertKbn As Boolean, _
	 ByVal originalData As DataSet, ByVal updateVersion As String, _
	 ByVal connection As SqlClient.SqlConnection, ByVal transaction As SqlClient.SqlTransaction) As DataSet

		' Only the conversion branch sets this to True, and it is the single input to the flag
		' step after the branches.
		Dim isSave As Boolean = False
		' Holds the result to return: either a new DataSet from ConvertFrom1To2 or the very object
		' the caller passed in.
		Dim cnvtData As DataSet = Nothing

		' A failed revision check, or data already at ConvertedVersion, returns the caller's
		' own DataSet instance untouched, with ConvertFlg left as it was.
		If Me.IsRevisionCheck(userContext, Revision) Then
			' The version comes from the updateVersion argument, not from the data itself, so the
			' caller has to pass the stamp that belongs to originalData.
			If Me.RequireConvert(updateVersion) Then
				' Unlike Convert2, this path does not run ReDefineTableFrom1To2 first, so no
				' columns are added and M_HtsC06x05x06x2019 is not dropped. ConvertDataFrom1To2
				' only copies each table and sets values in the columns originalData already
				' carries.
				cnvtData = Me.ConvertFrom1To2(userContext, originalData)
				isSave = True
			Else
				' Same reference as the input, so any later change the caller makes to the result
				' also changes originalData.
				cnvtData = originalData
			End If
		Else
			' When IsRevisionCheck returns False, the version argument is not examined at all.
			cnvtData = originalData
		End If

		' ConvertFlg is set only after a conversion actually ran, and only on the converted
		' set.
		If isSave Then
			' UpdateConvertFlg looks up M_HtsBasicInfo2019 by name. If the converted set lacks
			' that table, the lookup returns Nothing and reading its Rows fails with a null
			' reference.
			Me.UpdateConvertFlg(userContext, convertKbn, cnvtData)
		End If

		' On the conversion path the returned set shares no table objects with originalData,
		' because ConvertDataFrom1To2 adds only copies.
		Return cnvtData

	End Function

	''' <summary>
	''' コンバート処理要求チェック処理
	''' </summary>
	''' <param name="updateVersion">入力データのアップデートバージョン</param>
	''' <returns>True:コンバート処理要、False:コンバート不要</returns>
	''' <remarks></remarks>
	Public Function RequireConvert(ByVal updateVersion As String) As Boolean
		' Any value other than exactly "20190901" counts as needing conversion. The comparison
		' is ordinal and case-sensitive, and a Nothing updateVersion throws
		' NullReferenceException.
		Return Not updateVersion.Equals(ConvertedVersion)
	End Function


	''' <summary>
	''' テーブル変換処理（元データ複製時）
	''' </summary>
	''' <param name="userContext">コンテキスト情報</param>
	''' <param name="convertKbn">コンバート区分</param>
	''' <param name="convertedData">集計データ2019用</param>
	''' <param name="connection">SqlConnection</param>
	''' <param name="transaction">SqlTransaction</param>
	''' <remarks></remarks>
	Protected Overrides Sub ConvertTables(ByVal userContext As UserContextData, ByVal convertKbn As Boolean, ByVal convertedData As DataSet, ByVal originalData As DataSet, _
	   ByVal connection As SqlClient.SqlConnection, ByVal transaction As SqlClient.SqlTransaction)

		' Reads only the first row and throws on an empty M_HtsBasicInfo2018. Data not stamped
		' exactly "20190501" is first passed through HtsConvert2018Logic, so the column reads
		' in the converters below meet the 2018 layout they use.
		If Not NStr(originalData.Tables("M_HtsBasicInfo2018").Rows(0)("UpdateVersion")).Equals("20190501") Then

			' The returned set replaces originalData only inside this method; the parameter is
			' ByVal, so the caller keeps its own reference.
			Dim conv2018 As New HtsConvert2018Logic
			' After this assignment every read below uses the returned set, so the tmpDs copies,
			' the office codes and the loop all see the layout HtsConvert2018Logic produced.
			' convertKbn, connection and transaction are handed on unchanged.
			originalData = conv2018.Convert(userContext, originalData, convertKbn, connection, transaction, Me.CurrentVersion)

		End If

		Dim tmpDs As DataSet = Nothing
		Dim tmpDt As DataTable = Nothing
		' A single value for the whole data set. It is computed once from all office rows and
		' written unchanged into every basic-info row by ConvertHtsBasicInfo.
		Dim hasGyoseiKu As Boolean
		' Distinct codes from every office row feed one database check, and its single result
		' is written into every basic-info row as GyoseikuErrorFlg.
		Dim codeFromJigyoshoInfo As List(Of String) = (From data As DataRow In originalData.Tables("M_HtsJigyoshoInfo2018") _
		Select NStr(data.Item("ShichosonCode"))).Distinct.ToList

		' A new data-access object is created per call, and it receives the same connection and
		' transaction as this conversion.
		Dim dacHts As New HtsConvertDac
		' Distinct drops repeated codes before the check, so three offices that share two codes
		' send a two-item list. An office table with no rows sends an empty list.
		hasGyoseiKu = dacHts.HasGyoseikuShikuchoson(codeFromJigyoshoInfo, connection, transaction)
		' Neither the list nor tmpDt is read again before the loop assigns tmpDt, so clearing them
		' here does not affect the results.
		codeFromJigyoshoInfo = Nothing
		tmpDt = Nothing

		' tmpDs keeps copies of source tables under their 2018 names. The converters that read
		' a second table use them during the loop, and ConvertHtsB01 uses them after it, when
		' convertedData holds only 2019 names. A missing table fails here with a null
		' reference.
		tmpDs = New DataSet
		' Each table is copied before merging, so tmpDs does not hold the DataTable objects of
		' originalData, and later edits to originalData cannot change these snapshots.
		tmpDs.Merge(originalData.Tables("M_HtsBasicInfo2018").Copy)
		' Read only by ConvertHtsB01, which takes its first row when HojinKbn selects the B01x01
		' source.
		tmpDs.Merge(originalData.Tables("M_HtsB01x01x2018").Copy)
		' Read only by ConvertHtsB01, for the HojinKbn cases that take their values from B01x02.
		tmpDs.Merge(originalData.Tables("M_HtsB01x02x2018").Copy)
		' ConvertHtsB04 reads its loss amount from this snapshot, so it gets the 2018 value even
		' though the loop also converts this table.
		tmpDs.Merge(originalData.Tables("M_HtsB06x02x2018").Copy)
		tmpDs.Merge(originalData.Tables("M_HtsB06x02x2018").Copy)
		' Source of the comparison values that ConvertHtsB06x25 copies into every row of the
		' B06x23 table.
		tmpDs.Merge(originalData.Tables("M_HtsB06x23xf1x2018").Copy)
		' Detail rows that ConvertHtsChokaKoseigakuMeisai filters by MeisaiKbn. The loop also
		' copies this table into convertedData under its 2019 name, and RemoveTables drops that
		' copy later.
		tmpDs.Merge(originalData.Tables("M_HtsChokaKoseigakuMeisaiMeisai2018").Copy)

		' Every source table goes through both Select Case blocks. Tables without a rule are
		' copied as they are and given the name ReplaceVersion returns.
		For Each dt As DataTable In originalData.Tables

			' Cleared on each pass so one table's result is never carried into the next. Every
			' case below assigns it again.
			tmpDt = Nothing

			Select Case dt.TableName
				' hasGyoseiKu, computed once above, goes into every row of the basic-info copy.
				Case "M_HtsBasicInfo2018"
					tmpDt = Me.ConvertHtsBasicInfo(dt, hasGyoseiKu)
				' Needs userContext because the converter checks each row's tax-office name and
				' number against master data.
				Case "M_HtsB010Common2018"
					tmpDt = Me.ConvertHtsB010Common(userContext, dt)
				' Needs userContext for the client's fiscal-year start, which picks the
				' resident-tax rate written to each row.
				Case "M_HtsB03x01x2018"
					tmpDt = Me.ConvertHtsB03x01(userContext, dt)
				Case "M_HtsB04x2018"
					' Converters reading tmpDs see unconverted 2018 values, whatever position
					' their own source table has in the loop.
					tmpDt = Me.ConvertHtsB04(dt, tmpDs)
				' Converting this table does not affect ConvertHtsB04, which reads the tmpDs
				' snapshot of the same 2018 table.
				Case "M_HtsB06x02x2018"
					tmpDt = Me.ConvertHtsB06x02(dt)
				Case "M_HtsB06x03x2018"
					tmpDt = Me.ConvertHtsB06x03(dt)
				' The column renames for this table happen inside the converter. The table keeps
				' its base name and reaches the rename block's Case Else.
				Case "M_HtsTokubetsuKojoMeisai2018"
					tmpDt = Me.ConvertHtsTokubetsuKojoMeisai(dt)
				' The Kei table is the one converted here. The detail table it draws from is read
				' through tmpDs, while its own copy in convertedData is removed by RemoveTables.
				Case "M_HtsChokaKoseigakuMeisaiKei2018"
					tmpDt = Me.ConvertHtsChokaKoseigakuMeisai(dt, tmpDs)
				' The converter is named after the 2019 table number. M_HtsB06x06x2018 is
				' reshaped by ConvertHtsB06x08 and renamed to M_HtsB06x08x2019 below. The same
				' holds for the next two cases and for B06x23 to B06x25.
				Case "M_HtsB06x06x2018"
					tmpDt = Me.ConvertHtsB06x08(dt)
				Case "M_HtsB06x07x2018"
					tmpDt = Me.ConvertHtsB06x09(dt)
				Case "M_HtsB06x08x2018"
					tmpDt = Me.ConvertHtsB06x10(dt)
				Case "M_HtsB06x23x2018"
					' Takes its comparison block from the tmpDs copy of M_HtsB06x23xf1x2018, not
					' from the copy that the loop adds to convertedData.
					tmpDt = Me.ConvertHtsB06x25(dt, tmpDs)
				Case "M_HtsB07x01x2018"
					' The converter only clears some override flags, and the table's 2019 name
					' comes from ReplaceVersion.
					tmpDt = Me.ConvertHtsB07x01(dt)
				Case "M_HtsB11x01x02x2018"
					tmpDt = Me.ConvertHtsB11x01x02(dt)
				Case "M_HtsChihoBasicInfo2018"
					tmpDt = Me.ConvertHtsChihoBasicInfo(dt)
				Case "M_HtsY07x2018"
					' This converter drops one column and renames another. The table then gets the
					' new base name M_HtsYoteiDofuken2019 below.
					tmpDt = Me.ConvertHtsY07(dt)
				' Tables such as M_HtsB06x29x2018 and the Meisai tables renamed below take this
				' path, so they reach the rename block as plain copies.
				Case Else
					'変換条件がないテーブルはコピー
					tmpDt = dt.Copy
			End Select

			' Several B06 tables move to a number another 2018 table used. For example,
			' M_HtsB06x29x2018 takes M_HtsB06x07x2019 while M_HtsB06x07x2018 moves on to
			' M_HtsB06x09x2019. Every table in such a chain needs its own case here, and this
			' block is keyed on the same 2018 name as the one above.
			Select Case dt.TableName
				' Y07 changes its base name and not just its version, so this case is needed;
				' ReplaceVersion is called only in Case Else.
				Case "M_HtsY07x2018"
					tmpDt.TableName = "M_HtsYoteiDofuken2019"
				' The Kei table takes the shorter name. The detail table
				' M_HtsChokaKoseigakuMeisaiMeisai2018 goes through Case Else instead and is
				' dropped later in RemoveTables.
				Case "M_HtsChokaKoseigakuMeisaiKei2018"
					tmpDt.TableName = "M_HtsChokaKoseigakuMeisai2019"
				' There is no converter case for this table above, so an unchanged copy is what
				' takes the number 07.
				Case "M_HtsB06x29x2018"
					tmpDt.TableName = "M_HtsB06x07x2019"
				Case "M_HtsB06x06x2018"
					tmpDt.TableName = "M_HtsB06x08x2019"
				Case "M_HtsB06x07x2018"
					tmpDt.TableName = "M_HtsB06x09x2019"
				Case "M_HtsB06x08x2018"
					tmpDt.TableName = "M_HtsB06x10x2019"
				' This renamed copy is the M_HtsB06x10Meisai2019 that ConvertHtsB06x10Meisai2
				' later reads by position and partly clears.
				Case "M_HtsB06x08Meisai2018"
					tmpDt.TableName = "M_HtsB06x10Meisai2019"
				' From here on, the B06 tables listed move up by two numbers, for example 09 to 11
				' and 10 to 12, in step with the converted tables above.
				Case "M_HtsB06x09x2018"
					tmpDt.TableName = "M_HtsB06x11x2019"
				Case "M_HtsB06x10x2018"
					tmpDt.TableName = "M_HtsB06x12x2019"
				Case "M_HtsB06x10xUriageMeisai2018"
					tmpDt.TableName = "M_HtsB06x12xUriageMeisai2019"
				Case "M_HtsB06x10xShikenMeisai2018"
					tmpDt.TableName = "M_HtsB06x12xShikenMeisai2019"
				Case "M_HtsB06x13x2018"
					tmpDt.TableName = "M_HtsB06x15x2019"
				Case "M_HtsB06x13Meisai2018"
					tmpDt.TableName = "M_HtsB06x15Meisai2019"
				' The 2018 B06x21 tables take number 23, which the 2018 B06x23 table gives up by
				' moving to 25. Both moves are needed for the output names to stay unique.
				Case "M_HtsB06x21x2018"
					tmpDt.TableName = "M_HtsB06x23x2019"
				Case "M_HtsB06x21Meisai2018"
					tmpDt.TableName = "M_HtsB06x23Meisai2019"
				Case "M_HtsB06x22x2018"
					tmpDt.TableName = "M_HtsB06x24x2019"
				Case "M_HtsB06x22Meisai2018"
					tmpDt.TableName = "M_HtsB06x24Meisai2019"
				Case "M_HtsB06x23x2018"
					tmpDt.TableName = "M_HtsB06x25x2019"
				' B06x24 moves to 26, the number after B06x23's new 25.
				Case "M_HtsB06x24x2018"
					tmpDt.TableName = "M_HtsB06x26x2019"
				' B12x13 and its Meisai table move down to number 12, unlike the B06 tables, which
				' move up.
				Case "M_HtsB12x13x2018"
					tmpDt.TableName = "M_HtsB12x12x2019"
				Case "M_HtsB12x13Meisai2018"
					tmpDt.TableName = "M_HtsB12x12Meisai2019"
				' The default path for every table not listed above, including M_HtsBasicInfo2018
				' and M_HtsB04x2018, which were converted in the first block.
				Case Else
					'共通処理
					tmpDt.TableName = Me.ReplaceVersion(dt.TableName)
			End Select

			' DataTableCollection.Add throws DuplicateNameException when the name is already
			' taken, so every output name from the block above must be unique within
			' convertedData.
			convertedData.Tables.Add(tmpDt)

		Next

		' Runs after the loop because it adds M_HtsB01x2019 to convertedData and reads the
		' 2018 B01 rows from tmpDs. The copied B01x01 and B01x02 tables in convertedData are
		' dropped later by RemoveTables.
		Me.ConvertHtsB01(userContext, convertedData, tmpDs)

	End Sub

	''' <summary>
	''' テーブル追加処理
	''' </summary>
	''' <param name="userContext">コンテキスト情報</param>
	''' <param name="convertKbn">コンバート区分</param>
	''' <param name="convertedData">集計データ2019用</param>
	''' <param name="connection">SqlConnection</param>
	''' <param name="transaction">SqlTransaction</param>
	''' <remarks></remarks>
	Protected Overrides Sub AddTables(ByVal userContext As UserContextData, ByVal convertKbn As Boolean, ByVal convertedData As DataSet, _
	  ByVal connection As SqlClient.SqlConnection, ByVal transaction As SqlClient.SqlTransaction)

		' ConvertHtsB06x10Meisai2 builds the new table and also clears moved values in
		' M_HtsB06x10Meisai2019, which is already in convertedData.
		convertedData.Tables.Add(Me.ConvertHtsB06x10Meisai2(userContext, convertedData))

	End Sub

	''' <summary>
	''' テーブル削除処理(不要テーブル)
	''' </summary>
	''' <param name="userContext">コンテキスト情報</param>
	''' <param name="convertKbn">コンバート区分</param>
	''' <param name="convertedData">集計データ2019用</param>
	''' <param name="connection">SqlConnection</param>
	''' <param name="transaction">SqlTransaction</param>
	''' <remarks></remarks>
	Protected Overrides Sub RemoveTables(ByVal userContext As UserContextData, ByVal convertKbn As Boolean, ByVal convertedData As DataSet, _
	  ByVal connection As SqlClient.SqlConnection, ByVal transaction As SqlClient.SqlTransaction)

		'B01新定義の為削除
		convertedData.Tables.Remove("M_HtsB01x01x2019")
		' DataTableCollection.Remove throws ArgumentException when the name is absent, so each
		' table removed here must be in convertedData. The B01 values remain in M_HtsB01x2019.
		convertedData.Tables.Remove("M_HtsB01x02x2019")
		'B06x19f
		convertedData.Tables.Remove("M_HtsB06x19x2019")
		' M_HtsB06x19x2018 and M_HtsB06x19f2018 have no rename case, so the names used here are
		' the ones ReplaceVersion gave them in ConvertTables. The same holds for
		' M_HtsB06x23xf1x2019, a table distinct from the renamed B06x23 and B06x25 tables.
		convertedData.Tables.Remove("M_HtsB06x19f2019")
		'B06x23xf
		convertedData.Tables.Remove("M_HtsB06x23xf1x2019")

		'M_HtsChokaKoseigakuMeisaiMeisai2019（変換用テーブル）
		convertedData.Tables.Remove("M_HtsChokaKoseigakuMeisaiMeisai2019")

	End Sub

	''' <summary>
	''' Version2019変換処理（最新テーブルから最新TBLへ変換時）
	''' </summary>
	''' <param name="userContext">コンテキスト情報</param>
	''' <param name="originalData">元データ</param>
	''' <param name="convertKbn">コンバート区分</param>
	''' <param name="connection">SqlConnection</param>
	''' <param name="transaction">SqlTransaction</param>
	''' <param name="oldVerUpdateFlg">旧テーブル項目を見込額，実額共に参照する仕様へ変更するため</param>
	''' <returns></returns>
	Protected Overrides Function Convert2(ByVal userContext As UserContextData, ByVal originalData As DataSet, _
	  ByVal convertKbn As Boolean, ByVal connection As SqlClient.SqlConnection, ByVal transaction As SqlClient.SqlTransaction, ByVal oldVerUpdateFlg As Boolean) As DataSet

		' Holds either the caller's own DataSet or a new redefined one. ConvertFrom1To2 then
		' copies each table again, so the returned set never shares table objects with
		' originalData.
		Dim reDefData As DataSet
		' An already redefined set, marked by NofuNewYoshikiSelectKbn in
		' M_HtsChihoBasicInfo2019, must skip redefinition. AddColumn would otherwise call
		' Columns.Add for columns that exist, and DataColumnCollection throws on a duplicate
		' name. Only this one table is checked as the marker for every added column. When
		' oldVerUpdateFlg is False, redefinition always runs, so the input must not yet carry
		' any of the added columns.
		If oldVerUpdateFlg AndAlso originalData.Tables("M_HtsChihoBasicInfo2019").Columns.Contains("NofuNewYoshikiSelectKbn") Then
			'表示項目利用している場合は最新に移行済み、値を使っていかないと過去実額の切り替えの値が消える為スルー
			reDefData = originalData
		Else
			'１次定義のデータの場合は定義情報を再生成し、データ再設定
			reDefData = Me.ReDefineTableFrom1To2(originalData)
		End If

		' Both branches end here, and ConvertFrom1To2 returns a new DataSet built from copied
		' tables.
		Return ConvertFrom1To2(userContext, reDefData)
	End Function

	''' <summary>
	''' M_HtsBasicInfo変換処理
	''' </summary>
	''' <param name="originalTable">集計データ2018のM_HtsBasicInfoテーブル</param>
	''' <returns>集計データ2019用のM_HtsBasicInfoテーブル</returns>
	''' <remarks></remarks>
	Private Function ConvertHtsBasicInfo(ByVal originalTable As DataTable, ByVal hasGyoseiku As Boolean) As DataTable
		' Copy brings both schema and rows, so originalData keeps its 2018 table while this copy
		' gains the new column.
		Dim convertedTable As DataTable = originalTable.Copy

		'コラムの追加
		convertedTable.Columns.Add("GyoseikuErrorFlg", GetType(Boolean))

		' Every row, not only the first, gets the stamp and the flag. The stamp written here,
		' 20190601, is not ConvertedVersion; ConvertDataHtsBasicInfoFrom1To2 writes the 20190901
		' stamp.
		For Each row As DataRow In convertedTable.Rows

			'アップデートバージョンを更新
			Me.SetValue(row, "UpdateVersion", "20190601")

			'行政区エラーフラグ設定
			Me.SetValue(row, "GyoseikuErrorFlg", hasGyoseiku)

		Next

		Return convertedTable

	End Function

	''' <summary>
	''' M_HtsB010Common変換処理
	''' </summary>
	''' <param name="userContext">コンテキスト情報</param>
	''' <param name="originalTable">集計データ2018のM_HtsB010Commonテーブル</param>
	''' <returns>集計データ2019用のM_HtsB010Commonテーブル</returns>
	''' <remarks></remarks>
	Private Function ConvertHtsB010Common(ByVal userContext As UserContextData, ByVal originalTable As DataTable) As DataTable

		' Working copy. The two responsible-person columns are removed from it before the two Kbn
		' columns are added.
		Dim convertedTable As DataTable = originalTable.Copy

		'削除するコラム
		Dim removedColumnName As New HtsConvertBase.RemovedColumnCollection

		removedColumnName.Add("KokunaiGensenJigyoSekininshaFurigana")
		removedColumnName.Add("KokunaiGensenJigyoSekininshaName")


		' RemoveColumns acts on the copy only, so the 2018 table in originalData keeps both
		' columns.
		Me.RemoveColumns(convertedTable, removedColumnName)

		'コラムの追加
		convertedTable.Columns.Add("NofushoZeimushoNumberKbn", GetType(Boolean))
		' Both new flags start as DBNull and are filled row by row in the loop below.
		convertedTable.Columns.Add("ChihoNofushoZeimushoNumberKbn", GetType(Boolean))

		'税務署名称と税務署番号から税務署のマスタデータをチェックする
		Dim zeimushoLogic As New FwkCmmZeimushoLogic
		' Holds one result at a time: first the national check, then the local check of the same
		' row.
		Dim zeimushoNumberKbn As Boolean

		' Both the national and the local flag come from the master check on name, number and
		' NameKbn, and fill the two columns added above.
		For Each row As DataRow In convertedTable.Rows
			'国税
			zeimushoNumberKbn = zeimushoLogic.GetZeimushoNumberKbn(userContext, NStr(row.Item("NofushoZeimushoName")), NStr(row.Item("NofushoZeimushoNumber")), NBool(row.Item("NofushoZeimushoNameKbn")))
			' The name and number go through NStr and the name flag through NBool, so the master
			' check receives those converted values rather than the raw cells.
			Me.SetValue(row, "NofushoZeimushoNumberKbn", zeimushoNumberKbn)

			'地方
			zeimushoNumberKbn = zeimushoLogic.GetZeimushoNumberKbn(userContext, NStr(row.Item("ChihoNofushoZeimushoName")), NStr(row.Item("ChihoNofushoZeimushoNumber")), NBool(row.Item("ChihoNofushoZeimushoNameKbn")))
			' The local-tax check is separate from the national one, so a row can get True in one
			' column and False in the other.
			Me.SetValue(row, "ChihoNofushoZeimushoNumberKbn", zeimushoNumberKbn)
		Next

		zeimushoLogic = Nothing

		Return convertedTable

	End Function

	''' <summary> 
	''' M_HtsB01テーブル作成処理
	''' </summary>
	''' <param name="userContext">コンテキスト情報</param>
	''' <param name="ds">集計データ2019</param>
	''' <param name="convertConditionData">コンバート元データ</param>
	''' <remarks></remarks>
	Private Function ConvertHtsB01(ByVal userContext As UserContextData, ByVal ds As DataSet, ByVal convertConditionData As DataSet) As DataSet

		'M_HtsB01の定義を追加
		ds.Tables.Add(Me.AddTableHtsB01)

		' M_HtsB01x2019 was added just above, so running this method twice on the same set throws
		' DuplicateNameException at that Add.
		Dim dr2019 As DataRow
		Dim dr2018B01x01 As DataRow
		Dim dr2018B01x02 As DataRow

		' Only the first row of each source table is read, and exactly one M_HtsB01x2019 row
		' is written. An empty source throws here.
		Dim drBasicInfo2018 As DataRow = convertConditionData.Tables("M_HtsBasicInfo2018").Rows(0)
		' Both source rows are fetched even though each branch uses only one of them, so both
		' tables need at least one row whatever HojinKbn holds.
		dr2018B01x01 = convertConditionData.Tables("M_HtsB01x01x2018").Rows(0)
		dr2018B01x02 = convertConditionData.Tables("M_HtsB01x02x2018").Rows(0)

		' NewRow gives a row with the table's schema that stays detached until Rows.Add at the
		' end. Many columns defined by AddTableHtsB01, such as ShotokuGaku, HojinZei and the Tenki
		' totals, are set in neither branch and stay DBNull.
		dr2019 = ds.Tables("M_HtsB01x2019").NewRow

		' The IDs come from the user context, not from the source rows.
		Me.SetValue(dr2019, "JimushoID", userContext.JimushoID)
		Me.SetValue(dr2019, "NaibuID", userContext.Komonsaki.NaibuID)

		'区分項目の初期値
		Me.SetValue(dr2019, "HojinZeiSpecialKojoKbn", False)
		' These defaults are what remains when HojinKbn matches neither branch. A matching branch
		' overwrites some of them from its source row.
		Me.SetValue(dr2019, "ForeignZeiKbn", False)
		Me.SetValue(dr2019, "ShotokuZeiKampuGakuKbn", False)
		Me.SetValue(dr2019, "KampuSeikyuZeiSotoKbn", False)
		Me.SetValue(dr2019, "ChihoForeignZeiKbn", False)
		Me.SetValue(dr2019, "ChihoChukanHojinZeiKbn", False)
		Me.SetValue(dr2019, "ChihoKampuZeiSotoKbn", False)
		Me.SetValue(dr2019, "ChushoUnderRateKbn", False)
		Me.SetValue(dr2019, "TokureiOverBillionRateKbn", False)
		Me.SetValue(dr2019, "OtherShotokuRateKbn", False)
		Me.SetValue(dr2019, "ChihoShotokuHojinRateJiyoKbn", False)
		Me.SetValue(dr2019, "ChihoRyuhoHojinRateJiyoKbn", False)
		Me.SetValue(dr2019, "ShuseiNofuZeiKbn", False)
		Me.SetValue(dr2019, "ChihoShuseiNofuZeiJiyoKbn", False)

		' HojinKbn "0" or "4", or "1" with either Koeki flag set, takes its values from
		' B01x01. "2" or "3", or "1" with both flags clear, takes them from B01x02. The two
		' tests never overlap. Any other value writes only the IDs and the False defaults,
		' leaving every amount DBNull.
		If NStr(drBasicInfo2018.Item("HojinKbn")).Equals("0") OrElse NStr(drBasicInfo2018.Item("HojinKbn")).Equals("4") _
		 OrElse (NStr(drBasicInfo2018.Item("HojinKbn")).Equals("1") AndAlso (NBool(drBasicInfo2018.Item("KoekiHojinKoekiShadanKbn")) OrElse NBool(drBasicInfo2018.Item("KoekiHojinIppanShadanKbn")))) Then

			'M_HtsB01x01の項目から値を設定
			Me.SetValue(dr2019, "HojinZeiSpecialKojo", dr2018B01x01.Item("HojinZeiSpecialKojo"))
			' Each target here takes the same-named column of the B01x01 row. This branch fills
			' ShotokuZeiKampuGaku, ShuseiKazeiRyuhoGaku, ChihoChukanHojinZei,
			' ChihoShuseiRyuhoHojinZeiJiyo and ChihoShuseiChukanKampuJiyo, which the B01x02 branch
			' does not.
			Me.SetValue(dr2019, "HojinZeiSpecialKojoKbn", dr2018B01x01.Item("HojinZeiSpecialKojoKbn"))
			Me.SetValue(dr2019, "SpecialKojoKasanGaku", dr2018B01x01.Item("SpecialKojoKasanGaku"))
			Me.SetValue(dr2019, "KazeiTochiRiekiGaku", dr2018B01x01.Item("KazeiTochiRiekiGaku"))
			Me.SetValue(dr2019, "HojinZeiTotalSoto", dr2018B01x01.Item("HojinZeiTotalSoto"))
			Me.SetValue(dr2019, "ForeignShotokuKojoGaku", dr2018B01x01.Item("ForeignShotokuKojoGaku"))
			Me.SetValue(dr2019, "KasoKeiriKojoZei", dr2018B01x01.Item("KasoKeiriKojoZei"))
			Me.SetValue(dr2019, "ShotokuZeiKampuGaku", dr2018B01x01.Item("ShotokuZeiKampuGaku"))
			Me.SetValue(dr2019, "ShotokuZeiKampuGakuKbn", dr2018B01x01.Item("ShotokuZeiKampuGakuKbn"))
			Me.SetValue(dr2019, "KampuSeikyuZeiSoto", dr2018B01x01.Item("KampuSeikyuZeiSoto"))
			Me.SetValue(dr2019, "KampuSeikyuZeiSotoKbn", dr2018B01x01.Item("KampuSeikyuZeiSotoKbn"))
			Me.SetValue(dr2019, "KampuSeikyuZei", dr2018B01x01.Item("KampuSeikyuZei"))
			Me.SetValue(dr2019, "ShuseiShotokuGaku", dr2018B01x01.Item("ShuseiShotokuGaku"))
			Me.SetValue(dr2019, "ShuseiKazeiTochiRieki", dr2018B01x01.Item("ShuseiKazeiTochiRieki"))
			Me.SetValue(dr2019, "ShuseiKazeiRyuhoGaku", dr2018B01x01.Item("ShuseiKazeiRyuhoGaku"))
			Me.SetValue(dr2019, "ShuseiHojinZei", dr2018B01x01.Item("ShuseiHojinZei"))
			Me.SetValue(dr2019, "ShuseiKampuGakuSoto", dr2018B01x01.Item("ShuseiKampuGakuSoto"))
			Me.SetValue(dr2019, "ShuseiKampuGaku", dr2018B01x01.Item("ShuseiKampuGaku"))
			Me.SetValue(dr2019, "ShuseiNofuZei", dr2018B01x01.Item("ShuseiNofuZei"))
			Me.SetValue(dr2019, "ShuseiNofuZeiKbn", dr2018B01x01.Item("ShuseiNofuZeiKbn"))
			Me.SetValue(dr2019, "ChihoForeignShotokuKojoGaku", dr2018B01x01.Item("ChihoForeignShotokuKojoGaku"))
			Me.SetValue(dr2019, "ChihoForeignZei", dr2018B01x01.Item("ChihoForeignZei"))
			Me.SetValue(dr2019, "ChihoForeignZeiKbn", dr2018B01x01.Item("ChihoForeignZeiKbn"))
			Me.SetValue(dr2019, "ChihoKasoKeiriKojoZei", dr2018B01x01.Item("ChihoKasoKeiriKojoZei"))
			Me.SetValue(dr2019, "ChihoChukanHojinZei", dr2018B01x01.Item("ChihoChukanHojinZei"))
			Me.SetValue(dr2019, "ChihoChukanHojinZeiKbn", dr2018B01x01.Item("ChihoChukanHojinZeiKbn"))
			Me.SetValue(dr2019, "ChihoKampuZeiSoto", dr2018B01x01.Item("ChihoKampuZeiSoto"))
			Me.SetValue(dr2019, "ChihoKampuZeiSotoKbn", dr2018B01x01.Item("ChihoKampuZeiSotoKbn"))
			Me.SetValue(dr2019, "MaeKessonTokiKojoGaku", dr2018B01x01.Item("MaeKessonTokiKojoGaku"))
			Me.SetValue(dr2019, "MaeYokukiKurikoshiKesson", dr2018B01x01.Item("MaeYokukiKurikoshiKesson"))
			Me.SetValue(dr2019, "ChihoShuseiHojinZeiJiyo", dr2018B01x01.Item("ChihoShuseiHojinZeiJiyo"))
			Me.SetValue(dr2019, "ChihoShuseiRyuhoHojinZeiJiyo", dr2018B01x01.Item("ChihoShuseiRyuhoHojinZeiJiyo"))
			Me.SetValue(dr2019, "ChihoShuseiKakuteiHojinZeiJiyo", dr2018B01x01.Item("ChihoShuseiKakuteiHojinZeiJiyo"))
			Me.SetValue(dr2019, "ChihoShuseiChukanKampuJiyo", dr2018B01x01.Item("ChihoShuseiChukanKampuJiyo"))
			Me.SetValue(dr2019, "ChihoShuseiKampuJiyo", dr2018B01x01.Item("ChihoShuseiKampuJiyo"))
			Me.SetValue(dr2019, "ChihoShuseiNofuZeiJiyo", dr2018B01x01.Item("ChihoShuseiNofuZeiJiyo"))
			Me.SetValue(dr2019, "ChihoShuseiNofuZeiJiyoKbn", dr2018B01x01.Item("ChihoShuseiNofuZeiJiyoKbn"))
			Me.SetValue(dr2019, "TochiJotoZei32", dr2018B01x01.Item("TochiJotoZei32"))
			Me.SetValue(dr2019, "TochiJotoZei322", dr2018B01x01.Item("TochiJotoZei322"))
			Me.SetValue(dr2019, "TochiJotoZei33", dr2018B01x01.Item("TochiJotoZei33"))
			Me.SetValue(dr2019, "ForeignZei", dr2018B01x01.Item("ForeignZei"))
			Me.SetValue(dr2019, "ForeignZeiKbn", dr2018B01x01.Item("ForeignZeiKbn"))

		ElseIf NStr(drBasicInfo2018.Item("HojinKbn")).Equals("2") OrElse NStr(drBasicInfo2018.Item("HojinKbn")).Equals("3") _
		 OrElse (NStr(drBasicInfo2018.Item("HojinKbn")).Equals("1") AndAlso Not NBool(drBasicInfo2018.Item("KoekiHojinKoekiShadanKbn")) AndAlso Not NBool(drBasicInfo2018.Item("KoekiHojinIppanShadanKbn"))) Then

			'M_HtsB01x02の項目から値を設定
			Me.SetValue(dr2019, "HojinZeiSpecialKojo", dr2018B01x02.Item("HojinZeiSpecialKojo"))
			' This branch fills ChihoKampuZei, which the B01x01 branch does not. It leaves
			' ShotokuZeiKampuGaku, ShuseiKazeiRyuhoGaku and ChihoChukanHojinZei unset, and their
			' Kbn partners keep the False default set above.
			Me.SetValue(dr2019, "HojinZeiSpecialKojoKbn", dr2018B01x02.Item("HojinZeiSpecialKojoKbn"))
			Me.SetValue(dr2019, "SpecialKojoKasanGaku", dr2018B01x02.Item("SpecialKojoKasanGaku"))
			Me.SetValue(dr2019, "KazeiTochiRiekiGaku", dr2018B01x02.Item("KazeiTochiRiekiGaku"))
			Me.SetValue(dr2019, "HojinZeiTotalSoto", dr2018B01x02.Item("HojinZeiTotalSoto"))
			Me.SetValue(dr2019, "ForeignShotokuKojoGaku", dr2018B01x02.Item("ForeignShotokuKojoGaku"))
			Me.SetValue(dr2019, "KasoKeiriKojoZei", dr2018B01x02.Item("KasoKeiriKojoZei"))
			Me.SetValue(dr2019, "KampuSeikyuZeiSoto", dr2018B01x02.Item("KampuSeikyuZeiSoto"))
			Me.SetValue(dr2019, "KampuSeikyuZeiSotoKbn", dr2018B01x02.Item("KampuSeikyuZeiSotoKbn"))
			Me.SetValue(dr2019, "KampuSeikyuZei", dr2018B01x02.Item("KampuSeikyuZei"))
			Me.SetValue(dr2019, "ShuseiShotokuGaku", dr2018B01x02.Item("ShuseiShotokuGaku"))
			Me.SetValue(dr2019, "ShuseiKazeiTochiRieki", dr2018B01x02.Item("ShuseiKazeiTochiRieki"))
			Me.SetValue(dr2019, "ShuseiHojinZei", dr2018B01x02.Item("ShuseiHojinZei"))
			Me.SetValue(dr2019, "ShuseiKampuGakuSoto", dr2018B01x02.Item("ShuseiKampuGakuSoto"))
			Me.SetValue(dr2019, "ShuseiKampuGaku", dr2018B01x02.Item("ShuseiKampuGaku"))
			Me.SetValue(dr2019, "ShuseiNofuZei", dr2018B01x02.Item("ShuseiNofuZei"))
			Me.SetValue(dr2019, "ShuseiNofuZeiKbn", dr2018B01x02.Item("ShuseiNofuZeikbn"))
			Me.SetValue(dr2019, "ChihoForeignShotokuKojoGaku", dr2018B01x02.Item("ChihoForeignShotokuKojoGaku"))
			Me.SetValue(dr2019, "ChihoForeignZei", dr2018B01x02.Item("ChihoForeignZei"))
			Me.SetValue(dr2019, "ChihoForeignZeiKbn", dr2018B01x02.Item("ChihoForeignZeiKbn"))
			Me.SetValue(dr2019, "ChihoKasoKeiriKojoZei", dr2018B01x02.Item("ChihoKasoKeiriKojoZei"))
			Me.SetValue(dr2019, "ChihoKampuZeiSoto", dr2018B01x02.Item("ChihoKampuZeiSoto"))
			Me.SetValue(dr2019, "ChihoKampuZeiSotoKbn", dr2018B01x02.Item("ChihoKampuZeiSotoKbn"))
			Me.SetValue(dr2019, "ChihoKampuZei", dr2018B01x02.Item("ChihoKampuZei"))
			Me.SetValue(dr2019, "MaeKessonTokiKojoGaku", dr2018B01x02.Item("MaeKessonTokiKojoGaku"))
			Me.SetValue(dr2019, "MaeYokukiKurikoshiKesson", dr2018B01x02.Item("MaeYokukiKurikoshiKesson"))
			' In B01x02 several source columns have names other than their targets. For
			' example, ChihoShuseiKazeiHojinZeiJiyo feeds ChihoShuseiHojinZeiJiyo, and
			' ChihoShuseiKampuZeiJiyo feeds ChihoShuseiKampuJiyo.
			Me.SetValue(dr2019, "ChihoShuseiHojinZeiJiyo", dr2018B01x02.Item("ChihoShuseiKazeiHojinZeiJiyo"))
			Me.SetValue(dr2019, "ChihoShuseiKakuteiHojinZeiJiyo", dr2018B01x02.Item("ChihoShuseiKakuteiHojinZeiJiyo"))
			Me.SetValue(dr2019, "ChihoShuseiKampuJiyo", dr2018B01x02.Item("ChihoShuseiKampuZeiJiyo"))
			Me.SetValue(dr2019, "ChihoShuseiNofuZeiJiyo", dr2018B01x02.Item("ChihoShuseiNofuZei"))
			Me.SetValue(dr2019, "ChihoShuseiNofuZeiJiyoKbn", dr2018B01x02.Item("ChihoShuseiNofuZeiKbn"))
			Me.SetValue(dr2019, "TochiJotoZei32", dr2018B01x02.Item("TochiJotoZei32"))
			Me.SetValue(dr2019, "TochiJotoZei322", dr2018B01x02.Item("TochiJotoZei322"))
			Me.SetValue(dr2019, "TochiJotoZei33", dr2018B01x02.Item("TochiJotoZei33"))
			Me.SetValue(dr2019, "ForeignZei", dr2018B01x02.Item("ForeignZei"))
			Me.SetValue(dr2019, "ForeignZeiKbn", dr2018B01x02.Item("ForeignZeiKbn"))

		End If

		'行追加
		ds.Tables("M_HtsB01x2019").Rows.Add(dr2019)

		' Returns the same DataSet it was given. ConvertTables ignores the result, because the new
		' table has already been added to ds.
		Return ds

	End Function

	''' <summary>
	''' M_HtsB03x01テーブル変換処理
	''' </summary>
	''' <param name="userContext">コンテキスト情報</param>
	''' <param name="originalTable">集計データ2018のM_HtsB03x01テーブル</param>
	''' <returns>集計データ2019用のM_HtsB03x01テーブル</returns>
	''' <remarks></remarks>
	Private Function ConvertHtsB03x01(ByVal userContext As UserContextData, ByVal originalTable As DataTable) As DataTable
		' Copy of the 2018 table. The new Decimal column is added but never filled, so it stays
		' DBNull.
		Dim convertedTable As DataTable = originalTable.Copy

		'コラムの追加
		convertedTable.Columns.Add("ShotokuHigappeiKessonkinSannyuGaku", GetType(Decimal))

		' Every row's TokiJuminZeiRate is overwritten, whatever it held in 2018; only the
		' fiscal-year start decides the value.
		For Each row As DataRow In convertedTable.Rows
			'事業年度開始日が2019/10/1以降の場合は10.4、それ以外は16.3
			If DateValue("2019/10/1") <= userContext.Komonsaki.FromJigyoNendo Then
				' Example: a year starting 2019-10-01 gets 10.4 and one starting 2019-09-30 gets
				' 16.3. The test reads the context and not the row, so all rows of the table get
				' the same rate.
				Me.SetValue(row, "TokiJuminZeiRate", 10.4D)
			Else
				Me.SetValue(row, "TokiJuminZeiRate", 16.3D)
			End If
		Next

		Return convertedTable

	End Function

	''' <summary>
	''' M_HtsB04テーブル変換処理
	''' </summary>
	''' <param name="originalTable">集計データ2018のM_HtsB04テーブル</param>
	''' <param name="convertConditionData"></param>
	''' <returns>集計データ2019用のM_HtsB04テーブル</returns>
	''' <remarks></remarks>
	Private Function ConvertHtsB04(ByVal originalTable As DataTable, ByVal convertConditionData As DataSet) As DataTable
		' Working copy. The ten old columns listed below are still present during the loop and are
		' dropped only after it.
		Dim convertedTable As DataTable = originalTable.Copy
		' One B06x02 row supplies the same amount to every B04 row; an empty source throws
		' here.
		Dim dr2018B06x02 As DataRow = convertConditionData.Tables("M_HtsB06x02x2018").Rows(0)

		'新規追加
		convertedTable.Columns.Add("HigappeiKessonkinSannyuSogaku", GetType(Decimal))
		convertedTable.Columns.Add("HigappeiKessonkinSannyuShagaiKingaku", GetType(Decimal))
		convertedTable.Columns.Add("OkinawaSpecialKokusaiSenryakuSonkinEkikinSogaku", GetType(Decimal))
		convertedTable.Columns.Add("OkinawaSpecialKokusaiSenryakuSonkinEkikinShagaiKingaku", GetType(Decimal))
		convertedTable.Columns.Add("KansaiChubuSaitoshiJumbiKinSonkinsannyuSogaku", GetType(Decimal))
		convertedTable.Columns.Add("KansaiChubuSaitoshiJumbiKinSonkinsannyuRyuho", GetType(Decimal))

		' Merged amounts are summed from the old columns before those are removed below. For
		' example, Okinawa 100 plus Kokusai 50 gives 150, and the three Ryuho amounts 10, 20
		' and 30 give 60. The matching Sogaku columns are added but not filled.
		For Each dataRow As DataRow In convertedTable.Rows
			Me.SetValue(dataRow, "HigappeiKessonkinSannyuShagaiKingaku", dr2018B06x02.Item("HiGappeiKessonKinSonkinSannyugaku"))
			Me.SetValue(dataRow, "OkinawaSpecialKokusaiSenryakuSonkinEkikinShagaiKingaku", NDec(dataRow.Item("OkinawaSpecialKojoShagaiKingaku")) + NDec(dataRow.Item("KokusaiSenryakuSonkinEkikinShagaiKingaku")))
			Me.SetValue(dataRow, "KansaiChubuSaitoshiJumbiKinSonkinsannyuRyuho", NDec(dataRow.Item("KukoSeibiJumbiKinSonkinsannyuRyuho")) + NDec(dataRow.Item("ChubuKukoSeibiJumbiKinSonkinsannyuRyuho")) + NDec(dataRow.Item("SaitoshiJumbiKinSonkinsannyuRyuho")))
		Next

		'削除するコラム
		Dim removedColumnName As New HtsConvertBase.RemovedColumnCollection

		' Both the Sogaku and the Shagai or Ryuho column of each old item are removed. The Sogaku
		' ones are never read in the loop, so their values are not carried into 2019.
		removedColumnName.Add("OkinawaSpecialKojoSogaku")
		removedColumnName.Add("OkinawaSpecialKojoShagaiKingaku")
		removedColumnName.Add("KokusaiSenryakuSonkinEkikinSogaku")
		removedColumnName.Add("KokusaiSenryakuSonkinEkikinShagaiKingaku")
		removedColumnName.Add("KukoSeibiJumbiKinSonkinsannyuSogaku")
		removedColumnName.Add("KukoSeibiJumbiKinSonkinsannyuRyuho")
		removedColumnName.Add("ChubuKukoSeibiJumbiKinSonkinsannyuSogaku")
		removedColumnName.Add("ChubuKukoSeibiJumbiKinSonkinsannyuRyuho")
		removedColumnName.Add("SaitoshiJumbiKinSonkinsannyuSogaku")
		removedColumnName.Add("SaitoshiJumbiKinSonkinsannyuRyuho")

		' Removal has to follow the loop, which reads five of these columns for the merged sums.
		Me.RemoveColumns(convertedTable, removedColumnName)

		Return convertedTable

	End Function

	''' <summary>
	''' M_HtsB06x02テーブル変換処理
	''' </summary>
	''' <param name="originalTable">集計データ2018のM_HtsB06x02テーブル</param>
	''' <returns>集計データ2019用のM_HtsB06x02テーブル</returns>
	''' <remarks></remarks>
	Private Function ConvertHtsB06x02(ByVal originalTable As DataTable) As DataTable
		Dim convertedTable As DataTable = originalTable.Copy

		'新規追加
		convertedTable.Columns.Add("TokiHojinzeigakuKbn", GetType(Boolean))
		convertedTable.Columns.Add("ChihoChihoHojinZeiKbn", GetType(Boolean))

		'デフォルトチェックOFFにする
		For Each row As DataRow In convertedTable.Rows
			' Because False is written on every row, neither new flag is left DBNull in the
			' converted table.
			Me.SetValue(row, "TokiHojinzeigakuKbn", False)
			Me.SetValue(row, "ChihoChihoHojinZeiKbn", False)
		Next

		Return convertedTable

	End Function

	''' <summary>
	''' M_HtsB06x03テーブル変換処理
	''' </summary>
	''' <param name="originalTable">集計データ2018のM_HtsB06x03テーブル</param>
	''' <returns>集計データ2019用のM_HtsB06x03テーブル</returns>
	''' <remarks></remarks>
	Private Function ConvertHtsB06x03(ByVal originalTable As DataTable) As DataTable
		Dim convertedTable As DataTable = originalTable.Copy

		'新規追加
		'表示制御の為、未転記
		convertedTable.Columns.Add("KojoGendogakuDofukenZeiritsu", GetType(Decimal))
		convertedTable.Columns.Add("KojoGendogakuShichosonZeiritsu", GetType(Decimal))

		' Both new rates stay DBNull in every row, and the rest of the table is unchanged.
		Return convertedTable

	End Function

	''' <summary>
	''' M_HtsTokubetsuKojoMeisaiテーブル変換処理
	''' </summary>
	''' <param name="originalTable">集計データ2018のM_HtsTokubetsuKojoMeisaiテーブル</param>
	''' <returns>集計データ2019用のM_HtsTokubetsuKojoMeisaiテーブル</returns>
	''' <remarks></remarks>
	Private Function ConvertHtsTokubetsuKojoMeisai(ByVal originalTable As DataTable) As DataTable

		' One removal list serves the whole method. It is filled only after the copy loop, so
		' every old column can still be read during that loop.
		Dim convertedTable As DataTable = originalTable.Copy
		Dim removedColumnName As New HtsConvertBase.RemovedColumnCollection

		'新規追加
		convertedTable.Columns.Add("ShikenkenkyuhiKanogakuToki", GetType(Decimal))
		convertedTable.Columns.Add("ShikenkenkyuhiChokaKoseigakuToki", GetType(Decimal))
		convertedTable.Columns.Add("ChushoShikenkenkyuhiKojoKanogakuToki", GetType(Decimal))
		convertedTable.Columns.Add("ChushoShikenkenkyuhiChokaKoseigakuToki", GetType(Decimal))
		convertedTable.Columns.Add("SpecialShikenkenkyuhiKojoKanogakuToki", GetType(Decimal))
		convertedTable.Columns.Add("SpecialShikenkenkyuhiChokaKoseigakuToki", GetType(Decimal))
		convertedTable.Columns.Add("HeikinUriageShikenkenkyuhiKojoKanogakuToki", GetType(Decimal))
		convertedTable.Columns.Add("HeikinUriageShikenkenkyuhiChokaKoseigakuToki", GetType(Decimal))
		convertedTable.Columns.Add("EnergySetsubiKojoKanogakuZenkiKei", GetType(Decimal))
		convertedTable.Columns.Add("EnergySetsubiChokaKoseigakuZenkiKei", GetType(Decimal))
		convertedTable.Columns.Add("EnergySetsubiKojoKanogakuToki", GetType(Decimal))
		convertedTable.Columns.Add("EnergySetsubiChokaKoseigakuToki", GetType(Decimal))
		convertedTable.Columns.Add("KodoShoEnergySetsubiKojoKanogakuToki", GetType(Decimal))
		convertedTable.Columns.Add("KodoShoEnergySetsubiChokaKoseigakuToki", GetType(Decimal))
		convertedTable.Columns.Add("ChushoKikaishutokuKojoKanogakuZenkiKei", GetType(Decimal))
		convertedTable.Columns.Add("ChushoKikaishutokuChokaKoseigakuZenkiKei", GetType(Decimal))
		convertedTable.Columns.Add("ChushoKikaishutokuKojoKanogakuToki", GetType(Decimal))
		convertedTable.Columns.Add("ChushoKikaishutokuChokaKoseigakuToki", GetType(Decimal))
		convertedTable.Columns.Add("OkinawaKikaishutokuKojoKanogakuZenkiKei", GetType(Decimal))
		convertedTable.Columns.Add("OkinawaKikaishutokuChokaKoseigakuZenkiKei", GetType(Decimal))
		convertedTable.Columns.Add("OkinawaKikaishutokuKojoKanogakuToki", GetType(Decimal))
		convertedTable.Columns.Add("OkinawaKikaishutokuChokaKoseigakuToki", GetType(Decimal))
		convertedTable.Columns.Add("KokkasenryakuKikaishutokuKojoKanogakuToki", GetType(Decimal))
		convertedTable.Columns.Add("KokkasenryakuKikaishutokuChokaKoseigakuToki", GetType(Decimal))
		convertedTable.Columns.Add("KokusaisenryakuSpecialKikaishutokuKojoKanogakuToki", GetType(Decimal))
		convertedTable.Columns.Add("KokusaisenryakuSpecialKikaishutokuChokaKoseigakuToki", GetType(Decimal))
		convertedTable.Columns.Add("ChiikiKeizaiKikaishutokuKojoKanogakuToki", GetType(Decimal))
		convertedTable.Columns.Add("ChiikiKeizaiKikaishutokuChokaKoseigakuToki", GetType(Decimal))
		convertedTable.Columns.Add("ChiikiKatsuryokuTatemonoShutokuKojoKanogakuToki", GetType(Decimal))
		convertedTable.Columns.Add("ChiikiKatsuryokuTatemonoShutokuChokaKoseigakuToki", GetType(Decimal))
		convertedTable.Columns.Add("ChiikiKatsuryokuKoyozokaKojoKanogakuToki", GetType(Decimal))
		convertedTable.Columns.Add("ChiikiKatsuryokuKoyozokaChokaKoseigakuToki", GetType(Decimal))
		convertedTable.Columns.Add("ChiikiKatsuryokuKoyozokaKojoKanogakuSpecialToki", GetType(Decimal))
		convertedTable.Columns.Add("ChiikiKatsuryokuKoyozokaChokaKoseigakuSpecialToki", GetType(Decimal))
		convertedTable.Columns.Add("NinteiKokyoKifuKojoKanogakuToki", GetType(Decimal))
		convertedTable.Columns.Add("NinteiKokyoKifuChokaKoseigakuToki", GetType(Decimal))
		convertedTable.Columns.Add("TokuteiChushoKeieiKaizenKojoKanogakuZenkiKei", GetType(Decimal))
		convertedTable.Columns.Add("TokuteiChushoKeieiKaizenChokaKoseigakuZenkiKei", GetType(Decimal))
		convertedTable.Columns.Add("TokuteiChushoKeieiKaizenKojoKanogakuToki", GetType(Decimal))
		convertedTable.Columns.Add("TokuteiChushoKeieiKaizenChokaKoseigakuToki", GetType(Decimal))
		convertedTable.Columns.Add("ChushoTokuteiKeieiKojoKojoKanogakuZenkiKei", GetType(Decimal))
		convertedTable.Columns.Add("ChushoTokuteiKeieiKojoChokaKoseigakuZenkiKei", GetType(Decimal))
		convertedTable.Columns.Add("ChushoTokuteiKeieiKojoKojoKanogakuToki", GetType(Decimal))
		convertedTable.Columns.Add("ChushoTokuteiKeieiKojoKojoKanogakuTokiKbn", GetType(Boolean))
		convertedTable.Columns.Add("ChushoTokuteiKeieiKojoChokaKoseigakuToki", GetType(Decimal))
		convertedTable.Columns.Add("KyuyoHikiageKojoKanogakuToki", GetType(Decimal))
		convertedTable.Columns.Add("KyuyoHikiageChokaKoseigakuToki", GetType(Decimal))
		convertedTable.Columns.Add("ChushoKyuyoHikiageKojoKanogakuToki", GetType(Decimal))
		convertedTable.Columns.Add("ChushoKyuyoHikiageKojoKanogakuTokiKbn", GetType(Boolean))
		convertedTable.Columns.Add("ChushoKyuyoHikiageChokaKoseigakuToki", GetType(Decimal))
		convertedTable.Columns.Add("KakushinJohosangyoKojoKanogakuToki", GetType(Decimal))
		convertedTable.Columns.Add("KakushinJohosangyoChokaKoseigakuToki", GetType(Decimal))
		convertedTable.Columns.Add("FukkoSangyoKikaiShutokuKojoKanogakuZenkiKei", GetType(Decimal))
		convertedTable.Columns.Add("FukkoSangyoKikaiShutokuChokaKoseigakuZenkiKei", GetType(Decimal))
		convertedTable.Columns.Add("FukkoSangyoKikaiShutokuKojoKanogakuToki", GetType(Decimal))
		convertedTable.Columns.Add("FukkoSangyoKikaiShutokuChokaKoseigakuToki", GetType(Decimal))
		convertedTable.Columns.Add("FukkoSangyoKoyoKojoKanogakuToki", GetType(Decimal))
		convertedTable.Columns.Add("FukkoSangyoKoyoChokaKoseigakuToki", GetType(Decimal))

		'名称変更項目
		For Each row As DataRow In convertedTable.Rows
			' Each old numbered item maps to a named one, for example Dai1go to Shikenkenkyuhi and
			' Dai4go to HeikinUriageShikenkenkyuhi. Values are copied unchanged, so
			' Dai1goKojoKanogakuToki 500 becomes ShikenkenkyuhiKanogakuToki 500.
			Me.SetValue(row, "ShikenkenkyuhiKanogakuToki", row.Item("Dai1goKojoKanogakuToki"))
			Me.SetValue(row, "ShikenkenkyuhiChokaKoseigakuToki", row.Item("Dai1goChokaKoseigakuToki"))
			Me.SetValue(row, "ChushoShikenkenkyuhiKojoKanogakuToki", row.Item("Dai2goKojoKanogakuToki"))
			Me.SetValue(row, "ChushoShikenkenkyuhiChokaKoseigakuToki", row.Item("Dai2goChokaKoseigakuToki"))
			Me.SetValue(row, "SpecialShikenkenkyuhiKojoKanogakuToki", row.Item("Dai3goKojoKanogakuToki"))
			Me.SetValue(row, "SpecialShikenkenkyuhiChokaKoseigakuToki", row.Item("Dai3goChokaKoseigakuToki"))
			Me.SetValue(row, "HeikinUriageShikenkenkyuhiKojoKanogakuToki", row.Item("Dai4goKojoKanogakuToki"))
			Me.SetValue(row, "HeikinUriageShikenkenkyuhiChokaKoseigakuToki", row.Item("Dai4goChokaKoseigakuToki"))
			' The Before30Dai5go figures become the plain EnergySetsubi columns, while the Dai5go
			' figures just below become the KodoShoEnergySetsubi ones.
			Me.SetValue(row, "EnergySetsubiKojoKanogakuZenkiKei", row.Item("Before30Dai5goKojoKanogakuKei"))
			Me.SetValue(row, "EnergySetsubiChokaKoseigakuZenkiKei", row.Item("Before30Dai5goChokaKoseigakuKei"))
			Me.SetValue(row, "EnergySetsubiKojoKanogakuToki", row.Item("Before30Dai5goKojoKanogakuToki"))
			Me.SetValue(row, "EnergySetsubiChokaKoseigakuToki", row.Item("Before30Dai5goChokaKoseigakuToki"))
			Me.SetValue(row, "KodoShoEnergySetsubiKojoKanogakuToki", row.Item("Dai5goKojoKanogakuToki"))
			Me.SetValue(row, "KodoShoEnergySetsubiChokaKoseigakuToki", row.Item("Dai5goChokaKoseigakuToki"))

			' Items that also carry Kei totals fill ZenkiKei targets: Dai6go, Dai7go, Dai14go,
			' Dai15go, Before30Dai5go and Shinsai17Jo2Dai2or3Ko.
			Me.SetValue(row, "ChushoKikaishutokuKojoKanogakuZenkiKei", row.Item("Dai6goKojoKanogakuKei"))
			Me.SetValue(row, "ChushoKikaishutokuChokaKoseigakuZenkiKei", row.Item("Dai6goChokaKoseigakuKei"))
			Me.SetValue(row, "ChushoKikaishutokuKojoKanogakuToki", row.Item("Dai6goKojoKanogakuToki"))
			Me.SetValue(row, "ChushoKikaishutokuChokaKoseigakuToki", row.Item("Dai6goChokaKoseigakuToki"))

			Me.SetValue(row, "OkinawaKikaishutokuKojoKanogakuZenkiKei", row.Item("Dai7goKojoKanogakuKei"))
			Me.SetValue(row, "OkinawaKikaishutokuChokaKoseigakuZenkiKei", row.Item("Dai7goChokaKoseigakuKei"))
			Me.SetValue(row, "OkinawaKikaishutokuKojoKanogakuToki", row.Item("Dai7goKojoKanogakuToki"))
			Me.SetValue(row, "OkinawaKikaishutokuChokaKoseigakuToki", row.Item("Dai7goChokaKoseigakuToki"))
			Me.SetValue(row, "KokkasenryakuKikaishutokuKojoKanogakuToki", row.Item("Dai8goKojoKanogakuToki"))
			Me.SetValue(row, "KokkasenryakuKikaishutokuChokaKoseigakuToki", row.Item("Dai8goChokaKoseigakuToki"))
			Me.SetValue(row, "KokusaisenryakuSpecialKikaishutokuKojoKanogakuToki", row.Item("Dai9goKojoKanogakuToki"))
			Me.SetValue(row, "KokusaisenryakuSpecialKikaishutokuChokaKoseigakuToki", row.Item("Dai9goChokaKoseigakuToki"))
			Me.SetValue(row, "ChiikiKeizaiKikaishutokuKojoKanogakuToki", row.Item("Dai10goKojoKanogakuToki"))
			Me.SetValue(row, "ChiikiKeizaiKikaishutokuChokaKoseigakuToki", row.Item("Dai10goChokaKoseigakuToki"))
			Me.SetValue(row, "ChiikiKatsuryokuTatemonoShutokuKojoKanogakuToki", row.Item("Dai11goKojoKanogakuToki"))
			Me.SetValue(row, "ChiikiKatsuryokuTatemonoShutokuChokaKoseigakuToki", row.Item("Dai11goChokaKoseigakuToki"))
			' Only the Chiho variants of Dai12go carry over. Dai12goKojoKanogakuToki,
			' Dai12goChokaKoseigakuToki and the three Dai12go Kbn flags are removed below
			' without a target.
			Me.SetValue(row, "ChiikiKatsuryokuKoyozokaKojoKanogakuToki", row.Item("Dai12goKojoKanogakuChihoToki"))
			Me.SetValue(row, "ChiikiKatsuryokuKoyozokaChokaKoseigakuToki", row.Item("Dai12goChokaKoseigakuChihoToki"))
			Me.SetValue(row, "ChiikiKatsuryokuKoyozokaKojoKanogakuSpecialToki", row.Item("Dai12goKojoKanogakuChihoTokuToki"))
			Me.SetValue(row, "ChiikiKatsuryokuKoyozokaChokaKoseigakuSpecialToki", row.Item("Dai12goChokaKoseigakuChihoTokuToki"))
			Me.SetValue(row, "NinteiKokyoKifuKojoKanogakuToki", row.Item("Dai13goKojoKanogakuToki"))
			Me.SetValue(row, "NinteiKokyoKifuChokaKoseigakuToki", row.Item("Dai13goChokaKoseigakuToki"))
			Me.SetValue(row, "TokuteiChushoKeieiKaizenKojoKanogakuZenkiKei", row.Item("Dai14goKojoKanogakuKei"))
			Me.SetValue(row, "TokuteiChushoKeieiKaizenChokaKoseigakuZenkiKei", row.Item("Dai14goChokaKoseigakuKei"))
			Me.SetValue(row, "TokuteiChushoKeieiKaizenKojoKanogakuToki", row.Item("Dai14goKojoKanogakuToki"))
			Me.SetValue(row, "TokuteiChushoKeieiKaizenChokaKoseigakuToki", row.Item("Dai14goChokaKoseigakuToki"))

			' Dai15go and Dai17go are the only items here with a TokiKbn flag. Each flag is copied
			' next to its amount, so the pair stays together under the new names.
			Me.SetValue(row, "ChushoTokuteiKeieiKojoKojoKanogakuZenkiKei", row.Item("Dai15goKojoKanogakuKei"))
			Me.SetValue(row, "ChushoTokuteiKeieiKojoChokaKoseigakuZenkiKei", row.Item("Dai15goChokaKoseigakuKei"))
			Me.SetValue(row, "ChushoTokuteiKeieiKojoKojoKanogakuToki", row.Item("Dai15goKojoKanogakuToki"))
			Me.SetValue(row, "ChushoTokuteiKeieiKojoKojoKanogakuTokiKbn", row.Item("Dai15goKojoKanogakuTokiKbn"))
			Me.SetValue(row, "ChushoTokuteiKeieiKojoChokaKoseigakuToki", row.Item("Dai15goChokaKoseigakuToki"))

			Me.SetValue(row, "KyuyoHikiageKojoKanogakuToki", row.Item("Dai16goKojoKanogakuToki"))
			Me.SetValue(row, "KyuyoHikiageChokaKoseigakuToki", row.Item("Dai16goChokaKoseigakuToki"))
			Me.SetValue(row, "ChushoKyuyoHikiageKojoKanogakuToki", row.Item("Dai17goKojoKanogakuToki"))
			Me.SetValue(row, "ChushoKyuyoHikiageKojoKanogakuTokiKbn", row.Item("Dai17goKojoKanogakuTokiKbn"))
			Me.SetValue(row, "ChushoKyuyoHikiageChokaKoseigakuToki", row.Item("Dai17goChokaKoseigakuToki"))
			' Dai17go2 is a separate item from Dai17go and fills the KakushinJohosangyo pair.
			Me.SetValue(row, "KakushinJohosangyoKojoKanogakuToki", row.Item("Dai17go2KojoKanogakuToki"))
			Me.SetValue(row, "KakushinJohosangyoChokaKoseigakuToki", row.Item("Dai17go2ChokaKoseigakuToki"))
			' Shinsai17Jo2Dai2or3Ko has both Kei and Toki columns and fills all four
			' FukkoSangyoKikaiShutoku targets. Shinsai17Jo3Dai1Ko has only Toki columns and fills
			' the FukkoSangyoKoyo pair.
			Me.SetValue(row, "FukkoSangyoKikaiShutokuKojoKanogakuZenkiKei", row.Item("Shinsai17Jo2Dai2or3KoKojoKanogakuKei"))
			Me.SetValue(row, "FukkoSangyoKikaiShutokuChokaKoseigakuZenkiKei", row.Item("Shinsai17Jo2Dai2or3KoChokaKoseigakuKei"))
			Me.SetValue(row, "FukkoSangyoKikaiShutokuKojoKanogakuToki", row.Item("Shinsai17Jo2Dai2or3KoKojoKanogakuToki"))
			Me.SetValue(row, "FukkoSangyoKikaiShutokuChokaKoseigakuToki", row.Item("Shinsai17Jo2Dai2or3KoChokaKoseigakuToki"))
			Me.SetValue(row, "FukkoSangyoKoyoKojoKanogakuToki", row.Item("Shinsai17Jo3Dai1KoKojoKanogakuToki"))
			Me.SetValue(row, "FukkoSangyoKoyoChokaKoseigakuToki", row.Item("Shinsai17Jo3Dai1KoChokaKoseigakuToki"))

		Next

		'削除するコラム
		removedColumnName.Add("Dai1goKojoKanogakuToki")
		removedColumnName.Add("Dai1goChokaKoseigakuToki")
		removedColumnName.Add("Dai2goKojoKanogakuToki")
		removedColumnName.Add("Dai2goChokaKoseigakuToki")
		removedColumnName.Add("Dai3goKojoKanogakuToki")
		removedColumnName.Add("Dai3goChokaKoseigakuToki")
		removedColumnName.Add("Dai4goKojoKanogakuToki")
		removedColumnName.Add("Dai4goChokaKoseigakuToki")
		removedColumnName.Add("Dai5goKojoKanogakuToki")
		removedColumnName.Add("Dai5goChokaKoseigakuToki")
		removedColumnName.Add("Dai6goKojoKanogakuKei")
		removedColumnName.Add("Dai6goChokaKoseigakuKei")
		removedColumnName.Add("Dai6goKojoKanogakuToki")
		removedColumnName.Add("Dai6goChokaKoseigakuToki")
		removedColumnName.Add("Dai7goKojoKanogakuKei")
		removedColumnName.Add("Dai7goChokaKoseigakuKei")
		removedColumnName.Add("Dai7goKojoKanogakuToki")
		removedColumnName.Add("Dai7goChokaKoseigakuToki")
		removedColumnName.Add("Dai8goKojoKanogakuToki")
		removedColumnName.Add("Dai8goChokaKoseigakuToki")
		removedColumnName.Add("Dai9goKojoKanogakuToki")
		removedColumnName.Add("Dai9goChokaKoseigakuToki")
		removedColumnName.Add("Dai10goKojoKanogakuToki")
		removedColumnName.Add("Dai10goChokaKoseigakuToki")
		removedColumnName.Add("Dai11goKojoKanogakuToki")
		removedColumnName.Add("Dai11goChokaKoseigakuToki")
		removedColumnName.Add("Dai12goKojoKanogakuToki")
		removedColumnName.Add("Dai12goKojoKanogakuTokiKbn")
		removedColumnName.Add("Dai12goChokaKoseigakuToki")
		removedColumnName.Add("Dai12goKojoKanogakuChihoToki")
		removedColumnName.Add("Dai12goKojoKanogakuChihoTokiKbn")
		removedColumnName.Add("Dai12goChokaKoseigakuChihoToki")
		removedColumnName.Add("Dai12goKojoKanogakuChihoTokuToki")
		removedColumnName.Add("Dai12goKojoKanogakuChihoTokuTokiKbn")
		removedColumnName.Add("Dai12goChokaKoseigakuChihoTokuToki")
		removedColumnName.Add("Dai13goKojoKanogakuToki")
		removedColumnName.Add("Dai13goChokaKoseigakuToki")
		removedColumnName.Add("Dai14goKojoKanogakuKei")
		removedColumnName.Add("Dai14goChokaKoseigakuKei")
		removedColumnName.Add("Dai14goKojoKanogakuToki")
		removedColumnName.Add("Dai14goChokaKoseigakuToki")
		removedColumnName.Add("Dai15goKojoKanogakuKei")
		removedColumnName.Add("Dai15goChokaKoseigakuKei")
		removedColumnName.Add("Dai15goKojoKanogakuToki")
		removedColumnName.Add("Dai15goKojoKanogakuTokiKbn")
		removedColumnName.Add("Dai15goChokaKoseigakuToki")
		removedColumnName.Add("Dai16goKojoKanogakuToki")
		removedColumnName.Add("Dai16goChokaKoseigakuToki")
		removedColumnName.Add("Dai17goKojoKanogakuToki")
		removedColumnName.Add("Dai17goKojoKanogakuTokiKbn")
		removedColumnName.Add("Dai17goChokaKoseigakuToki")
		removedColumnName.Add("Dai17go2KojoKanogakuToki")
		removedColumnName.Add("Dai17go2ChokaKoseigakuToki")
		removedColumnName.Add("Before30Dai5goKojoKanogakuKei")
		removedColumnName.Add("Before30Dai5goChokaKoseigakuKei")
		removedColumnName.Add("Before30Dai5goKojoKanogakuToki")
		removedColumnName.Add("Before30Dai5goChokaKoseigakuToki")
		removedColumnName.Add("Shinsai17Jo2Dai2or3KoKojoKanogakuKei")
		removedColumnName.Add("Shinsai17Jo2Dai2or3KoChokaKoseigakuKei")
		removedColumnName.Add("Shinsai17Jo2Dai2or3KoKojoKanogakuToki")
		removedColumnName.Add("Shinsai17Jo2Dai2or3KoChokaKoseigakuToki")
		removedColumnName.Add("Shinsai17Jo3Dai1KoKojoKanogakuToki")
		removedColumnName.Add("Shinsai17Jo3Dai1KoChokaKoseigakuToki")

		' After this call the table holds only the new names for these items.
		Me.RemoveColumns(convertedTable, removedColumnName)

		Return convertedTable

	End Function

	''' <summary>
	''' M_HtsChokaKoseigakuMeisaiKeiテーブル変換処理
	''' </summary>
	''' <param name="originalTable">集計データ2018のM_HtsChokaKoseigakuMeisaiKeiテーブル</param>
	''' <param name="convertConditionData">M_HtsChokaKoseigakuMeisaiMeisaiテーブル</param>
	''' <returns>集計データ2019用のM_HtsChokaKoseigakuMeisaiKeiテーブル</returns>
	''' <remarks></remarks>
	Private Function ConvertHtsChokaKoseigakuMeisai(ByVal originalTable As DataTable, ByVal convertConditionData As DataSet) As DataTable

		' Copy of the Kei table. The detail table is read only through the view below and is not
		' modified.
		Dim convertedTable As DataTable = originalTable.Copy

		' Each RowFilter below narrows this view to one MeisaiKbn, and the sort makes index 0,
		' 1, 2, 3 the rows with the lowest MeisaiIDs of that kind. The filter is set inside
		' the row loop but never depends on the row, so every row of the table receives the
		' same detail values. The DataView indexer throws when a kind has fewer rows than are
		' read: at least two for '25', '06', '14' and '15', and four for '07' and '30'.
		Dim dvMeisai As New DataView(convertConditionData.Tables("M_HtsChokaKoseigakuMeisaiMeisai2018"))
		' Example: '07' rows stored with MeisaiID 4, 1, 3 and 2 are read as 1, 2, 3, 4, so slot 1
		' gets the row with ID 1 and slot 4 the row with ID 4.
		dvMeisai.Sort = "MeisaiID ASC"

		'新規追加
		convertedTable.Columns.Add("EnergySetsubiJigyonendoFrom1", GetType(DateTime))
		' Each kind follows the same pattern: numbered slots with a date range and two amounts,
		' then two ZenkiKei totals taken from the row itself. Okinawa and FukkoSangyo have four
		' slots, the others two.
		convertedTable.Columns.Add("EnergySetsubiJigyonendoTo1", GetType(DateTime))
		convertedTable.Columns.Add("EnergySetsubiTokiKojoKanogaku1", GetType(Decimal))
		convertedTable.Columns.Add("EnergySetsubiChokaKoseigaku1", GetType(Decimal))
		convertedTable.Columns.Add("EnergySetsubiJigyonendoFrom2", GetType(DateTime))
		convertedTable.Columns.Add("EnergySetsubiJigyonendoTo2", GetType(DateTime))
		convertedTable.Columns.Add("EnergySetsubiTokiKojoKanogaku2", GetType(Decimal))
		convertedTable.Columns.Add("EnergySetsubiChokaKoseigaku2", GetType(Decimal))
		convertedTable.Columns.Add("EnergySetsubiKojoKanogakuZenkiKei", GetType(Decimal))
		convertedTable.Columns.Add("EnergySetsubiChokaKoseigakuZenkiKei", GetType(Decimal))
		convertedTable.Columns.Add("ChushoKikaiShutokuJigyonendoFrom1", GetType(DateTime))
		convertedTable.Columns.Add("ChushoKikaiShutokuJigyonendoTo1", GetType(DateTime))
		convertedTable.Columns.Add("ChushoKikaiShutokuTokiKojoKanogaku1", GetType(Decimal))
		convertedTable.Columns.Add("ChushoKikaiShutokuChokaKoseigaku1", GetType(Decimal))
		convertedTable.Columns.Add("ChushoKikaiShutokuJigyonendoFrom2", GetType(DateTime))
		convertedTable.Columns.Add("ChushoKikaiShutokuJigyonendoTo2", GetType(DateTime))
		convertedTable.Columns.Add("ChushoKikaiShutokuTokiKojoKanogaku2", GetType(Decimal))
		convertedTable.Columns.Add("ChushoKikaiShutokuChokaKoseigaku2", GetType(Decimal))
		convertedTable.Columns.Add("ChushoKikaiShutokuKojoKanogakuZenkiKei", GetType(Decimal))
		convertedTable.Columns.Add("ChushoKikaiShutokuChokaKoseigakuZenkiKei", GetType(Decimal))
		convertedTable.Columns.Add("OkinawaKikaishutokuJigyonendoFrom1", GetType(DateTime))
		convertedTable.Columns.Add("OkinawaKikaishutokuJigyonendoTo1", GetType(DateTime))
		convertedTable.Columns.Add("OkinawaKikaishutokuTokiKojoKanogaku1", GetType(Decimal))
		convertedTable.Columns.Add("OkinawaKikaishutokuChokaKoseigaku1", GetType(Decimal))
		convertedTable.Columns.Add("OkinawaKikaishutokuJigyonendoFrom2", GetType(DateTime))
		convertedTable.Columns.Add("OkinawaKikaishutokuJigyonendoTo2", GetType(DateTime))
		convertedTable.Columns.Add("OkinawaKikaishutokuTokiKojoKanogaku2", GetType(Decimal))
		convertedTable.Columns.Add("OkinawaKikaishutokuChokaKoseigaku2", GetType(Decimal))
		convertedTable.Columns.Add("OkinawaKikaishutokuJigyonendoFrom3", GetType(DateTime))
		convertedTable.Columns.Add("OkinawaKikaishutokuJigyonendoTo3", GetType(DateTime))
		convertedTable.Columns.Add("OkinawaKikaishutokuTokiKojoKanogaku3", GetType(Decimal))
		convertedTable.Columns.Add("OkinawaKikaishutokuChokaKoseigaku3", GetType(Decimal))
		convertedTable.Columns.Add("OkinawaKikaishutokuJigyonendoFrom4", GetType(DateTime))
		convertedTable.Columns.Add("OkinawaKikaishutokuJigyonendoTo4", GetType(DateTime))
		convertedTable.Columns.Add("OkinawaKikaishutokuTokiKojoKanogaku4", GetType(Decimal))
		convertedTable.Columns.Add("OkinawaKikaishutokuChokaKoseigaku4", GetType(Decimal))
		convertedTable.Columns.Add("OkinawaKikaishutokuKojoKanogakuZenkiKei", GetType(Decimal))
		convertedTable.Columns.Add("OkinawaKikaishutokuChokaKoseigakuZenkiKei", GetType(Decimal))
		convertedTable.Columns.Add("TokuteiChushoKeieiKaizenJigyonendoFrom1", GetType(DateTime))
		convertedTable.Columns.Add("TokuteiChushoKeieiKaizenJigyonendoTo1", GetType(DateTime))
		convertedTable.Columns.Add("TokuteiChushoKeieiKaizenTokiKojoKanogaku1", GetType(Decimal))
		convertedTable.Columns.Add("TokuteiChushoKeieiKaizenChokaKoseigaku1", GetType(Decimal))
		convertedTable.Columns.Add("TokuteiChushoKeieiKaizenJigyonendoFrom2", GetType(DateTime))
		convertedTable.Columns.Add("TokuteiChushoKeieiKaizenJigyonendoTo2", GetType(DateTime))
		convertedTable.Columns.Add("TokuteiChushoKeieiKaizenTokiKojoKanogaku2", GetType(Decimal))
		convertedTable.Columns.Add("TokuteiChushoKeieiKaizenChokaKoseigaku2", GetType(Decimal))
		convertedTable.Columns.Add("TokuteiChushoKeieiKaizenKojoKanogakuZenkiKei", GetType(Decimal))
		convertedTable.Columns.Add("TokuteiChushoKeieiKaizenChokaKoseigakuZenkiKei", GetType(Decimal))
		convertedTable.Columns.Add("ChushoTokuteiKeieiKojoJigyonendoFrom1", GetType(DateTime))
		' Only the ChushoTokuteiKeieiKojo kind gets Kbn flags, matching the ZenkiKurikoshi Kbn
		' columns that are read only for MeisaiKbn '15'.
		convertedTable.Columns.Add("ChushoTokuteiKeieiKojoJigyonendoFrom1Kbn", GetType(Boolean))
		convertedTable.Columns.Add("ChushoTokuteiKeieiKojoJigyonendoTo1", GetType(DateTime))
		convertedTable.Columns.Add("ChushoTokuteiKeieiKojoJigyonendoTo1Kbn", GetType(Boolean))
		convertedTable.Columns.Add("ChushoTokuteiKeieiKojoTokiKojoKanogaku1", GetType(Decimal))
		convertedTable.Columns.Add("ChushoTokuteiKeieiKojoTokiKojoKanogaku1Kbn", GetType(Boolean))
		convertedTable.Columns.Add("ChushoTokuteiKeieiKojoChokaKoseigaku1", GetType(Decimal))
		convertedTable.Columns.Add("ChushoTokuteiKeieiKojoJigyonendoFrom2", GetType(DateTime))
		convertedTable.Columns.Add("ChushoTokuteiKeieiKojoJigyonendoFrom2Kbn", GetType(Boolean))
		convertedTable.Columns.Add("ChushoTokuteiKeieiKojoJigyonendoTo2", GetType(DateTime))
		convertedTable.Columns.Add("ChushoTokuteiKeieiKojoJigyonendoTo2Kbn", GetType(Boolean))
		convertedTable.Columns.Add("ChushoTokuteiKeieiKojoTokiKojoKanogaku2", GetType(Decimal))
		convertedTable.Columns.Add("ChushoTokuteiKeieiKojoTokiKojoKanogaku2Kbn", GetType(Boolean))
		convertedTable.Columns.Add("ChushoTokuteiKeieiKojoTokiChokaKoseigaku2", GetType(Decimal))
		convertedTable.Columns.Add("ChushoTokuteiKeieiKojoKojoKanogakuZenkiKei", GetType(Decimal))
		convertedTable.Columns.Add("ChushoTokuteiKeieiKojoChokaKoseigakuZenkiKei", GetType(Decimal))
		convertedTable.Columns.Add("FukkoSangyoKikaiShutokuJigyonendoFrom1", GetType(DateTime))
		convertedTable.Columns.Add("FukkoSangyoKikaiShutokuJigyonendoTo1", GetType(DateTime))
		convertedTable.Columns.Add("FukkoSangyoKikaiShutokuTokiKojoKanogaku1", GetType(Decimal))
		convertedTable.Columns.Add("FukkoSangyoKikaiShutokuChokaKoseigaku1", GetType(Decimal))
		convertedTable.Columns.Add("FukkoSangyoKikaiShutokuJigyonendoFrom2", GetType(DateTime))
		convertedTable.Columns.Add("FukkoSangyoKikaiShutokuJigyonendoTo2", GetType(DateTime))
		convertedTable.Columns.Add("FukkoSangyoKikaiShutokuTokiKojoKanogaku2", GetType(Decimal))
		convertedTable.Columns.Add("FukkoSangyoKikaiShutokuChokaKoseigaku2", GetType(Decimal))
		convertedTable.Columns.Add("FukkoSangyoKikaiShutokuJigyonendoFrom3", GetType(DateTime))
		convertedTable.Columns.Add("FukkoSangyoKikaiShutokuJigyonendoTo3", GetType(DateTime))
		convertedTable.Columns.Add("FukkoSangyoKikaiShutokuTokiKojoKanogaku3", GetType(Decimal))
		convertedTable.Columns.Add("FukkoSangyoKikaiShutokuChokaKoseigaku3", GetType(Decimal))
		convertedTable.Columns.Add("FukkoSangyoKikaiShutokuJigyonendoFrom4", GetType(DateTime))
		convertedTable.Columns.Add("FukkoSangyoKikaiShutokuJigyonendoTo4", GetType(DateTime))
		convertedTable.Columns.Add("FukkoSangyoKikaiShutokuTokiKojoKanogaku4", GetType(Decimal))
		convertedTable.Columns.Add("FukkoSangyoKikaiShutokuChokaKoseigaku4", GetType(Decimal))
		convertedTable.Columns.Add("FukkoSangyoKikaiShutokuKojoKanogakuZenkiKei", GetType(Decimal))
		convertedTable.Columns.Add("FukkoSangyoKikaiShutokuChokaKoseigakuZenkiKei", GetType(Decimal))

		'名称変更項目
		For Each row As DataRow In convertedTable.Rows
			' MeisaiKbn is compared with a quoted literal, so the filter matches the text '25'.
			' Each new assignment replaces the previous filter entirely.
			dvMeisai.RowFilter = "MeisaiKbn='25'"
			' Slot 1 takes the four ZenkiKurikoshi fields of the first matching row, and slot 2
			' below takes those of the second.
			Me.SetValue(row, "EnergySetsubiJigyonendoFrom1", dvMeisai(0)("ZenkiKurikoshiJigyonendoFrom"))
			Me.SetValue(row, "EnergySetsubiJigyonendoTo1", dvMeisai(0)("ZenkiKurikoshiJigyonendoTo"))
			Me.SetValue(row, "EnergySetsubiTokiKojoKanogaku1", dvMeisai(0)("ZenkiKurikoshiTokiKojoKanogaku"))
			Me.SetValue(row, "EnergySetsubiChokaKoseigaku1", dvMeisai(0)("ZenkiKurikoshiChokaKoseigaku"))
			Me.SetValue(row, "EnergySetsubiJigyonendoFrom2", dvMeisai(1)("ZenkiKurikoshiJigyonendoFrom"))
			Me.SetValue(row, "EnergySetsubiJigyonendoTo2", dvMeisai(1)("ZenkiKurikoshiJigyonendoTo"))
			Me.SetValue(row, "EnergySetsubiTokiKojoKanogaku2", dvMeisai(1)("ZenkiKurikoshiTokiKojoKanogaku"))
			Me.SetValue(row, "EnergySetsubiChokaKoseigaku2", dvMeisai(1)("ZenkiKurikoshiChokaKoseigaku"))
			' These read the old total columns of the same row, which is why the removal below
			' has to come after the loop.
			Me.SetValue(row, "EnergySetsubiKojoKanogakuZenkiKei", row.Item("Before30Dai5goKojoKanogakuKei"))
			Me.SetValue(row, "EnergySetsubiChokaKoseigakuZenkiKei", row.Item("Before30Dai5goChokaKoseigakuKei"))

			' Kind '06' fills the two ChushoKikaiShutoku slots, and the totals come from the
			' Dai6go Kei columns.
			dvMeisai.RowFilter = "MeisaiKbn='06'"
			Me.SetValue(row, "ChushoKikaiShutokuJigyonendoFrom1", dvMeisai(0)("ZenkiKurikoshiJigyonendoFrom"))
			Me.SetValue(row, "ChushoKikaiShutokuJigyonendoTo1", dvMeisai(0)("ZenkiKurikoshiJigyonendoTo"))
			Me.SetValue(row, "ChushoKikaiShutokuTokiKojoKanogaku1", dvMeisai(0)("ZenkiKurikoshiTokiKojoKanogaku"))
			Me.SetValue(row, "ChushoKikaiShutokuChokaKoseigaku1", dvMeisai(0)("ZenkiKurikoshiChokaKoseigaku"))
			Me.SetValue(row, "ChushoKikaiShutokuJigyonendoFrom2", dvMeisai(1)("ZenkiKurikoshiJigyonendoFrom"))
			Me.SetValue(row, "ChushoKikaiShutokuJigyonendoTo2", dvMeisai(1)("ZenkiKurikoshiJigyonendoTo"))
			Me.SetValue(row, "ChushoKikaiShutokuTokiKojoKanogaku2", dvMeisai(1)("ZenkiKurikoshiTokiKojoKanogaku"))
			Me.SetValue(row, "ChushoKikaiShutokuChokaKoseigaku2", dvMeisai(1)("ZenkiKurikoshiChokaKoseigaku"))
			Me.SetValue(row, "ChushoKikaiShutokuKojoKanogakuZenkiKei", row.Item("Dai6goKojoKanogakuKei"))
			Me.SetValue(row, "ChushoKikaiShutokuChokaKoseigakuZenkiKei", row.Item("Dai6goChokaKoseigakuKei"))

			' Kind '07' is read into four slots, indexes 0 to 3.
			dvMeisai.RowFilter = "MeisaiKbn='07'"
			Me.SetValue(row, "OkinawaKikaishutokuJigyonendoFrom1", dvMeisai(0)("ZenkiKurikoshiJigyonendoFrom"))
			Me.SetValue(row, "OkinawaKikaishutokuJigyonendoTo1", dvMeisai(0)("ZenkiKurikoshiJigyonendoTo"))
			Me.SetValue(row, "OkinawaKikaishutokuTokiKojoKanogaku1", dvMeisai(0)("ZenkiKurikoshiTokiKojoKanogaku"))
			Me.SetValue(row, "OkinawaKikaishutokuChokaKoseigaku1", dvMeisai(0)("ZenkiKurikoshiChokaKoseigaku"))
			Me.SetValue(row, "OkinawaKikaishutokuJigyonendoFrom2", dvMeisai(1)("ZenkiKurikoshiJigyonendoFrom"))
			Me.SetValue(row, "OkinawaKikaishutokuJigyonendoTo2", dvMeisai(1)("ZenkiKurikoshiJigyonendoTo"))
			Me.SetValue(row, "OkinawaKikaishutokuTokiKojoKanogaku2", dvMeisai(1)("ZenkiKurikoshiTokiKojoKanogaku"))
			Me.SetValue(row, "OkinawaKikaishutokuChokaKoseigaku2", dvMeisai(1)("ZenkiKurikoshiChokaKoseigaku"))
			Me.SetValue(row, "OkinawaKikaishutokuJigyonendoFrom3", dvMeisai(2)("ZenkiKurikoshiJigyonendoFrom"))
			Me.SetValue(row, "OkinawaKikaishutokuJigyonendoTo3", dvMeisai(2)("ZenkiKurikoshiJigyonendoTo"))
			Me.SetValue(row, "OkinawaKikaishutokuTokiKojoKanogaku3", dvMeisai(2)("ZenkiKurikoshiTokiKojoKanogaku"))
			Me.SetValue(row, "OkinawaKikaishutokuChokaKoseigaku3", dvMeisai(2)("ZenkiKurikoshiChokaKoseigaku"))
			Me.SetValue(row, "OkinawaKikaishutokuJigyonendoFrom4", dvMeisai(3)("ZenkiKurikoshiJigyonendoFrom"))
			Me.SetValue(row, "OkinawaKikaishutokuJigyonendoTo4", dvMeisai(3)("ZenkiKurikoshiJigyonendoTo"))
			Me.SetValue(row, "OkinawaKikaishutokuTokiKojoKanogaku4", dvMeisai(3)("ZenkiKurikoshiTokiKojoKanogaku"))
			Me.SetValue(row, "OkinawaKikaishutokuChokaKoseigaku4", dvMeisai(3)("ZenkiKurikoshiChokaKoseigaku"))
			Me.SetValue(row, "OkinawaKikaishutokuKojoKanogakuZenkiKei", row.Item("Dai7goKojoKanogakuKei"))
			Me.SetValue(row, "OkinawaKikaishutokuChokaKoseigakuZenkiKei", row.Item("Dai7goChokaKoseigakuKei"))

			' Kind '14' fills two TokuteiChushoKeieiKaizen slots and takes the Dai14go totals.
			dvMeisai.RowFilter = "MeisaiKbn='14'"
			Me.SetValue(row, "TokuteiChushoKeieiKaizenJigyonendoFrom1", dvMeisai(0)("ZenkiKurikoshiJigyonendoFrom"))
			Me.SetValue(row, "TokuteiChushoKeieiKaizenJigyonendoTo1", dvMeisai(0)("ZenkiKurikoshiJigyonendoTo"))
			Me.SetValue(row, "TokuteiChushoKeieiKaizenTokiKojoKanogaku1", dvMeisai(0)("ZenkiKurikoshiTokiKojoKanogaku"))
			Me.SetValue(row, "TokuteiChushoKeieiKaizenChokaKoseigaku1", dvMeisai(0)("ZenkiKurikoshiChokaKoseigaku"))
			Me.SetValue(row, "TokuteiChushoKeieiKaizenJigyonendoFrom2", dvMeisai(1)("ZenkiKurikoshiJigyonendoFrom"))
			Me.SetValue(row, "TokuteiChushoKeieiKaizenJigyonendoTo2", dvMeisai(1)("ZenkiKurikoshiJigyonendoTo"))
			Me.SetValue(row, "TokuteiChushoKeieiKaizenTokiKojoKanogaku2", dvMeisai(1)("ZenkiKurikoshiTokiKojoKanogaku"))
			Me.SetValue(row, "TokuteiChushoKeieiKaizenChokaKoseigaku2", dvMeisai(1)("ZenkiKurikoshiChokaKoseigaku"))
			Me.SetValue(row, "TokuteiChushoKeieiKaizenKojoKanogakuZenkiKei", row.Item("Dai14goKojoKanogakuKei"))
			Me.SetValue(row, "TokuteiChushoKeieiKaizenChokaKoseigakuZenkiKei", row.Item("Dai14goChokaKoseigakuKei"))

			' Kind '15' is the only one whose Kbn columns are copied as well: date-from, date-to
			' and amount each carry one.
			dvMeisai.RowFilter = "MeisaiKbn='15'"
			Me.SetValue(row, "ChushoTokuteiKeieiKojoJigyonendoFrom1", dvMeisai(0)("ZenkiKurikoshiJigyonendoFrom"))
			Me.SetValue(row, "ChushoTokuteiKeieiKojoJigyonendoFrom1Kbn", dvMeisai(0)("ZenkiKurikoshiJigyonendoFromKbn"))
			Me.SetValue(row, "ChushoTokuteiKeieiKojoJigyonendoTo1", dvMeisai(0)("ZenkiKurikoshiJigyonendoTo"))
			Me.SetValue(row, "ChushoTokuteiKeieiKojoJigyonendoTo1Kbn", dvMeisai(0)("ZenkiKurikoshiJigyonendoToKbn"))
			Me.SetValue(row, "ChushoTokuteiKeieiKojoTokiKojoKanogaku1", dvMeisai(0)("ZenkiKurikoshiTokiKojoKanogaku"))
			Me.SetValue(row, "ChushoTokuteiKeieiKojoTokiKojoKanogaku1Kbn", dvMeisai(0)("ZenkiKurikoshiTokiKojoKanogakuKbn"))
			Me.SetValue(row, "ChushoTokuteiKeieiKojoChokaKoseigaku1", dvMeisai(0)("ZenkiKurikoshiChokaKoseigaku"))
			Me.SetValue(row, "ChushoTokuteiKeieiKojoJigyonendoFrom2", dvMeisai(1)("ZenkiKurikoshiJigyonendoFrom"))
			Me.SetValue(row, "ChushoTokuteiKeieiKojoJigyonendoFrom2Kbn", dvMeisai(1)("ZenkiKurikoshiJigyonendoFromKbn"))
			Me.SetValue(row, "ChushoTokuteiKeieiKojoJigyonendoTo2", dvMeisai(1)("ZenkiKurikoshiJigyonendoTo"))
			Me.SetValue(row, "ChushoTokuteiKeieiKojoJigyonendoTo2Kbn", dvMeisai(1)("ZenkiKurikoshiJigyonendoToKbn"))
			Me.SetValue(row, "ChushoTokuteiKeieiKojoTokiKojoKanogaku2", dvMeisai(1)("ZenkiKurikoshiTokiKojoKanogaku"))
			Me.SetValue(row, "ChushoTokuteiKeieiKojoTokiKojoKanogaku2Kbn", dvMeisai(1)("ZenkiKurikoshiTokiKojoKanogakuKbn"))
			Me.SetValue(row, "ChushoTokuteiKeieiKojoTokiChokaKoseigaku2", dvMeisai(1)("ZenkiKurikoshiChokaKoseigaku"))
			Me.SetValue(row, "ChushoTokuteiKeieiKojoKojoKanogakuZenkiKei", row.Item("Dai15goKojoKanogakuKei"))
			Me.SetValue(row, "ChushoTokuteiKeieiKojoChokaKoseigakuZenkiKei", row.Item("Dai15goChokaKoseigakuKei"))

			' Kind '30' is read into four slots like '07'. Its totals come from the
			' Shinsai17Jo2Dai2or3Ko Kei columns.
			dvMeisai.RowFilter = "MeisaiKbn='30'"
			Me.SetValue(row, "FukkoSangyoKikaiShutokuJigyonendoFrom1", dvMeisai(0)("ZenkiKurikoshiJigyonendoFrom"))
			Me.SetValue(row, "FukkoSangyoKikaiShutokuJigyonendoTo1", dvMeisai(0)("ZenkiKurikoshiJigyonendoTo"))
			Me.SetValue(row, "FukkoSangyoKikaiShutokuTokiKojoKanogaku1", dvMeisai(0)("ZenkiKurikoshiTokiKojoKanogaku"))
			Me.SetValue(row, "FukkoSangyoKikaiShutokuChokaKoseigaku1", dvMeisai(0)("ZenkiKurikoshiChokaKoseigaku"))
			Me.SetValue(row, "FukkoSangyoKikaiShutokuJigyonendoFrom2", dvMeisai(1)("ZenkiKurikoshiJigyonendoFrom"))
			Me.SetValue(row, "FukkoSangyoKikaiShutokuJigyonendoTo2", dvMeisai(1)("ZenkiKurikoshiJigyonendoTo"))
			Me.SetValue(row, "FukkoSangyoKikaiShutokuTokiKojoKanogaku2", dvMeisai(1)("ZenkiKurikoshiTokiKojoKanogaku"))
			Me.SetValue(row, "FukkoSangyoKikaiShutokuChokaKoseigaku2", dvMeisai(1)("ZenkiKurikoshiChokaKoseigaku"))
			Me.SetValue(row, "FukkoSangyoKikaiShutokuJigyonendoFrom3", dvMeisai(2)("ZenkiKurikoshiJigyonendoFrom"))
			Me.SetValue(row, "FukkoSangyoKikaiShutokuJigyonendoTo3", dvMeisai(2)("ZenkiKurikoshiJigyonendoTo"))
			Me.SetValue(row, "FukkoSangyoKikaiShutokuTokiKojoKanogaku3", dvMeisai(2)("ZenkiKurikoshiTokiKojoKanogaku"))
			Me.SetValue(row, "FukkoSangyoKikaiShutokuChokaKoseigaku3", dvMeisai(2)("ZenkiKurikoshiChokaKoseigaku"))
			Me.SetValue(row, "FukkoSangyoKikaiShutokuJigyonendoFrom4", dvMeisai(3)("ZenkiKurikoshiJigyonendoFrom"))
			Me.SetValue(row, "FukkoSangyoKikaiShutokuJigyonendoTo4", dvMeisai(3)("ZenkiKurikoshiJigyonendoTo"))
			Me.SetValue(row, "FukkoSangyoKikaiShutokuTokiKojoKanogaku4", dvMeisai(3)("ZenkiKurikoshiTokiKojoKanogaku"))
			Me.SetValue(row, "FukkoSangyoKikaiShutokuChokaKoseigaku4", dvMeisai(3)("ZenkiKurikoshiChokaKoseigaku"))
			Me.SetValue(row, "FukkoSangyoKikaiShutokuKojoKanogakuZenkiKei", row.Item("Shinsai17Jo2Dai2or3KoKojoKanogakuKei"))
			Me.SetValue(row, "FukkoSangyoKikaiShutokuChokaKoseigakuZenkiKei", row.Item("Shinsai17Jo2Dai2or3KoChokaKoseigakuKei"))

		Next

		'削除するコラム
		Dim removedColumnName As New HtsConvertBase.RemovedColumnCollection

		' Exactly the twelve Kei columns read in the loop are removed, and the added columns keep
		' the values just written.
		removedColumnName.Add("Dai6goKojoKanogakuKei")
		removedColumnName.Add("Dai6goChokaKoseigakuKei")
		removedColumnName.Add("Dai7goKojoKanogakuKei")
		removedColumnName.Add("Dai7goChokaKoseigakuKei")
		removedColumnName.Add("Dai14goKojoKanogakuKei")
		removedColumnName.Add("Dai14goChokaKoseigakuKei")
		removedColumnName.Add("Dai15goKojoKanogakuKei")
		removedColumnName.Add("Dai15goChokaKoseigakuKei")
		removedColumnName.Add("Before30Dai5goKojoKanogakuKei")
		removedColumnName.Add("Before30Dai5goChokaKoseigakuKei")

		removedColumnName.Add("Shinsai17Jo2Dai2or3KoKojoKanogakuKei")
		removedColumnName.Add("Shinsai17Jo2Dai2or3KoChokaKoseigakuKei")
		Me.RemoveColumns(convertedTable, removedColumnName)

		Return convertedTable

	End Function

	''' <summary>
	''' M_HtsB06x08テーブル変換処理
	''' </summary>
	''' <param name="originalTable">集計データ2018のM_HtsB06x08テーブル</param>
	''' <returns>集計データ2019用のM_HtsB06x08テーブル</returns>
	''' <remarks></remarks>
	Private Function ConvertHtsB06x08(ByVal originalTable As DataTable) As DataTable

		' Copy of M_HtsB06x06x2018, which ConvertTables names M_HtsB06x08x2019 after this returns.
		Dim convertedTable As DataTable = originalTable.Copy

		'新規追加
		convertedTable.Columns.Add("ZeigakuKojoRateOver8Per", GetType(Decimal))
		convertedTable.Columns.Add("ZeigakuKojoRateUnder8Per", GetType(Decimal))
		convertedTable.Columns.Add("ZeigakuKojoSetsuRitsuJigyouNendo", GetType(Decimal))
		convertedTable.Columns.Add("ZeigakuKojoRateOver10Per", GetType(Decimal))
		convertedTable.Columns.Add("ZeigakuKojoRate", GetType(Decimal))
		convertedTable.Columns.Add("SetsuritsuJigyonendoKbn", GetType(Boolean))
		convertedTable.Columns.Add("VentureCompanyKbn", GetType(Boolean))

		'名称変更項目
		For Each row As DataRow In convertedTable.Rows
			' Copied before ChushoKigyoSetsuritsuKbn is removed below. The other added columns
			' stay DBNull.
			Me.SetValue(row, "SetsuritsuJigyonendoKbn", row("ChushoKigyoSetsuritsuKbn"))
			'全て区分false
			Me.SetValue(row, "VentureCompanyKbn", False)
		Next

		'削除するコラム
		Dim removedColumnName As New HtsConvertBase.RemovedColumnCollection

		removedColumnName.Add("ChushoKigyoSetsuritsuKbn")

		Me.RemoveColumns(convertedTable, removedColumnName)

		Return convertedTable

	End Function

	''' <summary>
	''' M_HtsB06x09テーブル変換処理
	''' </summary>
	''' <param name="originalTable">集計データ2018のM_HtsB06x09テーブル</param>
	''' <returns>集計データ2019用のM_HtsB06x09テーブル</returns>
	''' <remarks></remarks>
	Private Function ConvertHtsB06x09(ByVal originalTable As DataTable) As DataTable

		' Copy of M_HtsB06x07x2018, later named M_HtsB06x09x2019. Every existing column and value
		' is kept.
		Dim convertedTable As DataTable = originalTable.Copy

		'新規追加
		convertedTable.Columns.Add("ZeigakuKojoRateOver10Per", GetType(Decimal))
		' Both added columns stay DBNull in every row.
		convertedTable.Columns.Add("ZeigakuKojoRateResult", GetType(Decimal))

		Return convertedTable

	End Function

	''' <summary>
	''' M_HtsB06x10テーブル変換処理
	''' </summary>
	''' <param name="originalTable">集計データ2018のM_HtsB06x10テーブル</param>
	''' <returns>集計データ2019用のM_HtsB06x10テーブル</returns>
	''' <remarks></remarks>
	Private Function ConvertHtsB06x10(ByVal originalTable As DataTable) As DataTable
		' Copy of M_HtsB06x08x2018, later named M_HtsB06x10x2019. Its detail table is handled
		' separately, by the rename in ConvertTables and by ConvertHtsB06x10Meisai2.
		Dim convertedTable As DataTable = originalTable.Copy

		'新規追加
		convertedTable.Columns.Add("KojoRateSpecialShikenKenkyuhiGaku25Per", GetType(Decimal))
		convertedTable.Columns.Add("SpecialShikenKenkyuhiGakuTotal2", GetType(Decimal))
		' None of the three new totals is filled here.
		convertedTable.Columns.Add("SpecialShikenKenkyuhiGakuDai2GoTotal", GetType(Decimal))

		Return convertedTable

	End Function

	''' <summary>
	''' M_HtsB06x10Meisai2テーブル変換処理
	''' </summary>
	''' <param name="userContext">コンテキスト情報</param>
	''' <param name="convertedData">集計データ2019</param>
	''' <remarks></remarks>
	Private Function ConvertHtsB06x10Meisai2(ByVal userContext As UserContextData, ByVal convertedData As DataSet) As DataTable

		' An empty table named M_HtsB06x10Meisai2x2019, with the layout built by
		' AddTableHtsB06x10Meisai2.
		Dim tempTable As DataTable = Me.AddTableHtsB06x10Meisai2
		Dim tempMeisaiTable As DataTable
		Dim dr2019Meisai As DataRow

		' Always five rows, MeisaiID 0 to 4, each with SohoGaitoKbn "0", whatever the source
		' holds. The transfer below fills no more than these five.
		For counter As Integer = 0 To 4
			dr2019Meisai = tempTable.NewRow

			Me.SetValue(dr2019Meisai, "JimushoID", userContext.JimushoID)
			Me.SetValue(dr2019Meisai, "NaibuID", userContext.Komonsaki.NaibuID)
			' MeisaiID follows the loop counter, so the five rows have IDs 0 to 4 and position i
			' holds MeisaiID i.
			Me.SetValue(dr2019Meisai, "MeisaiID", counter)
			Me.SetValue(dr2019Meisai, "SohoGaitoKbn", "0")

			'新規追加を行う
			tempTable.Rows.Add(dr2019Meisai)
		Next

		' Rows are paired by position 0 to 4, not by MeisaiID, so M_HtsB06x10Meisai2019 must
		' hold at least five rows in matching order; fewer rows throw once the date test
		' passes. This table exists only because ConvertTables renamed M_HtsB06x08Meisai2018
		' to it, so this needs ConvertTables to have run first.
		tempMeisaiTable = convertedData.Tables("M_HtsB06x10Meisai2019")

		'事業年度開始日が2019/4/1以降の場合、明細の値を移し替える
		For i As Integer = 0 To 4
			' The test reads the client's fiscal-year start from the context, not from a row,
			' so either all five rows move or none do. VB date literals are always
			' month/day/year, so this is 1 April 2019. A year starting 2019-04-01 moves the
			' values. One starting 2019-03-31 leaves them in M_HtsB06x10Meisai2019, and the
			' new table keeps only its "0" defaults. Each moved value is cleared at its
			' source, so it ends up in exactly one of the two tables.
			If #4/1/2019# <= userContext.Komonsaki.FromJigyoNendo Then
				' Example: for a year starting 2019-04-01, row 2's SohoGaitoKbn, content and
				' amount move to row 2 of the new table. Row 2 of M_HtsB06x10Meisai2019 is left
				' with SohoGaitoKbn "0" and DBNull in the other two.
				Me.SetValue(tempTable(i), "SohoGaitoKbn", tempMeisaiTable(i).Item("SohoGaitoKbn"))
				Me.SetValue(tempMeisaiTable(i), "SohoGaitoKbn", "0")
				Me.SetValue(tempTable(i), "TokubetsuShikenKenkyuhiNaiyo", tempMeisaiTable(i).Item("TokubetsuShikenKenkyuhiNaiyo"))
				Me.SetValue(tempMeisaiTable(i), "TokubetsuShikenKenkyuhiNaiyo", DBNull.Value)
				Me.SetValue(tempTable(i), "TokubetsuShikenKenkyuhiGaku", tempMeisaiTable(i).Item("TokubetsuShikenKenkyuhiGaku"))
				Me.SetValue(tempMeisaiTable(i), "TokubetsuShikenKenkyuhiGaku", DBNull.Value)
			End If
		Next

		' AddTables adds the returned table to convertedData. The edits to M_HtsB06x10Meisai2019
		' were made in place, on the table already there.
		Return tempTable

	End Function

	''' <summary>
	''' M_HtsB06x25テーブル変換処理
	''' </summary>
	''' <param name="originalTable">集計データ2018のM_HtsB06x23テーブル</param>
	''' <param name="convertConditionData">集計データ2018のM_HtsB06x23xf1xテーブル</param>
	''' <returns>集計データ2019用のM_HtsB06x25テーブル</returns>
	''' <remarks></remarks>
	Private Function ConvertHtsB06x25(ByVal originalTable As DataTable, ByVal convertConditionData As DataSet) As DataTable
		' Copy of M_HtsB06x23x2018, which ConvertTables names M_HtsB06x25x2019.
		Dim convertedTable As DataTable = originalTable.Copy
		' Only the first row of M_HtsB06x23xf1x2018 is read, and its comparison values go to
		' every row; an empty source throws. That table itself is dropped later in
		' RemoveTables.
		Dim dr2018B06x23f As DataRow = convertConditionData.Tables("M_HtsB06x23xf1x2018").Rows(0)

		'新規追加
		convertedTable.Columns.Add("HojinZeigakuKojoResult", GetType(Decimal))
		convertedTable.Columns.Add("HikakuJigyoNendoFrom", GetType(DateTime))
		convertedTable.Columns.Add("HikakuJigyoNendoTo", GetType(DateTime))
		convertedTable.Columns.Add("HikakuKokunaiKyuyoShikyugakuSoto", GetType(Decimal))
		convertedTable.Columns.Add("HikakuKokunaiKyuyoShikyugaku", GetType(Decimal))
		' Month counts are Integer columns, unlike the Decimal amounts and DateTime ranges around
		' them.
		convertedTable.Columns.Add("HikakuJigyoTsukisu", GetType(Integer))
		convertedTable.Columns.Add("HikakuHikakuKoyoshaKyuyoShikyugaku", GetType(Decimal))
		convertedTable.Columns.Add("HikakuKyoikuJigyoNendoFrom1", GetType(DateTime))
		convertedTable.Columns.Add("HikakuKyoikuJigyoNendoTo1", GetType(DateTime))
		convertedTable.Columns.Add("HikakuKyoikuKyoikuKunrenhi1", GetType(Decimal))
		convertedTable.Columns.Add("HikakuKyoikuJigyoTsukisu1", GetType(Integer))
		convertedTable.Columns.Add("HikakuKyoikuKaiteiKyoikuKunrenhi1", GetType(Decimal))
		convertedTable.Columns.Add("HikakuKyoikuJigyoNendoFrom2", GetType(DateTime))
		convertedTable.Columns.Add("HikakuKyoikuJigyoNendoTo2", GetType(DateTime))
		convertedTable.Columns.Add("HikakuKyoikuKyoikuKunrenhi2", GetType(Decimal))
		convertedTable.Columns.Add("HikakuKyoikuJigyoTsukisu2", GetType(Integer))
		convertedTable.Columns.Add("HikakuKyoikuKaiteiKyoikuKunrenhi2", GetType(Decimal))
		convertedTable.Columns.Add("HikakuKyoikuJigyoNendoFrom3", GetType(DateTime))
		convertedTable.Columns.Add("HikakuKyoikuJigyoNendoTo3", GetType(DateTime))
		convertedTable.Columns.Add("HikakuKyoikuKyoikuKunrenhi3", GetType(Decimal))
		convertedTable.Columns.Add("HikakuKyoikuJigyoTsukisu3", GetType(Integer))
		convertedTable.Columns.Add("HikakuKyoikuKaiteiKyoikuKunrenhi3", GetType(Decimal))
		convertedTable.Columns.Add("HikakuKyoikuJigyoNendoFrom4", GetType(DateTime))
		convertedTable.Columns.Add("HikakuKyoikuJigyoNendoTo4", GetType(DateTime))
		convertedTable.Columns.Add("HikakuKyoikuKyoikuKunrenhi4", GetType(Decimal))
		convertedTable.Columns.Add("HikakuKyoikuJigyoTsukisu4", GetType(Integer))
		convertedTable.Columns.Add("HikakuKyoikuKaiteiKyoikuKunrenhi4", GetType(Decimal))
		convertedTable.Columns.Add("HikakuKyoikuKaiteiKyoikuKunrenhiTotal", GetType(Decimal))
		convertedTable.Columns.Add("HikakuKyoikuKunrenhi2", GetType(Decimal))

		' Only the comparison period, the salary totals and the four education slots are filled.
		' HojinZeigakuKojoResult, HikakuHikakuKoyoshaKyuyoShikyugaku, the four
		' HikakuKyoikuKaiteiKyoikuKunrenhi columns, their total and HikakuKyoikuKunrenhi2 stay
		' DBNull.
		For Each dataRow As DataRow In convertedTable.Rows
			Me.SetValue(dataRow, "HikakuJigyoNendoFrom", dr2018B06x23f.Item("HikakuJigyoNendoFrom"))
			Me.SetValue(dataRow, "HikakuJigyoNendoTo", dr2018B06x23f.Item("HikakuJigyoNendoTo"))
			Me.SetValue(dataRow, "HikakuKokunaiKyuyoShikyugakuSoto", dr2018B06x23f.Item("HikakuKokunaiKyuyoShikyugakuSoto"))
			Me.SetValue(dataRow, "HikakuKokunaiKyuyoShikyugaku", dr2018B06x23f.Item("HikakuKokunaiKyuyoShikyugaku"))
			Me.SetValue(dataRow, "HikakuJigyoTsukisu", dr2018B06x23f.Item("HikakuJigyoTsukisu"))

			Me.SetValue(dataRow, "HikakuKyoikuJigyoNendoFrom1", dr2018B06x23f.Item("HikakuKyoikuJigyoNendoFrom1"))
			Me.SetValue(dataRow, "HikakuKyoikuJigyoNendoTo1", dr2018B06x23f.Item("HikakuKyoikuJigyoNendoTo1"))
			Me.SetValue(dataRow, "HikakuKyoikuKyoikuKunrenhi1", dr2018B06x23f.Item("HikakuKyoikuKyoikuKunrenhi1"))
			Me.SetValue(dataRow, "HikakuKyoikuJigyoTsukisu1", dr2018B06x23f.Item("HikakuKyoikuJigyoTsukisu1"))

			Me.SetValue(dataRow, "HikakuKyoikuJigyoNendoFrom2", dr2018B06x23f.Item("HikakuKyoikuJigyoNendoFrom2"))
			Me.SetValue(dataRow, "HikakuKyoikuJigyoNendoTo2", dr2018B06x23f.Item("HikakuKyoikuJigyoNendoTo2"))
			Me.SetValue(dataRow, "HikakuKyoikuKyoikuKunrenhi2", dr2018B06x23f.Item("HikakuKyoikuKyoikuKunrenhi2"))
			Me.SetValue(dataRow, "HikakuKyoikuJigyoTsukisu2", dr2018B06x23f.Item("HikakuKyoikuJigyoTsukisu2"))

			Me.SetValue(dataRow, "HikakuKyoikuJigyoNendoFrom3", dr2018B06x23f.Item("HikakuKyoikuJigyoNendoFrom3"))
			Me.SetValue(dataRow, "HikakuKyoikuJigyoNendoTo3", dr2018B06x23f.Item("HikakuKyoikuJigyoNendoTo3"))
			Me.SetValue(dataRow, "HikakuKyoikuKyoikuKunrenhi3", dr2018B06x23f.Item("HikakuKyoikuKyoikuKunrenhi3"))
			Me.SetValue(dataRow, "HikakuKyoikuJigyoTsukisu3", dr2018B06x23f.Item("HikakuKyoikuJigyoTsukisu3"))

			Me.SetValue(dataRow, "HikakuKyoikuJigyoNendoFrom4", dr2018B06x23f.Item("HikakuKyoikuJigyoNendoFrom4"))
			Me.SetValue(dataRow, "HikakuKyoikuJigyoNendoTo4", dr2018B06x23f.Item("HikakuKyoikuJigyoNendoTo4"))
			Me.SetValue(dataRow, "HikakuKyoikuKyoikuKunrenhi4", dr2018B06x23f.Item("HikakuKyoikuKyoikuKunrenhi4"))
			Me.SetValue(dataRow, "HikakuKyoikuJigyoTsukisu4", dr2018B06x23f.Item("HikakuKyoikuJigyoTsukisu4"))
		Next

		'削除するコラム
		Dim removedColumnName As New HtsConvertBase.RemovedColumnCollection

		' These columns are removed with no target, so their values are not carried into 2019.
		removedColumnName.Add("KoyoshaKyuyoZokaRate")
		removedColumnName.Add("KoyoshaKyuyoZokaRateKbn")
		removedColumnName.Add("HikakuKoyoShaKyuyoShikyugaku")
		removedColumnName.Add("HeikinKyuyoShikyugakuResult")
		removedColumnName.Add("HikakuHeikinKyuyoShikyugaku")
		removedColumnName.Add("HeikinKyuyoShikyuZokagaku")
		removedColumnName.Add("HeikinKyuyoShikyuZokaRate")
		removedColumnName.Add("HeikinKyuyoShikyuZokaRateKbn")
		removedColumnName.Add("KokunaiSetsubiToshiGaku")
		removedColumnName.Add("KoyoshaKyuyoShikyuZokaKojogakuBefore20180401")
		removedColumnName.Add("KoyoshaKyuyoShikyuZokagakuBefore20180401")
		removedColumnName.Add("HojinKojoLimitBefore20180401")
		removedColumnName.Add("HojinKojoKasanKijungakuBefore20180401")
		removedColumnName.Add("HojinChushoIgaiKojoKasangakuBefore20180401")
		removedColumnName.Add("HojinChushoIgaiKojoLimitBefore20180401")
		removedColumnName.Add("HojinChushoKojoKasangakuBefore20180401")
		removedColumnName.Add("HojinChushoKojoLimitBefore20180401")
		removedColumnName.Add("HojinTokiKijungakuBefore20180401")
		removedColumnName.Add("HojinTokizeiKojoKanogakuBefore20180401")
		removedColumnName.Add("HojinTokizeiKojoKanogakuResult")

		' Twenty columns are removed. The loop above reads only the M_HtsB06x23xf1x2018 row, so
		' removing them after it changes nothing it read.
		Me.RemoveColumns(convertedTable, removedColumnName)

		Return convertedTable

	End Function

	''' <summary>
	''' M_HtsB07x01テーブル変換処理
	''' </summary>
	''' <param name="originalTable">集計データ2018のM_HtsB07x01テーブル</param>
	''' <returns>集計データ2019用のM_HtsB07x01テーブル</returns>
	''' <remarks></remarks>
	Private Function ConvertHtsB07x01(ByVal originalTable As DataTable) As DataTable
		' Copy of M_HtsB07x01x2018; no columns are added or removed.
		Dim convertedTable As DataTable = originalTable.Copy
		'上書き区分がtrueかつ区分が3の場合、上書き区分をfalseにする
		For Each dataRow As DataRow In convertedTable.Rows
			' Only rows with the override flag set and a kbn of exactly "3" change; every
			' other override flag stays as it was.
			If NBool(dataRow.Item("ShotokuKojoGendoWariaiKbnUwagakiKbn")) AndAlso NStr(dataRow.Item("ShotokuKojoGendoWariaiKbn")) = "3" Then
				' Example: flag True with kbn "3" becomes False. Flag True with kbn "2", or flag
				' False with kbn "3", is left as it was.
				Me.SetValue(dataRow, "ShotokuKojoGendoWariaiKbnUwagakiKbn", False)

			End If
		Next
		Return convertedTable
	End Function

	''' <summary>
	''' M_HtsB11x01x02テーブル変換処理
	''' </summary>
	''' <param name="originalTable">集計データ2018のM_HtsB11x01x02テーブル</param>
	''' <returns>集計データ2019用のM_HtsB11x01x02テーブル</returns>
	''' <remarks></remarks>
	Private Function ConvertHtsB11x01x02(ByVal originalTable As DataTable) As DataTable

		' Only the schema changes: the Integer column is added and no row receives a value.
		Dim convertedTable As DataTable = originalTable.Copy

		'新規追加
		convertedTable.Columns.Add("KoekiKuriireLimitGakuBunshi", GetType(Integer))

		Return convertedTable

	End Function

	''' <summary>
	''' M_HtsChihoBasicInfoテーブル変換処理
	''' </summary>
	''' <param name="originalTable">集計データ2018のM_HtsChihoBasicInfoテーブル</param>
	''' <returns>集計データ2019用のM_HtsChihoBasicInfoテーブル</returns>
	''' <remarks></remarks>
	Private Function ConvertHtsChihoBasicInfo(ByVal originalTable As DataTable) As DataTable

		' The four NewYoshikiSelectKbn flags of this table are not added here. GetAddColumnInfo
		' lists them for ReDefineTableFrom1To2.
		Dim convertedTable As DataTable = originalTable.Copy
		Dim removedColumnName As New HtsConvertBase.RemovedColumnCollection

		'削除するコラム
		removedColumnName.Add("DofukenYoteiChoiceKbn")

		Me.RemoveColumns(convertedTable, removedColumnName)

		Return convertedTable

	End Function

	''' <summary>
	''' M_HtsY07テーブル変換処理
	''' </summary>
	''' <param name="originalTable">集計データ2018のM_HtsY07テーブル</param>
	''' <returns>集計データ2019用のM_HtsY07テーブル</returns>
	''' <remarks></remarks>
	Private Function ConvertHtsY07(ByVal originalTable As DataTable) As DataTable

		Dim convertedTable As DataTable = originalTable.Copy

		'削除するコラム
		Dim removedColumnName As New HtsConvertBase.RemovedColumnCollection
		removedColumnName.Add("ZennenMeisaiRishiwari")
		' The rename below needs ForeignShotokuKojoGaku in the 2018 table, because the collection
		' returns Nothing for a missing name. It also needs ZennenMeisaiForeignShotokuKojoGaku to
		' be free, or ColumnName throws DuplicateNameException.
		Me.RemoveColumns(convertedTable, removedColumnName)

		'名称が重複することを回避するため
		convertedTable.Columns("ForeignShotokuKojoGaku").ColumnName = "ZennenMeisaiForeignShotokuKojoGaku"

		' Renaming a column keeps its values, so the former ForeignShotokuKojoGaku amounts survive
		' under the new name.
		Return convertedTable

	End Function


	''' <summary>
	''' テーブル定義
	''' </summary>
	''' <returns>M_HtsB01テーブル定義</returns>
	''' <remarks></remarks>
	Private Function AddTableHtsB01() As DataTable

		'クラス内で利用する為、Privateと定義
		Dim dt As New DataTable("M_HtsB01x2019")

		' Only JimushoID and NaibuID are filled from the user context. Every other column gets a
		' value from the source row or a default in ConvertHtsB01, or stays DBNull.
		dt.Columns.Add("JimushoID", GetType(String))
		dt.Columns.Add("NaibuID", GetType(Integer))

		' ShotokuGaku and HojinZei open a block of totals that ConvertHtsB01 never writes, so they
		' stay DBNull in the converted row.
		dt.Columns.Add("ShotokuGaku", GetType(Decimal))
		dt.Columns.Add("HojinZei", GetType(Decimal))
		dt.Columns.Add("HojinZeiSpecialKojo", GetType(Decimal))
		dt.Columns.Add("HojinZeiSpecialKojoKbn", GetType(Boolean))
		dt.Columns.Add("SashihikiHojinZei", GetType(Decimal))
		dt.Columns.Add("SpecialKojoKasanGaku", GetType(Decimal))
		dt.Columns.Add("KazeiTochiRiekiGaku", GetType(Decimal))
		dt.Columns.Add("KazeiTochiRiekiZei", GetType(Decimal))
		dt.Columns.Add("KazeiRyuhoGaku", GetType(Decimal))
		dt.Columns.Add("KazeiRyuhoZei", GetType(Decimal))
		dt.Columns.Add("HojinZeiTotalSoto", GetType(Decimal))
		dt.Columns.Add("HojinZeiTotal", GetType(Decimal))
		dt.Columns.Add("ForeignShotokuKojoGaku", GetType(Decimal))
		dt.Columns.Add("KasoKeiriKojoZei", GetType(Decimal))
		dt.Columns.Add("KojoZei", GetType(Decimal))
		dt.Columns.Add("SashihikiShotokuZei", GetType(Decimal))
		dt.Columns.Add("ChukanHojinZei", GetType(Decimal))
		dt.Columns.Add("KakuteiHojinZei", GetType(Decimal))
		dt.Columns.Add("ShotokuZei", GetType(Decimal))
		dt.Columns.Add("ForeignZei", GetType(Decimal))
		dt.Columns.Add("ForeignZeiKbn", GetType(Boolean))
		dt.Columns.Add("ShotokuZeiTotal", GetType(Decimal))
		dt.Columns.Add("ShotokuKojoGaku", GetType(Decimal))
		dt.Columns.Add("ShotokuNonKojoGaku", GetType(Decimal))
		dt.Columns.Add("TochiJotoZei32", GetType(Decimal))
		dt.Columns.Add("TochiJotoZei322", GetType(Decimal))
		dt.Columns.Add("TochiJotoZei33", GetType(Decimal))
		dt.Columns.Add("ShotokuZeiKampuGaku", GetType(Decimal))
		dt.Columns.Add("ShotokuZeiKampuGakuKbn", GetType(Boolean))
		dt.Columns.Add("ChukanNofuGaku", GetType(Decimal))
		dt.Columns.Add("KampuSeikyuZeiSoto", GetType(Decimal))
		dt.Columns.Add("KampuSeikyuZeiSotoKbn", GetType(Boolean))
		dt.Columns.Add("KampuSeikyuZei", GetType(Decimal))
		dt.Columns.Add("KampuTotalSoto", GetType(Decimal))
		dt.Columns.Add("KampuTotal", GetType(Decimal))

		' The three Tenki columns are not set during conversion either.
		dt.Columns.Add("ShuseiShotokuGakuTenki", GetType(Decimal))
		dt.Columns.Add("ShuseiNofuZeiTenkiSoto", GetType(Decimal))
		dt.Columns.Add("ShuseiNofuZeiTenki", GetType(Decimal))

		dt.Columns.Add("KessonTokiKojoGaku", GetType(Decimal))
		dt.Columns.Add("YokukiKurikoshiKesson", GetType(Decimal))
		' Chiho totals such as ChihoKijunHojinZei and ChihoKazeiHojinZei are defined here without
		' any conversion source.
		dt.Columns.Add("ChihoKijunHojinZei", GetType(Decimal))
		dt.Columns.Add("ChihoKijunRyuhoHojinZei", GetType(Decimal))
		dt.Columns.Add("ChihoKazeiHojinZei", GetType(Decimal))
		dt.Columns.Add("ChihoChihoHojinZei", GetType(Decimal))
		dt.Columns.Add("ChihoRyuhoHojinZei", GetType(Decimal))
		dt.Columns.Add("ChihoShotokuHojinZei", GetType(Decimal))
		dt.Columns.Add("ChihoForeignShotokuKojoGaku", GetType(Decimal))
		dt.Columns.Add("ChihoForeignZei", GetType(Decimal))
		dt.Columns.Add("ChihoForeignZeiKbn", GetType(Boolean))
		dt.Columns.Add("ChihoKasoKeiriKojoZei", GetType(Decimal))
		dt.Columns.Add("ChihoSashihikiHojinZei", GetType(Decimal))
		dt.Columns.Add("ChihoChukanHojinZei", GetType(Decimal))
		dt.Columns.Add("ChihoChukanHojinZeiKbn", GetType(Boolean))
		dt.Columns.Add("ChihoKakuteiHojinZei", GetType(Decimal))
		dt.Columns.Add("ChihoKampuZeiSoto", GetType(Decimal))
		dt.Columns.Add("ChihoKampuZeiSotoKbn", GetType(Boolean))
		dt.Columns.Add("ChihoKampuZei", GetType(Decimal))

		dt.Columns.Add("ChihoShuseiHojinZeiTenki", GetType(Decimal))
		dt.Columns.Add("ChihoShuseiRyuhoHojinZeiTenki", GetType(Decimal))
		dt.Columns.Add("ChihoShuseiKazeiHojinZeiTenki", GetType(Decimal))
		dt.Columns.Add("ChihoShuseiNofuZeiTenki", GetType(Decimal))

		' ConvertHtsB01 sets the Kbn flags of this rate block (ChushoUnderRateKbn,
		' TokureiOverBillionRateKbn, OtherShotokuRateKbn) to False. The amounts and rates stay
		' DBNull.
		dt.Columns.Add("ChushoUnderGaku", GetType(Decimal))
		dt.Columns.Add("TokureiOverBillion", GetType(Decimal))
		dt.Columns.Add("OtherShotokuGaku", GetType(Decimal))
		dt.Columns.Add("ChushoUnderRate", GetType(Decimal))
		dt.Columns.Add("ChushoUnderRateKbn", GetType(Boolean))
		dt.Columns.Add("ChushoUnderPercentGaku", GetType(Decimal))
		dt.Columns.Add("TokureiOverBillionRate", GetType(Decimal))
		dt.Columns.Add("TokureiOverBillionRateKbn", GetType(Boolean))
		dt.Columns.Add("TokureiOverBillionGaku", GetType(Decimal))
		dt.Columns.Add("OtherShotokuRate", GetType(Decimal))
		dt.Columns.Add("OtherShotokuRateKbn", GetType(Boolean))
		dt.Columns.Add("OtherHojinZei", GetType(Decimal))

		' ChihoShotokuHojinRateJiyoKbn and ChihoRyuhoHojinRateJiyoKbn also start False in
		' ConvertHtsB01, while the other Jiyo values here stay DBNull.
		dt.Columns.Add("ChihoShotokuHojinZeiJiyo", GetType(Decimal))
		dt.Columns.Add("ChihoRyuhoHojinZeiJiyo", GetType(Decimal))
		dt.Columns.Add("ChihoShotokuHojinRateJiyo", GetType(Decimal))
		dt.Columns.Add("ChihoShotokuHojinRateJiyoKbn", GetType(Boolean))
		dt.Columns.Add("ChihoShotokuHojinSotogakuJiyo", GetType(Decimal))
		dt.Columns.Add("ChihoRyuhoHojinRateJiyo", GetType(Decimal))
		dt.Columns.Add("ChihoRyuhoHojinRateJiyoKbn", GetType(Boolean))
		dt.Columns.Add("ChihoRyuhoHojinSotogakuJiyo", GetType(Decimal))

		' The two branches of ConvertHtsB01 fill most of this block from B01x01 or B01x02.
		' ShuseiNofuZeiSoto is set in neither branch.
		dt.Columns.Add("ShuseiShotokuGaku", GetType(Decimal))
		dt.Columns.Add("ShuseiKazeiTochiRieki", GetType(Decimal))
		dt.Columns.Add("ShuseiKazeiRyuhoGaku", GetType(Decimal))
		dt.Columns.Add("ShuseiHojinZei", GetType(Decimal))
		dt.Columns.Add("ShuseiKampuGakuSoto", GetType(Decimal))
		dt.Columns.Add("ShuseiKampuGaku", GetType(Decimal))
		dt.Columns.Add("ShuseiNofuZeiSoto", GetType(Decimal))
		dt.Columns.Add("ShuseiNofuZei", GetType(Decimal))
		dt.Columns.Add("ShuseiNofuZeiKbn", GetType(Boolean))
		dt.Columns.Add("MaeKessonTokiKojoGaku", GetType(Decimal))
		dt.Columns.Add("MaeYokukiKurikoshiKesson", GetType(Decimal))

		dt.Columns.Add("ChihoShuseiHojinZeiJiyo", GetType(Decimal))
		dt.Columns.Add("ChihoShuseiRyuhoHojinZeiJiyo", GetType(Decimal))
		dt.Columns.Add("ChihoShuseiKazeiHojinZeiJiyo", GetType(Decimal))
		dt.Columns.Add("ChihoShuseiKakuteiHojinZeiJiyo", GetType(Decimal))
		dt.Columns.Add("ChihoShuseiChukanKampuJiyo", GetType(Decimal))
		dt.Columns.Add("ChihoShuseiKampuJiyo", GetType(Decimal))
		dt.Columns.Add("ChihoShuseiNofuZeiJiyo", GetType(Decimal))
		dt.Columns.Add("ChihoShuseiNofuZeiJiyoKbn", GetType(Boolean))

		' JoyoRiekiHaito has no source in the conversion.
		dt.Columns.Add("JoyoRiekiHaito", GetType(Decimal))

		' ConvertHtsB01 defines these bookkeeping columns but does not write them.
		dt.Columns.Add("RowVersion", GetType(Byte()))
		dt.Columns.Add("LastUpdateUserID", GetType(String))
		dt.Columns.Add("LastUpdateTime", GetType(DateTime))


		' Returned with no rows; ConvertHtsB01 adds exactly one.
		Return dt

	End Function


	''' <summary>
	''' テーブル定義
	''' </summary>
	''' <returns>M_HtsB06x10Meisai2テーブル定義</returns>
	''' <remarks>
	''' </remarks>
	Private Function AddTableHtsB06x10Meisai2() As DataTable

		'クラス内で利用する為、Privateと定義
		Dim dt As New DataTable("M_HtsB06x10Meisai2x2019")

		' These fields match what ConvertHtsB06x10Meisai2 moves from M_HtsB06x10Meisai2019:
		' SohoGaitoKbn, TokubetsuShikenKenkyuhiNaiyo and TokubetsuShikenKenkyuhiGaku.
		dt.Columns.Add("JimushoID", GetType(String))
		' The IDs and MeisaiID are the key values ConvertHtsB06x10Meisai2 writes for each of its
		' five rows.
		dt.Columns.Add("NaibuID", GetType(Integer))
		dt.Columns.Add("MeisaiID", GetType(Integer))
		' A Char column. ConvertHtsB06x10Meisai2 gives it "0" on creation, before any values are
		' moved.
		dt.Columns.Add("SohoGaitoKbn", GetType(Char))
		dt.Columns.Add("TokubetsuShikenKenkyuhiNaiyo", GetType(String))
		dt.Columns.Add("TokubetsuShikenKenkyuhiGaku", GetType(Decimal))

		' The bookkeeping columns stay DBNull in the five rows created during conversion.
		dt.Columns.Add("RowVersion", GetType(Byte()))
		dt.Columns.Add("LastUpdateUserID", GetType(String))
		dt.Columns.Add("LastUpdateTime", GetType(DateTime))

		Return dt

	End Function


	''' <summary>
	''' ２次定義情報生成
	''' </summary>
	''' <remarks>２次定義情報転記にカラム追加が必要なテーブル定義の情報生成</remarks>
	Private Sub InitializeDefinitionInfo2nd()

		'追加するカラムは以下の通り
		'M_HtsBasicInfo2019
		'DataType
		'JigyoZeiritsuHenkoFlg3 System.Boolean
		m_addCoumunListBasicInfo = New Dictionary(Of String, String)
		' These type names are resolved later with Type.GetType, which finds mscorlib types
		' such as System.Boolean by name alone; other types would need an assembly-qualified
		' name. Dictionary.Add throws on a repeated column name, which would fail the
		' constructor.
		m_addCoumunListBasicInfo.Add("JigyoZeiritsuHenkoFlg3", "System.Boolean")

		'追加するカラムは以下の通り
		'M_HtsChihoBasicInfo2019
		'DataType
		'NofuNewYoshikiSelectKbn System.Boolean
		'YoteiNewYoshikiSelectKbn System.Boolean
		'C06xNewYoshikiSelectKbn System.Boolean
		'Y06x03NewYoshikiSelectKbn System.Boolean
		m_addCoumunListChihoBasicInfo = New Dictionary(Of String, String)
		' These four keys are also the columns ConvertDataHtsChihoBasicInfoFrom1To2 sets to
		' True, so a key added here is both created and set True.
		m_addCoumunListChihoBasicInfo.Add("NofuNewYoshikiSelectKbn", "System.Boolean")
		m_addCoumunListChihoBasicInfo.Add("YoteiNewYoshikiSelectKbn", "System.Boolean")
		m_addCoumunListChihoBasicInfo.Add("C06xNewYoshikiSelectKbn", "System.Boolean")
		m_addCoumunListChihoBasicInfo.Add("Y06x03NewYoshikiSelectKbn", "System.Boolean")

		'追加するカラムは以下の通り
		'M_HtsC06
		'DataType
		'ShotokuwariZeiritsuKbn System.Boolean
		m_addCoumunListHtsC06 = New Dictionary(Of String, String)
		' One Boolean flag, which SetColumnInitialValue sets False on every row of M_HtsC06x2019.
		m_addCoumunListHtsC06.Add("ShotokuwariZeiritsuKbn", "System.Boolean")

		'追加するカラムは以下の通り
		'M_HtsC06x05
		'DataType
		'KasanBumpaiChoseiForeignGaku System.Decimal 
		m_addCoumunListHtsC06x05 = New Dictionary(Of String, String)
		' SetColumnInitialValue would skip this Decimal entry anyway, and ConvertDataFrom1To2 does
		' not call it for this table.
		m_addCoumunListHtsC06x05.Add("KasanBumpaiChoseiForeignGaku", "System.Decimal")

		'追加するカラムは以下の通り
		'M_HtsC06x14
		'DataType
		'Nen400ikaZeiritsuKbn System.Boolean
		'Nen800ikaZeiritsuKbn System.Boolean
		'Nen800ChoZeiritsuKbn System.Boolean
		'KeigenZeiritsuKbn    System.Boolean
		m_addCoumunListHtsC06x14 = New Dictionary(Of String, String)
		' The four rate flags are added to M_HtsC06x14x2019, and all of them start False.
		m_addCoumunListHtsC06x14.Add("Nen400ikaZeiritsuKbn", "System.Boolean")
		m_addCoumunListHtsC06x14.Add("Nen800ikaZeiritsuKbn", "System.Boolean")
		m_addCoumunListHtsC06x14.Add("Nen800ChoZeiritsuKbn", "System.Boolean")
		m_addCoumunListHtsC06x14.Add("KeigenZeiritsuKbn", "System.Boolean")


		'追加するカラムは以下の通り
		'M_HtsC07x02x02
		'DataType
		'HoseigoJugyoshaSuCalcRitsuKbn System.Boolean
		m_addCoumunListHtsC07x02x02 = New Dictionary(Of String, String)
		' Same key as the C20x04x02 list below, kept in a separate dictionary because it belongs
		' to a separate table.
		m_addCoumunListHtsC07x02x02.Add("HoseigoJugyoshaSuCalcRitsuKbn", "System.Boolean")

		'追加するカラムは以下の通り
		'M_HtsC20x04x02
		'DataType
		'HoseigoJugyoshaSuCalcRitsuKbn System.Boolean
		m_addCoumunListHtsC20x04x02 = New Dictionary(Of String, String)
		m_addCoumunListHtsC20x04x02.Add("HoseigoJugyoshaSuCalcRitsuKbn", "System.Boolean")


		'削除するテーブル
		m_deleteTableNameList = New List(Of String)
		' RemoveTable throws when this table is absent, so every set passed through
		' ReDefineTableFrom1To2 must contain it.
		m_deleteTableNameList.Add("M_HtsC06x05x06x2019")

	End Sub

	''' <summary>
	''' テーブルの定義情報からカラム定義情報を返却する
	''' </summary>
	''' <param name="tableName">対象テーブル</param>
	''' <returns>テーブル定義情報</returns>
	''' <remarks></remarks>
	Private Function GetAddColumnInfo(ByVal tableName As String) As Dictionary(Of String, String)

		' The keys are 2019 table names. The same dictionary decides which columns
		' ReDefineTableFrom1To2 adds and which ConvertDataFrom1To2 initialises. A table not
		' listed returns Nothing and passes through unchanged.
		Select Case tableName
			' Each case returns the field itself, not a copy; the callers shown here only read it.
			Case "M_HtsBasicInfo2019"
				Return m_addCoumunListBasicInfo
			Case "M_HtsChihoBasicInfo2019"
				Return m_addCoumunListChihoBasicInfo
			Case "M_HtsC06x2019"
				Return m_addCoumunListHtsC06
			' M_HtsC06x05x2019 keeps its table and gains a column, whereas the separate
			' M_HtsC06x05x06x2019 is the table RemoveTable drops.
			Case "M_HtsC06x05x2019"
				Return m_addCoumunListHtsC06x05
			Case "M_HtsC06x14x2019"
				Return m_addCoumunListHtsC06x14
			Case "M_HtsC07x02x02x2019"
				Return m_addCoumunListHtsC07x02x02
			Case "M_HtsC20x04x02x2019"
				Return m_addCoumunListHtsC20x04x02
			Case Else
				' Nothing tells both callers to leave the table as they copied it.
				Return Nothing
		End Select

	End Function

	''' <summary>
	''' 旧定義から２次定義へ定義情報変換処理
	''' </summary>
	''' <param name="originalData">①定義のデータセット</param>
	''' <returns>２次定義のデータセット</returns>
	''' <remarks></remarks>
	Private Function ReDefineTableFrom1To2(ByVal originalData As DataSet) As DataSet

		' A new DataSet receives only table copies, so no relations between tables are carried
		' over from originalData.
		Dim resutlt As New DataSet
		Dim newTable As DataTable = Nothing
		Dim addColumnInfo As Dictionary(Of String, String) = Nothing

		' Tables are visited in originalData's order, so the result keeps that order without the
		' deleted table.
		For Each recordTable As DataTable In originalData.Tables

			' The copy keeps all rows. The added columns start as DBNull and get values only
			' in ConvertDataFrom1To2.
			newTable = recordTable.Copy

			'テーブル定義情報を取得する
			addColumnInfo = GetAddColumnInfo(newTable.TableName)

			' A table with no entry in GetAddColumnInfo skips AddColumn and is added as a plain
			' copy.
			If Not addColumnInfo Is Nothing Then

				'カラム追加処理
				newTable = Me.AddColumn(newTable, addColumnInfo)

				'Nullクリア
				addColumnInfo = Nothing

			End If

			' Adding the copy works because a table made by Copy belongs to no DataSet. Adding
			' recordTable itself would throw, since it already belongs to originalData.
			resutlt.Tables.Add(newTable)
			newTable = Nothing

		Next

		'要テーブル削除
		Me.RemoveTable(resutlt, m_deleteTableNameList)

		Return resutlt

	End Function

	''' <summary>
	''' データのコンバート処理
	''' </summary>
	''' <param name="userContext">コンテキスト情報</param>
	''' <param name="originalData">元のデータセット</param>
	''' <returns>コンバート後のデータセット</returns>
	''' <remarks></remarks>
	Private Function ConvertFrom1To2(ByVal userContext As UserContextData, ByVal originalData As DataSet) As DataSet

		'値調整
		Return Me.ConvertDataFrom1To2(userContext, originalData)

	End Function

	''' <summary>
	''' データのコンバート処理
	''' </summary>
	''' <param name="userContext">コンテキスト情報</param>
	''' <param name="originalData">元のデータセット</param>
	''' <returns>コンバート後のデータセット</returns>
	''' <remarks></remarks>
	Private Function ConvertDataFrom1To2(ByVal userContext As UserContextData, ByVal originalData As DataSet) As DataSet

		' The result is built from fresh copies, so the set passed in, whether redefined or the
		' caller's own, is left unchanged.
		Dim resutlt As New DataSet
		Dim newTable As DataTable = Nothing
		Dim addColumnInfo As Dictionary(Of String, String) = Nothing

		For Each recordTable As DataTable In originalData.Tables

			' Each table is copied before any value is set, so the per-table methods below edit
			' only the copy.
			newTable = recordTable.Copy

			' The two basic-info tables get their own rules instead of the generic False
			' default. M_HtsC06x05x2019 is skipped, so its added KasanBumpaiChoseiForeignGaku
			' stays DBNull.
			Select Case recordTable.TableName
				' This table's UpdateVersion is stamped with ConvertedVersion, and
				' JigyoZeiritsuHenkoFlg3 is set from the fiscal-year start instead of the False
				' default.
				Case "M_HtsBasicInfo2019"
					newTable = Me.ConvertDataHtsBasicInfoFrom1To2(userContext, newTable)
				' The four NewYoshikiSelectKbn flags of this table are set True.
				Case "M_HtsChihoBasicInfo2019"
					newTable = Me.ConvertDataHtsChihoBasicInfoFrom1To2(newTable)
				Case "M_HtsC06x05x2019"
					'データ再設定の必要なし
				Case Else
					'テーブル定義情報を取得する
					addColumnInfo = GetAddColumnInfo(newTable.TableName)

					' A table missing from GetAddColumnInfo passes through as a plain copy.
					If Not addColumnInfo Is Nothing Then

						'カラムの初期値設定
						newTable = Me.SetColumnInitialValue(newTable, addColumnInfo)

						'Nullクリア
						addColumnInfo = Nothing

					End If

			End Select

			'変更区分全てクリア
			newTable.AcceptChanges()
			' After the AcceptChanges above every row is Unchanged, so the conversion's edits
			' no longer show in RowState or GetChanges.
			resutlt.Tables.Add(newTable)
			newTable = Nothing

		Next

		' The result has the same tables, in the same order, as its input.
		Return resutlt

	End Function

	''' <summary>
	''' Version1→Version2　M_HtsBasicInfoテーブルのデータコンバート処理を行う
	''' </summary>
	''' <param name="userContext">コンテキスト情報</param>
	''' <param name="targetTable">対象データテーブル</param>
	''' <returns>コンバートしたデータテーブル</returns>
	''' <remarks></remarks>
	Private Function ConvertDataHtsBasicInfoFrom1To2(ByVal userContext As UserContextData, ByVal targetTable As DataTable) As DataTable

		'事業税率変更フラグ
		Dim ConsolidationFlg As Boolean

		' A fiscal year starting before 2019-10-01 gets True, and one starting on or after it
		' gets False. For example, 2019-09-30 gives True and 2019-10-01 gives False.
		If DateValue("2019/10/1") <= userContext.Komonsaki.FromJigyoNendo Then
			ConsolidationFlg = False
		Else
			'2019/10/1より前の場合
			ConsolidationFlg = True
		End If

		' UpdateVersion and the flag are set on every row, not only the first.
		For Each row As DataRow In targetTable.Rows
			' Writes ConvertedVersion, so RequireConvert returns False for this data
			' afterwards.
			Me.SetValue(row, "UpdateVersion", ConvertedVersion)
			' JigyoZeiritsuHenkoFlg3 is the column ReDefineTableFrom1To2 adds to
			' M_HtsBasicInfo2019.
			Me.SetValue(row, "JigyoZeiritsuHenkoFlg3", ConsolidationFlg)
		Next

		' There is no AcceptChanges here, unlike in the Chiho method; ConvertDataFrom1To2 calls it
		' for this table afterwards.
		Return targetTable

	End Function

	''' <summary>
	''' Version1→Version2　M_HtsChihoBasicInfoテーブルのデータコンバート処理を行う
	''' </summary>
	''' <param name="targetTable">対象データテーブル</param>
	''' <returns>コンバートしたデータテーブル</returns>
	''' <remarks></remarks>
	Private Function ConvertDataHtsChihoBasicInfoFrom1To2(ByVal targetTable As DataTable) As DataTable

		'全ての項目を有効(true)で作成する仕様への変更
		For Each row As DataRow In targetTable.Rows
			' Unlike SetColumnInitialValue, which defaults added Boolean columns to False,
			' these four are set True on every row.
			For Each updateColumn As KeyValuePair(Of String, String) In m_addCoumunListChihoBasicInfo
				' Example: a table with two rows gets eight True values, four per row.
				Me.SetValue(row, updateColumn.Key, True)
			Next
		Next

		' ConvertDataFrom1To2 calls AcceptChanges again afterwards, and that second call finds
		' nothing pending.
		targetTable.AcceptChanges()

		Return targetTable

	End Function

	''' <summary>
	''' カラム追加処理
	''' </summary>
	''' <param name="targetTable">対象データテーブル</param>
	''' <param name="addColumnInfo">追加するカラム情報</param>
	''' <returns>カラム追加したデータテーブル</returns>
	''' <remarks></remarks>
	Private Function AddColumn(ByVal targetTable As DataTable, ByVal addColumnInfo As Dictionary(Of String, String)) As DataTable

		' Each key becomes a column whose type is resolved from the stored name, for example
		' "System.Decimal" gives Decimal for KasanBumpaiChoseiForeignGaku.
		For Each addColumnName As KeyValuePair(Of String, String) In addColumnInfo
			' Columns.Add throws DuplicateNameException if the column already exists, which is
			' why Convert2 skips redefinition for data that has the new columns.
			targetTable.Columns.Add(addColumnName.Key, System.Type.GetType(addColumnName.Value))
		Next

		' Returns the same table it was given, now carrying the extra columns.
		Return targetTable

	End Function

	''' <summary>
	''' カラム初期値設定処理
	''' </summary>
	''' <param name="targetTable">対象データテーブル</param>
	''' <param name="addColumnInfo">追加するカラム情報</param>
	''' <returns>カラム初期値を設定したデータテーブル</returns>
	''' <remarks></remarks>
	Private Function SetColumnInitialValue(ByVal targetTable As DataTable, ByVal addColumnInfo As Dictionary(Of String, String)) As DataTable

		' Each row gets a value for every Boolean entry, so a three-row C06x14 table ends with
		' twelve False values.
		For Each row As DataRow In targetTable.Rows

			For Each updateColumn As KeyValuePair(Of String, String) In addColumnInfo
				' Only Boolean entries get a value, so a Decimal entry stays DBNull. If
				' Type.GetType cannot resolve a name it returns Nothing, and this comparison
				' throws NullReferenceException.
				If System.Type.GetType(updateColumn.Value).Equals(GetType(System.Boolean)) Then
					'boolean型の初期値はfalse
					Me.SetValue(row, updateColumn.Key, False)
				End If
			Next

		Next

		' Accepting here marks the new False values as original data, and ConvertDataFrom1To2
		' accepts again afterwards.
		targetTable.AcceptChanges()

		Return targetTable

	End Function

	''' <summary>
	''' テーブル削除処理
	''' </summary>
	''' <param name="targetDs">対象データセット</param>
	''' <param name="deleteTableNameList">削除するテーブル一覧</param>
	''' <remarks></remarks>
	Private Sub RemoveTable(ByVal targetDs As DataSet, ByVal deleteTableNameList As List(Of String))

		' Names are removed in list order. With the single entry in m_deleteTableNameList, only
		' M_HtsC06x05x06x2019 is removed.
		For Each deleteName As String In deleteTableNameList
			' Remove throws ArgumentException for a missing name, which ends the whole
			' redefinition.
			targetDs.Tables.Remove(deleteName)
		Next

	End Sub

	''' <summary>
	''' 集計データのコンバート区分を更新する
	''' </summary>
	''' <param name="userContext">コンテキスト情報</param>
	''' <param name="convertKbn">コンバート区分</param>
	''' <param name="convertedData">集計データ2019</param>
	''' <remarks>M_HtsBasicInfo2019のConvertFlgをTrueに設定</remarks>
	Private Sub UpdateConvertFlg(ByVal userContext As UserContextData, ByVal convertKbn As Boolean, _
	  ByVal convertedData As DataSet)

		' Every row of M_HtsBasicInfo2019 is flagged, not only the first.
		For Each conData As DataRow In convertedData.Tables("M_HtsBasicInfo2019").Rows
			' True is set on each row. An empty table leaves nothing flagged and raises no error.
			Me.SetValue(conData, "ConvertFlg", True)
		Next

	End Sub

End Class

' Reads, deletes and rewrites rows of M_HtsKampuSeikyusho for one pair of office ID and internal
' ID, implementing IHtsDac so that screen-level DACs can drive it generically. SelectInfo takes
' its query from SelectSQL and gives ExecSelect a factory for an empty dataset holding a table of
' the same name. InsertInfo writes every row of that table back, building its parameters from the
' dataset's columns. Callers replacing data call DeleteInfo and then InsertInfo on one connection
' and transaction, because DeleteInfo removes every row for the key pair whatever the dataset
' holds. The %NENDO% marker in the table name is passed on unexpanded; this class never replaces
' it.
Option Strict Off
Option Explicit On
Imports System.Data.SqlClient
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.DataAccess
Imports Jalnorex.Pap05.Framework.Library.Attribute

Namespace Pap05.Hts.DataAccess2025

	''' <summary>
	''' 還付請求書の内容を管理するテーブルのDAC
	''' </summary>
	''' <remarks></remarks>
	<ClassVersion("11.3.0")> _
	Public Class HtsKampuSeikyushoDac
		Inherits DacBase
		Implements IHtsDac

#Region " Declarations "

		' マスタテーブル名
		Private Const TableName As String = "M_HtsKampuSeikyusho"

#End Region

#Region " Properties "

		''' <summary>
		''' Screen DACs pass this key to FindDataset, so it must equal the name under which the
		''' result data stores this table's dataset.
		''' </summary>
		Public ReadOnly Property TypeDataSetId() As String Implements IHtsDac.TypeDataSetId
			Get
				Return "HtsKampuSeikyushoData"
			End Get
		End Property

#End Region

#Region " Select Method "

		''' <summary>
		''' 条件に該当するデータを返す
		''' </summary>
		''' <param name="JimushoID">事務所ID</param>
		''' <param name="NaibuID">内部ID</param>
		''' <param name="con">使用するコネクション</param>
		''' <param name="trans">トランザクション</param>
		''' <param name="DataVersion">サブシステムバージョン</param>
		''' <returns>DataSet</returns>
		''' <remarks></remarks>
		''' <history>
		'''     [9-5207] 2010/11/16
		''' </history>
		Public Function SelectInfo(ByVal JimushoID As String, _
				ByVal NaibuID As Integer, _
				Optional ByVal con As SqlConnection = Nothing, _
				Optional ByVal trans As SqlTransaction = Nothing, _
				Optional ByVal DataVersion As Integer = 0) As DataSet Implements IHtsDac.SelectInfo

			' SQL文
			Dim sql As String = Me.SelectSQL()
			' Only the two key parameters are supplied. Their names must match those declared
			' without values in SelectSQL.
			Dim params As New DacBase.ParameterCollection
			params.Add("@JimushoID", JimushoID)
			params.Add("@NaibuID", NaibuID)

			' データセットを返す
			If con Is Nothing Then
				' With no connection, ExecSelect runs on its own. GetHtsKampuSeikyusho supplies
				' the dataset that the rows are read into.
				Return Me.ExecSelect(sql, params, AddressOf GetHtsKampuSeikyusho, DataVersion)
			Else
				' When a connection is given, the read runs inside the caller's transaction, so it
				' sees deletes and inserts made earlier in that transaction.
				Return Me.ExecSelect(con, trans, sql, params, AddressOf GetHtsKampuSeikyusho, DataVersion)
			End If

		End Function

		''' <summary>
		''' 空データセットを返す 
		''' </summary>
		''' <returns>DataSet</returns>
		''' <remarks></remarks>
		''' <history>
		'''     [9-5207] 2010/11/16
		''' </history>
		Private Function GetHtsKampuSeikyusho() As DataSet

			' The table is created with no columns. Its name must equal TableName, because
			' InsertInfo reads ds.Tables(TableName).
			Dim ds As New DataSet

			' テーブルを追加
			ds.Tables.Add(TableName)

			Return ds
		End Function

		''' <summary>
		''' データを登録する
		''' </summary>
		''' <param name="ds">DataSet</param>
		''' <param name="con">使用するコネクション</param>
		''' <param name="trans">使用するトランザクション</param>
		''' <param name="DataVersion">サブシステムのデータバージョン</param>
		''' <param name="UserID">ユーザーID</param>
		''' <returns>登録件数</returns>
		''' <remarks></remarks>
		''' <history>
		'''     [9-5207] 2010/11/16
		''' </history>
		Public Function InsertInfo(ByVal ds As DataSet, _
				Optional ByVal con As SqlConnection = Nothing, _
				Optional ByVal trans As SqlTransaction = Nothing, _
				Optional ByVal DataVersion As Integer = 0, _
				Optional ByVal UserID As String = "") As Integer Implements IHtsDac.InsertInfo

			' パラメータコレクション
			Dim params As New DacBase.ParameterCollection
			' カラム名コレクション
			Dim keys As ArrayList
			' 作成したSQL文字列
			Dim sql As String
			'
			Dim colName As String

			' SQL作成
			sql = Me.GetInsertSQL(ds, TableName)
			' カラム取得
			keys = Me.GetColumnInfos(ds, False, TableName)

			' Parameters come from the column list built by GetColumnInfos. The comparison uses
			' ToUpper, so "@LastUpdateTime" becomes "@LASTUPDATETIME" and gets no parameter.
			For Each colName In keys
				If colName.ToUpper <> "@LASTUPDATETIME" Then
					params.Add(colName)
				End If
			Next

			' 追加件数の初期化
			Dim insertCount As Integer = 0

			' レコード毎の実行をする為、検索された行数分ループする
			For Each dr As DataRow In ds.Tables(TableName).Rows

				' 再利用するため、パラメータ名を順に取得する
				For Each colName In keys
					' データセットから値を取得、更新する
					If colName.ToUpper = "@LASTUPDATEUSERID" Then

						' The caller's UserID overwrites any value in the row, so every inserted
						' row records the saving user. The default is an empty string when no
						' UserID is passed.
						params.Items(colName).Value = UserID

					ElseIf colName.ToUpper = "@LASTUPDATETIME" Then
						' cpsに委ねる
						Continue For
					Else
						' The column name is the parameter name with "@" removed; for example,
						' "@JimushoID" reads dr("JimushoID"). A parameter with no matching DataRow
						' column makes the indexer throw and stops the loop.
						params.Items(colName).Value = dr(colName.Replace("@", ""))

					End If
				Next

				' 登録実行
				If con Is Nothing Then

					' The same parameter objects are reused for every row. The count adds the
					' result of each single-row insert.
					insertCount += Me.ExecInsert(sql, params, DataVersion)
				Else
					insertCount += Me.ExecInsert(con, trans, sql, params, DataVersion)
				End If

			Next

			' Returns the total across all rows, which is zero when the table has no rows.
			Return insertCount
		End Function

		''' <summary>
		''' データを削除する
		''' </summary>
		''' <param name="JimushoID">事務所ID</param>
		''' <param name="NaibuID">内部ID</param>
		''' <param name="con">使用するコネクション</param>
		''' <param name="trans">トランザクション</param>
		''' <param name="DataVersion">サブシステムバージョン</param>
		''' <returns></returns>
		''' <remarks></remarks>
		''' <history>
		'''     [9-5207] 2010/11/16
		''' </history>
		Public Function DeleteInfo(ByVal JimushoID As String, _
				ByVal NaibuID As Integer, _
				Optional ByVal con As SqlConnection = Nothing, _
				Optional ByVal trans As SqlTransaction = Nothing, _
				Optional ByVal DataVersion As Integer = 0) As Integer Implements IHtsDac.DeleteInfo

			' The delete is keyed on both IDs, so it clears every stored row for the pair, not
			' only the rows present in a dataset.
			Dim params As New DacBase.ParameterCollection
			Dim sql As String = ""

			sql &= "DELETE FROM " & TableName & "%NENDO% "
			sql &= "WHERE (JimushoID = @JimushoID) AND (NaibuID = @NaibuID) "

			'キー
			params.Add("@JimushoID", JimushoID)
			params.Add("@NaibuID", NaibuID)

			' Without a connection the delete runs outside any transaction. Combined with a later
			' insert, it is then not undone if that insert fails.
			If con Is Nothing Then
				Return Me.ExecDelete(sql, params, DataVersion)
			Else
				Return Me.ExecDelete(con, trans, sql, params, DataVersion)
			End If

		End Function

		''' <summary>
		''' SELECT文を返す。
		''' </summary>
		''' <returns></returns>
		''' <remarks></remarks>
		''' <history>
		'''     [9-5207] 2011/02/16
		''' </history>
		Public Function SelectSQL() As String Implements IHtsDac.SelectSQL

			' Builds the query from an empty HtsKampuSeikyushoData plus the two declared key
			' parameters. The ordering is then appended.
			Dim sql As New System.Text.StringBuilder

			'パラメータ設定
			Dim params As New DacBase.ParameterCollection
			params.Add("@JimushoID")
			params.Add("@NaibuID")

			' SQL作成
			sql.Append(Me.GetSelectSQL(New Jalnorex.Pap05.Hts.Data2025.HtsKampuSeikyushoData(), params, TableName))
			' 並び順
			sql.Append("ORDER BY JimushoID, NaibuID")

			Return sql.ToString

		End Function


#End Region

	End Class

End Namespace

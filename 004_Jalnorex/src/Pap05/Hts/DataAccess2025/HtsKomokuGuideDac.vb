' Reads, clears and rewrites the item-guide table M_HtsKomokuGuide through IHtsDac, keyed by
' office ID only. NaibuID is accepted to satisfy the interface but is never used, so every
' internal ID under one office shares the same rows. The SQL and parameter lists are written by
' hand, so a new column has to be added to SelectSQL, to InsertInfo's column and value lists, to
' its parameters and to the row loop together. DeleteInfo followed by InsertInfo replaces the
' office's whole guide set.
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.DataAccess
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports System.Data.SqlClient

Namespace Pap05.Hts.DataAccess2025

	''' <summary>
	''' 項目ガイドテーブルのDAC
	''' </summary>
	''' <remarks></remarks>
	<ClassVersion("11.3.0")> _
	Public Class HtsKomokuGuideDac
		Inherits DacBase
		Implements IHtsDac

#Region " Properties "

		''' <summary>
		''' Screen DACs pass this key to FindDataset, so it must match the dataset name that the
		''' result data uses.
		''' </summary>
		Public ReadOnly Property TypeDataSetId() As String Implements IHtsDac.TypeDataSetId
			Get
				Return "HtsKomokuGuideData"
			End Get
		End Property

#End Region

#Region "Select Method"

		'=======================================================
		'メソッド名：selectInfo 
		'機能　　　：条件に該当するデータを返す
		'=======================================================

		Public Function SelectInfo(ByVal JimushoID As String, _
				ByVal NaibuID As Integer, _
				Optional ByVal con As SqlConnection = Nothing, _
				Optional ByVal trans As SqlTransaction = Nothing, _
				Optional ByVal DataVersion As Integer = 0) As System.Data.DataSet Implements IHtsDac.SelectInfo
			Dim sql As String = Me.SelectSQL()
			Dim params As New DacBase.ParameterCollection
			' Only the office ID is bound, matching the single WHERE condition in SelectSQL.
			params.Add("@JimushoID", JimushoID)

			If con Is Nothing Then
				Return ExecSelect(sql, params, AddressOf GetHtsKomokuGuide, DataVersion)
			Else
				Return ExecSelect(con, trans, sql, params, AddressOf GetHtsKomokuGuide, DataVersion)
			End If

		End Function

		'=======================================================
		'メソッド名：GetHtsKomokuGuide 
		'機能　　　：空データテーブルを返す
		'=======================================================

		Private Function GetHtsKomokuGuide() As DataSet

			' The table name must equal "M_HtsKomokuGuide", because InsertInfo reads that exact
			' table from the dataset.
			Dim ds As New DataSet()

			' テーブルを追加
			ds.Tables.Add("M_HtsKomokuGuide")

			Return ds

		End Function

		'=======================================================
		'メソッド名：insertInfo 
		'機能　　　：データを登録する
		'=======================================================

		Public Function InsertInfo(ByVal ds As System.Data.DataSet, _
				Optional ByVal con As SqlConnection = Nothing, _
				Optional ByVal trans As SqlTransaction = Nothing, _
				Optional ByVal DataVersion As Integer = 0, _
				Optional ByVal UserId As String = "") As Integer Implements IHtsDac.InsertInfo

			Dim params As New DacBase.ParameterCollection
			Dim sql As New System.Text.StringBuilder
			Dim insertCount As Integer

			' SQL作成
			sql.Append("INSERT INTO M_HtsKomokuGuide%NENDO% ")
			' The column list and the VALUES list must stay in the same order: six columns in
			' each.
			sql.Append("   ( JimushoID, KomokuGuideNumber, ")
			sql.Append("GuideNumber, GuideItem, LastUpdateUserID, LastUpdateTime) ")
			sql.Append("VALUES    ( @JimushoID, @KomokuGuideNumber, ")
			sql.Append("@GuideNumber, @GuideItem, @LastUpdateUserID, @LastUpdateTime) ")

			' Each placeholder in the INSERT gets one parameter. A missing parameter would leave
			' that placeholder unbound.
			params.Add("@JimushoID")
			params.Add("@KomokuGuideNumber")
			params.Add("@GuideNumber")
			params.Add("@GuideItem")
			params.Add("@LastUpdateUserID")
			params.Add("@LastUpdateTime")

			' 追加件数の初期化
			insertCount = 0

			' レコード毎の実行をする為、検索された行数分ループする
			For Each dr As DataRow In ds.Tables("M_HtsKomokuGuide").Rows

				' データセットの値をセットする
				params.Items("@JimushoID").Value = dr("JimushoID")
				' The row's values overwrite the same parameter objects on every pass.
				params.Items("@KomokuGuideNumber").Value = dr("KomokuGuideNumber")
				params.Items("@GuideNumber").Value = dr("GuideNumber")
				params.Items("@GuideItem").Value = dr("GuideItem")
				' The last-update user always comes from the caller, not from the row.
				params.Items("@LastUpdateUserID").Value = UserId
				' Now is evaluated once per row, so rows saved in one call can carry slightly
				' different timestamps.
				params.Items("@LastUpdateTime").Value = Now

				If con Is Nothing Then
					' The StringBuilder text is the same for every row; only the parameter values
					' change.
					insertCount += Me.ExecInsert(sql.ToString, params, DataVersion)
				Else
					insertCount += ExecInsert(con, trans, sql.ToString, params, DataVersion)
				End If

			Next

			' 登録件数を返す
			Return insertCount

		End Function

		'=======================================================
		'メソッド名：deleteInfo 
		'機能　　　：データを削除する（条件は、事務所ID)
		'=======================================================

		Public Function DeleteInfo(ByVal JimushoID As String, _
				ByVal NaibuID As Integer, _
				Optional ByVal con As SqlConnection = Nothing, _
				Optional ByVal trans As SqlTransaction = Nothing, _
				Optional ByVal DataVersion As Integer = 0) As Integer Implements IHtsDac.DeleteInfo

			Dim params As New DacBase.ParameterCollection
			Dim sql As String = ""

			sql &= "DELETE FROM M_HtsKomokuGuide%NENDO% "
			' Filtering on JimushoID alone removes the guide rows of every internal ID under the
			' office.
			sql &= "WHERE (JimushoID = @JimushoID)"

			'キー
			params.Add("@JimushoID", JimushoID)

			' データを返す
			If con Is Nothing Then
				Return ExecDelete(sql, params, DataVersion)
			Else
				Return ExecDelete(con, trans, sql, params, DataVersion)
			End If

		End Function

		Public Function SelectSQL() As String Implements IHtsDac.SelectSQL
			Dim sql As New System.Text.StringBuilder

			' SQL文の作成
			sql.Append("SELECT JimushoID, KomokuGuideNumber, ")
			' RowVersion is read here but is not in InsertInfo's column list.
			sql.Append("GuideNumber, GuideItem, RowVersion, LastUpdateUserID, LastUpdateTime ")
			sql.Append("FROM  M_HtsKomokuGuide%NENDO% ")
			sql.Append("WHERE (JimushoID = @JimushoID) ")
			' The ordering groups rows by item number and then by guide number, for example item 1
			' guides 1, 2, then item 2.
			sql.Append("ORDER BY JimushoID, KomokuGuideNumber, GuideNumber")

			Return sql.ToString
		End Function
#End Region


	End Class

End Namespace

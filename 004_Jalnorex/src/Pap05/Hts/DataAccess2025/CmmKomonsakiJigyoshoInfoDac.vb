' Reads, inserts and deletes the rows of M_CmmKomonsakiJigyoshoInfo that belong to one JimushoID
' and NaibuID pair. Unlike the class that builds its SQL through helpers, every statement here
' lists its columns explicitly, so the column names in the SELECT and INSERT text, the registered
' parameter names and the DataRow lookups must all stay in step whenever a column is added or
' renamed. Each method runs either on the caller's connection and transaction or, when the
' connection is Nothing, through the DacBase overloads that take no connection.
Imports System.Text
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.DataAccess
Imports Jalnorex.Pap05.Hts.Data2025

Namespace Pap05.Hts.DataAccess2025
	''' <summary>
	''' 顧問先基本情報（事業所情報） Data 
	''' </summary>
	''' <remarks></remarks>
	<ClassVersion("11.3.0")>
	Public Class CmmKomonsakiJigyoshoInfoDac
		Inherits DacBase
		Implements IHtsDac

		' DataSet型ID取得 
		ReadOnly Property TypeDataSetId As String Implements IHtsDac.TypeDataSetId
			Get
				' This name matches the typed data class for this table.
				Return "CmmKomonsakiJigyoshoInfoData"
			End Get
		End Property

		''' <summary> 顧問先基本情報（事業所情報）抽出処理 </summary>
		''' <param name="JimushoID">事務所ID</param>
		''' <param name="NaibuID">内部ID</param>
		''' <param name="con">DBコネクション(省略可:指定した場合はコネクションをオープンしたままにする)</param>
		''' <param name="trans">トランザクションオブジェクト(省略可)</param>
		''' <param name="DataVersion">呼び出し元バージョン</param>
		''' <returns>DataSet</returns>
        Public Function SelectInfo(ByVal JimushoID As String,
									ByVal NaibuID As Integer,
									Optional ByVal con As SqlClient.SqlConnection = Nothing,
								    Optional ByVal trans As SqlClient.SqlTransaction = Nothing,
								    Optional ByVal DataVersion As Integer = 0) As DataSet Implements IHtsDac.SelectInfo

            Dim sql As String = ""
            Dim prmList As DacBase.ParameterCollection

            ' SQL生成,パラメータ取得
            sql = SelectSQL()
            ' The parameter names must match the @JimushoID and @NaibuID placeholders in the WHERE
            ' clause that SelectSQL writes.
            prmList = New DacBase.ParameterCollection
            prmList.Add("@JimushoID", JimushoID)
            prmList.Add("@NaibuID", NaibuID)

            ' SELECT処理実行
            If con Is Nothing Then
                ' GetCmmKomonsakiJigyoshoInfo is passed as a delegate that supplies the empty
                ' DataSet the result is loaded into.
                Return ExecSelect(sql, prmList, AddressOf GetCmmKomonsakiJigyoshoInfo, DataVersion)
            Else
                Return ExecSelect(con, trans, sql, prmList, AddressOf GetCmmKomonsakiJigyoshoInfo, DataVersion)
            End If

        End Function

		''' <summary>
		''' The table name created here is the same one InsertInfo reads rows from, so the select
		''' and insert code agree on where the data sits.
		''' </summary>
		Private Function GetCmmKomonsakiJigyoshoInfo() As DataSet

			Dim ds As New DataSet
			ds.Tables.Add("M_CmmKomonsakiJigyoshoInfo")
			Return ds

		End Function

		''' <summary> 顧問先基本情報（事業所情報）挿入処理 </summary>
		''' <param name="ds">更新データを設定したＤｓ</param>
		''' <param name="con">DBコネクション(省略可:指定した場合はコネクションをオープンしたままにする)</param>
		''' <param name="trans">トランザクションオブジェクト(省略可)</param>
		''' <param name="DataVersion">呼び出し元バージョン</param>
		''' <param name="UserID">バッチを実行するユーザーのＩＤ(省略可)</param>省略された場合には更新項目割り当て情報.txtのUpdateUserIdで定義されたユーザーので設定する
		''' <returns>更新データ件数</returns>
		''' <remarks></remarks>
        Public Function InsertInfo(ByVal ds As DataSet,
                                   Optional ByVal con As SqlClient.SqlConnection = Nothing,
                                   Optional ByVal trans As SqlClient.SqlTransaction = Nothing,
                                   Optional ByVal DataVersion As Integer = 0,
                                   Optional ByVal UserID As String = "") As Integer Implements IHtsDac.InsertInfo

            ' 関数の戻り値
            InsertInfo = 0

            ' 作業用変数
            Dim prmList As New DacBase.ParameterCollection

            ' SQL文文字列
			Dim sql As New StringBuilder()
			' The column list leaves out RowVersion, which SelectSQL does read. Each placeholder
			' in VALUES matches its column by position.
			sql.Append("INSERT INTO M_CmmKomonsakiJigyoshoInfo ")
			sql.Append("   ( JimushoID, NaibuID, ")
			sql.Append("JigyoshoCode, JigyoshoName, Todofuken, ShikuchosonCode, Address1, Address2, Tel, JigyoNaiyo, SekininshaName, Kankei, ")
			sql.Append("TodofukenZeiJimushoCode, TodofukenZeiJimushoName, ShikuchosonYakubaCode, ShikuchosonYakubaname, LastUpdateUserID, LastUpdateTime) ")
			sql.Append("VALUES    ( @JimushoID, @NaibuID, ")
			sql.Append("@JigyoshoCode, @JigyoshoName, @Todofuken, @ShikuchosonCode, @Address1, @Address2, @Tel, @JigyoNaiyo, @SekininshaName, @Kankei, ")
			sql.Append("@TodofukenZeiJimushoCode, @TodofukenZeiJimushoName, @ShikuchosonYakubaCode, @ShikuchosonYakubaname, @LastUpdateUserID, @LastUpdateTime) ")
			' The parameters registered below are the values for these placeholders. Each name
			' must match a placeholder exactly, and they are registered once and refilled for
			' every row.
			Dim sqlstr As String = sql.ToString()

			' パラメータ設定
			prmList.Add("@JimushoID")
			prmList.Add("@NaibuID")
			prmList.Add("@JigyoshoCode")
			prmList.Add("@JigyoshoName")
			prmList.Add("@Todofuken")
			prmList.Add("@ShikuchosonCode")
			prmList.Add("@Address1")
			prmList.Add("@Address2")
			prmList.Add("@Tel")
			prmList.Add("@JigyoNaiyo")
			prmList.Add("@SekininshaName")
			prmList.Add("@Kankei")
			prmList.Add("@TodofukenZeiJimushoCode")
			prmList.Add("@TodofukenZeiJimushoName")
			prmList.Add("@ShikuchosonYakubaCode")
			prmList.Add("@ShikuchosonYakubaname")
			prmList.Add("@LastUpdateUserID")
			prmList.Add("@LastUpdateTime")

			' Every row of the table is inserted. An empty table executes nothing and returns 0.
			For Each dataRow As DataRow In ds.Tables("M_CmmKomonsakiJigyoshoInfo").Rows

				' A column missing from the DataRow makes the indexer throw before this row is
				' inserted. Any rows inserted earlier in the loop are still counted by the
				' database.
				prmList("@JimushoID").Value = dataRow("JimushoID")
				prmList("@NaibuID").Value = dataRow("NaibuID")
				prmList("@JigyoshoCode").Value = dataRow("JigyoshoCode")
				prmList("@JigyoshoName").Value = dataRow("JigyoshoName")
				prmList("@Todofuken").Value = dataRow("Todofuken")
				prmList("@ShikuchosonCode").Value = dataRow("ShikuchosonCode")
				prmList("@Address1").Value = dataRow("Address1")
				prmList("@Address2").Value = dataRow("Address2")
				prmList("@Tel").Value = dataRow("Tel")
				prmList("@JigyoNaiyo").Value = dataRow("JigyoNaiyo")
				prmList("@SekininshaName").Value = dataRow("SekininshaName")
				prmList("@Kankei").Value = dataRow("Kankei")
				prmList("@TodofukenZeiJimushoCode").Value = dataRow("TodofukenZeiJimushoCode")
				prmList("@TodofukenZeiJimushoName").Value = dataRow("TodofukenZeiJimushoName")
				prmList("@ShikuchosonYakubaCode").Value = dataRow("ShikuchosonYakubaCode")
				prmList("@ShikuchosonYakubaname").Value = dataRow("ShikuchosonYakubaname")
				' The user ID written is the argument exactly as passed, the same value for every
				' row.
				prmList("@LastUpdateUserID").Value = UserID
				' Now is read again on every pass, so rows inserted in one call can carry slightly
				' different timestamps.
				prmList("@LastUpdateTime").Value = Now

                ' INSERT処理実行
                If con Is Nothing Then
                    ' The per-row insert counts are added into the function's return value.
                    InsertInfo += ExecInsert(sqlstr, prmList, DataVersion)
                Else
                    InsertInfo += ExecInsert(con, trans, sqlstr, prmList, DataVersion)
                End If

            Next

        End Function

        ''' <summary> 顧問先基本情報（事業所情報）削除処理 </summary>
        ''' <param name="JimushoID">事務所ID</param>
        ''' <param name="NaibuID">内部ID</param>
        ''' <param name="con">DBコネクション(省略可:指定した場合はコネクションをオープンしたままにする)</param>
        ''' <param name="trans">トランザクションオブジェクト(省略可)</param>
        ''' <param name="DataVersion">呼び出し元バージョン</param>
        ''' <returns>削除件数</returns>
        Public Function DeleteInfo(ByVal JimushoID As String,
                                   ByVal NaibuID As Integer,
                                   Optional ByVal con As SqlClient.SqlConnection = Nothing,
                                   Optional ByVal trans As SqlClient.SqlTransaction = Nothing,
                                   Optional ByVal DataVersion As Integer = 0) As Integer Implements IHtsDac.DeleteInfo

            'SQL文文字列
            Dim sql As String = ""
            ' Removes every establishment row for the key pair at once and returns the deleted
            ' count as reported by ExecDelete.
            sql &= "DELETE FROM M_CmmKomonsakiJigyoshoInfo "
            sql &= "WHERE (JimushoID = @JimushoID) AND (NaibuID = @NaibuID) "

			Dim prmList As New DacBase.ParameterCollection
			prmList.Add("@JimushoID", JimushoID)
			prmList.Add("@NaibuID", NaibuID)

			'SQL実行
			If con Is Nothing Then
				Return ExecDelete(sql, prmList, DataVersion)
			Else
				Return ExecDelete(con, trans, sql, prmList, DataVersion)
			End If

        End Function

		''' <summary>
		''' レコード抽出用SELECT文字列の取得
		''' </summary>
		Public Function SelectSQL() As String Implements IHtsDac.SelectSQL
            ' The column list is written out by hand, so any table change has to be mirrored here,
            ' in the INSERT text and in the row lookups.
            Dim sql As String = ""
            sql &= "SELECT JimushoID, NaibuID, "
            sql &= "JigyoshoCode, JigyoshoName, Todofuken, ShikuchosonCode, Address1, Address2, Tel, JigyoNaiyo, SekininshaName, Kankei, "
            ' RowVersion and the last-update columns are selected even though InsertInfo writes no
            ' RowVersion and sets its own last-update values.
            sql &= "TodofukenZeiJimushoCode, TodofukenZeiJimushoName, ShikuchosonYakubaCode, ShikuchosonYakubaname, RowVersion, LastUpdateUserID, LastUpdateTime "
            sql &= "FROM  M_CmmKomonsakiJigyoshoInfo "
            sql &= "WHERE (JimushoID = @JimushoID) AND (NaibuID = @NaibuID) "
            ' Within one JimushoID and NaibuID pair, the rows come back ordered by JigyoshoCode.
            sql &= "ORDER BY JimushoID, NaibuID, JigyoshoCode "
            Return sql
        End Function

    End Class

End Namespace

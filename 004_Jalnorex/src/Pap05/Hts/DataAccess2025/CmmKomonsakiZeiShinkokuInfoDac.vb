' Reads, inserts and deletes rows of M_CmmKomonsakiZeiShinkokuInfo that are keyed by JimushoID and
' NaibuID, with each row identified further by Kisu. SelectInfo binds the two key values to the
' SQL from SelectSQL and passes the base class GetCmmKomonsakiZeiShinkokuInfo, which supplies a
' DataSet whose table is named TABLE_NAME. InsertInfo iterates a table with that same name, so a
' DataSet from SelectInfo can be passed back to it. DeleteInfo's WHERE clause is identical to
' SelectSQL's, so both act on the same set of rows. con decides whether the caller's connection
' and transaction are passed on.
Imports System.Text
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.DataAccess
Imports System.Data
Imports System.Data.SqlClient

Namespace Pap05.Hts.DataAccess2025
<ClassVersion("11.3.0")> _
Public Class CmmKomonsakiZeiShinkokuInfoDac
  Inherits DacBase
  Implements IHtsDac

  ''' <summary>
  ''' 参照するテーブル
  ''' </summary>
  Private Const TABLE_NAME As String = "M_CmmKomonsakiZeiShinkokuInfo"

  ''' <summary>
  ''' TypeDataSetId
  ''' </summary>
  Public ReadOnly Property TypeDataSetId() As String Implements IHtsDac.TypeDataSetId
    Get
      Return "CmmKomonsakiZeiShinkokuInfoData"
    End Get
  End Property

  ''' <summary>
  ''' Cmm顧問先税務申告情報を検索する
  ''' </summary>
  ''' <param name="JimushoID">事務所ID</param>
  ''' <param name="NaibuID">内部ID</param>
  ''' <param name="con">SqlConnectionオブジェクト</param>
  ''' <param name="trans">SqlTransactionオブジェクト</param>
  ''' <param name="DataVersion">データバージョン(0:最新、1:運用、2:開発)</param>
  ''' <returns>検索結果</returns>
  Public Function SelectInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As DataSet Implements IHtsDac.SelectInfo

    ' The two parameters below fill the @JimushoID and @NaibuID placeholders in this text, so
    ' renaming either side breaks the binding.
    Dim strSQL As String = SelectSQL()
    Dim objParamColl As ParameterCollection = New ParameterCollection
    objParamColl.Add("@JimushoID", JimushoID)
    objParamColl.Add("@NaibuID", NaibuID)

    ' trans is used only when con is also supplied; otherwise the connection-less overload runs.
    If con Is Nothing Then
      Return ExecSelect(strSQL, objParamColl, AddressOf GetCmmKomonsakiZeiShinkokuInfo, DataVersion)
    Else
      Return ExecSelect(con, trans, strSQL, objParamColl, AddressOf GetCmmKomonsakiZeiShinkokuInfo, DataVersion)
    End If

  End Function

  ''' <summary>
  ''' Cmm顧問先税務申告情報のデータセットを取得する
  ''' </summary>
  ''' <returns>cmm顧問先税務申告情報のデータセット</returns>
  Private Function GetCmmKomonsakiZeiShinkokuInfo() As DataSet

    ' Only the table name is set here. Sharing TABLE_NAME with InsertInfo keeps the select result
    ' usable as insert input.
    Dim ds As DataSet = New DataSet
    ds.Tables.Add(TABLE_NAME)
    Return ds

  End Function

  ''' <summary>
  ''' Cmm顧問先税務申告情報テーブルへの登録処理
  ''' </summary>
  ''' <param name="ds">登録するデータセット</param>
  ''' <param name="con">SqlConnectionオブジェクト</param>
  ''' <param name="trans">SqlTransactionオブジェクト</param>
  ''' <param name="DataVersion">データバージョン(0:最新、1:運用、2:開発)</param>
  ''' <param name="UserID">更新者</param>
  Public Function InsertInfo(ByVal ds As DataSet, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0, Optional ByVal UserID As String = "") As Integer Implements IHtsDac.InsertInfo

    ' The parameter names are registered once, before the loop, and then reused with new values
    ' for each row.
    Dim objParamColl As ParameterCollection = New ParameterCollection
    Dim strSQL As New StringBuilder

    '========================= INSERT文の生成 Start =========================
    strSQL.Append("INSERT INTO " & TABLE_NAME & " ")
    strSQL.Append("   ( JimushoID, NaibuID, ")
    strSQL.Append("Kisu, KishuHiduke, KimatsuHiduke, KazeiKbn, KazeiUriagedaka, Shohizei, Todokedesho1, TeishutsuDate1, TekiyoStartDate1, Todokedesho2, ")
    ' RowVersion is selected by SelectSQL but is not inserted here, so its value in the source
    ' rows is not written.
    strSQL.Append("TeishutsuDate2, TekiyoStartDate2, Todokedesho3, TeishutsuDate3, TekiyoStartDate3, LastUpdateUserID, LastUpdateTime) ")
    strSQL.Append("VALUES    ( @JimushoID, @NaibuID, ")
    strSQL.Append("@Kisu, @KishuHiduke, @KimatsuHiduke, @KazeiKbn, @KazeiUriagedaka, @Shohizei, @Todokedesho1, @TeishutsuDate1, @TekiyoStartDate1, @Todokedesho2, ")
    strSQL.Append("@TeishutsuDate2, @TekiyoStartDate2, @Todokedesho3, @TeishutsuDate3, @TekiyoStartDate3, @LastUpdateUserID, @LastUpdateTime) ")
    '========================= INSERT文の生成 End =========================
    Dim strInsert As String = strSQL.ToString

    objParamColl.Add("@JimushoID")
    objParamColl.Add("@NaibuID")
    objParamColl.Add("@Kisu")
    objParamColl.Add("@KishuHiduke")
    objParamColl.Add("@KimatsuHiduke")
    objParamColl.Add("@KazeiKbn")
    objParamColl.Add("@KazeiUriagedaka")
    objParamColl.Add("@Shohizei")
    objParamColl.Add("@Todokedesho1")
    objParamColl.Add("@TeishutsuDate1")
    objParamColl.Add("@TekiyoStartDate1")
    objParamColl.Add("@Todokedesho2")
    objParamColl.Add("@TeishutsuDate2")
    objParamColl.Add("@TekiyoStartDate2")
    objParamColl.Add("@Todokedesho3")
    objParamColl.Add("@TeishutsuDate3")
    objParamColl.Add("@TekiyoStartDate3")
    objParamColl.Add("@LastUpdateUserID")
    objParamColl.Add("@LastUpdateTime")

    ' This total adds up what each ExecInsert returns. An empty table gives 0.
    Dim intRecordCount As Integer = 0
    ' ds must contain a table named TABLE_NAME, and each row must carry every column read below,
    ' or the lookup fails.
    For Each dr As DataRow In ds.Tables(TABLE_NAME).Rows

      objParamColl.Items("@JimushoID").Value = dr("JimushoID")
      objParamColl.Items("@NaibuID").Value = dr("NaibuID")
      objParamColl.Items("@Kisu").Value = dr("Kisu")
      objParamColl.Items("@KishuHiduke").Value = dr("KishuHiduke")
      objParamColl.Items("@KimatsuHiduke").Value = dr("KimatsuHiduke")
      objParamColl.Items("@KazeiKbn").Value = dr("KazeiKbn")
      objParamColl.Items("@KazeiUriagedaka").Value = dr("KazeiUriagedaka")
      objParamColl.Items("@Shohizei").Value = dr("Shohizei")
      objParamColl.Items("@Todokedesho1").Value = dr("Todokedesho1")
      objParamColl.Items("@TeishutsuDate1").Value = dr("TeishutsuDate1")
      objParamColl.Items("@TekiyoStartDate1").Value = dr("TekiyoStartDate1")
      objParamColl.Items("@Todokedesho2").Value = dr("Todokedesho2")
      objParamColl.Items("@TeishutsuDate2").Value = dr("TeishutsuDate2")
      objParamColl.Items("@TekiyoStartDate2").Value = dr("TekiyoStartDate2")
      objParamColl.Items("@Todokedesho3").Value = dr("Todokedesho3")
      objParamColl.Items("@TeishutsuDate3").Value = dr("TeishutsuDate3")
      objParamColl.Items("@TekiyoStartDate3").Value = dr("TekiyoStartDate3")
      ' LastUpdateUserID and LastUpdateTime ignore any values in the row. Now is read per
      ' iteration, so each row gets its own timestamp.
      objParamColl.Items("@LastUpdateUserID").Value = UserID
      objParamColl.Items("@LastUpdateTime").Value = Now

      If con Is Nothing Then
        ' One statement runs per row. For example, two rows each reporting 1 give a return of 2.
        intRecordCount += ExecInsert(strInsert, objParamColl, DataVersion)
      Else
        intRecordCount += ExecInsert(con, trans, strInsert, objParamColl, DataVersion)
      End If

    Next

    Return intRecordCount

  End Function

  ''' <summary>
  ''' Cmm顧問先税務申告情報テーブルに登録されているデータを削除する
  ''' </summary>
  ''' <param name="JimushoID">事務所ID</param>
  ''' <param name="NaibuID">内部ID</param>
  ''' <param name="con">SqlConnectionオブジェクト</param>
  ''' <param name="trans">SqlTransactionオブジェクト</param>
  ''' <param name="DataVersion">データバージョン(0:最新、1:運用、2:開発)</param>
  ''' <returns>削除件数</returns>
  Public Function DeleteInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As Integer Implements IHtsDac.DeleteInfo

    Dim objParamColl As ParameterCollection = New ParameterCollection
    Dim strSQL As String = ""

    strSQL += "DELETE FROM " & TABLE_NAME & " "
    ' This is the same key filter SelectSQL uses.
    strSQL += "WHERE (JimushoID = @JimushoID) AND (NaibuID = @NaibuID) "

    objParamColl.Add("@JimushoID", JimushoID)
    objParamColl.Add("@NaibuID", NaibuID)
    If con Is Nothing Then
      Return ExecDelete(strSQL, objParamColl, DataVersion)
    Else
      Return ExecDelete(con, trans, strSQL, objParamColl, DataVersion)
    End If

  End Function

  ''' <summary>
  ''' Cmm顧問先税務申告情報を取得するＳＱＬ分取得
  ''' </summary>
  ''' <returns>取得用SQL文</returns>
  Public Function SelectSQL() As String Implements IHtsDac.SelectSQL

    Dim strSelect As String = ""

    strSelect += "SELECT JimushoID, NaibuID, "
    strSelect += "Kisu, KishuHiduke, KimatsuHiduke, KazeiKbn, KazeiUriagedaka, Shohizei, Todokedesho1, TeishutsuDate1, TekiyoStartDate1, Todokedesho2, "
    strSelect += "TeishutsuDate2, TekiyoStartDate2, Todokedesho3, TeishutsuDate3, TekiyoStartDate3, RowVersion, LastUpdateUserID, LastUpdateTime "
    strSelect += "FROM  " & TABLE_NAME & " "
    strSelect += "WHERE (JimushoID = @JimushoID) AND (NaibuID = @NaibuID) "
    ' Within one key, rows are ordered by Kisu.
    strSelect += "ORDER BY JimushoID, NaibuID, Kisu "

    Return strSelect

  End Function

End Class
End Namespace

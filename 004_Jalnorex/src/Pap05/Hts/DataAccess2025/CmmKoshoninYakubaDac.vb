' Reads, inserts and deletes rows of M_CmmKoshoninYakuba as a single list, with no key filter. The
' JimushoID and NaibuID arguments required by IHtsDac are accepted by SelectInfo and DeleteInfo
' but appear in neither statement. SelectInfo passes the base class GetCmmKoshoninYakuba, whose
' table name matches the one InsertInfo iterates. DeleteInfo and SelectSQL both cover every row of
' the table, so a delete removes everything a select returns.
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.DataAccess
Imports System.Data
Imports System.Data.SqlClient

Namespace Pap05.Hts.DataAccess2025
<ClassVersion("11.3.0")> _
Public Class CmmKoshoninYakubaDac
  Inherits DacBase
  Implements IHtsDac

  ''' <summary>
  ''' 参照するテーブル
  ''' </summary>
  Private Const TABLE_NAME As String = "M_CmmKoshoninYakuba"

  ''' <summary>
  ''' TypeDataSetId
  ''' </summary>
  Public ReadOnly Property TypeDataSetId() As String Implements IHtsDac.TypeDataSetId
    Get
      Return "CmmKoshoninYakubaData"
    End Get
  End Property

  ''' <summary>
  ''' Cmm公証人役場を検索する
  ''' </summary>
  ''' <param name="JimushoID">事務所ID</param>
  ''' <param name="NaibuID">内部ID</param>
  ''' <param name="con">SqlConnectionオブジェクト</param>
  ''' <param name="trans">SqlTransactionオブジェクト</param>
  ''' <param name="DataVersion">データバージョン(0:最新、1:運用、2:開発)</param>
  ''' <returns>検索結果</returns>
  Public Function SelectInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As DataSet Implements IHtsDac.SelectInfo

    ' SelectSQL has no placeholders, so the parameter collection stays empty and JimushoID and
    ' NaibuID go unused.
    Dim strSQL As String = SelectSQL()
    Dim objParamColl As ParameterCollection = New ParameterCollection

    ' When con is Nothing, trans is also dropped and the overload without a connection runs.
    If con Is Nothing Then
      Return ExecSelect(strSQL, objParamColl, AddressOf GetCmmKoshoninYakuba, DataVersion)
    Else
      Return ExecSelect(con, trans, strSQL, objParamColl, AddressOf GetCmmKoshoninYakuba, DataVersion)
    End If

  End Function

  ''' <summary>
  ''' Cmm公証人役場のデータセットを取得する
  ''' </summary>
  ''' <returns>cmm公証人役場のデータセット</returns>
  Private Function GetCmmKoshoninYakuba() As DataSet

    ' The table is named from TABLE_NAME, the same name InsertInfo reads rows from.
    Dim ds As DataSet = New DataSet
    ds.Tables.Add(TABLE_NAME)
    Return ds

  End Function

  ''' <summary>
  ''' Cmm公証人役場テーブルへの登録処理
  ''' </summary>
  ''' <param name="ds">登録するデータセット</param>
  ''' <param name="con">SqlConnectionオブジェクト</param>
  ''' <param name="trans">SqlTransactionオブジェクト</param>
  ''' <param name="DataVersion">データバージョン(0:最新、1:運用、2:開発)</param>
  ''' <param name="UserID">更新者</param>
  Public Function InsertInfo(ByVal ds As DataSet, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0, Optional ByVal UserID As String = "") As Integer Implements IHtsDac.InsertInfo

    Dim objParamColl As ParameterCollection = New ParameterCollection
    ' The INSERT text is built once and reused unchanged for every row; only the parameter values
    ' change.
    Dim strSQL As String = ""

    '========================= INSERT文の生成 Start =========================
    strSQL += "INSERT INTO " & TABLE_NAME & " "
    strSQL += "   ( Todofuken, KoshoninYakubaName, "
    ' RowVersion is not in this column list although SelectSQL returns it, so it is not copied
    ' from the source rows.
    strSQL += "KoshoninYakubaCode, ZipCode, Address, Tel, LastUpdateUserID, LastUpdateTime) "
    strSQL += "VALUES    ( @Todofuken, @KoshoninYakubaName, "
    strSQL += "@KoshoninYakubaCode, @ZipCode, @Address, @Tel, @LastUpdateUserID, @LastUpdateTime) "
    '========================= INSERT文の生成 End =========================

    objParamColl.Add("@Todofuken")
    ' These names must match the placeholders above, because the loop looks each parameter up by
    ' its exact string.
    objParamColl.Add("@KoshoninYakubaName")
    objParamColl.Add("@KoshoninYakubaCode")
    objParamColl.Add("@ZipCode")
    objParamColl.Add("@Address")
    objParamColl.Add("@Tel")
    objParamColl.Add("@LastUpdateUserID")
    objParamColl.Add("@LastUpdateTime")

    ' This total sums the ExecInsert results, and an empty table returns 0.
    Dim intRecordCount As Integer = 0
    ' ds must contain a table named TABLE_NAME whose rows have every column read below.
    For Each dr As DataRow In ds.Tables(TABLE_NAME).Rows

      objParamColl.Items("@Todofuken").Value = dr("Todofuken")
      objParamColl.Items("@KoshoninYakubaName").Value = dr("KoshoninYakubaName")
      objParamColl.Items("@KoshoninYakubaCode").Value = dr("KoshoninYakubaCode")
      objParamColl.Items("@ZipCode").Value = dr("ZipCode")
      objParamColl.Items("@Address").Value = dr("Address")
      objParamColl.Items("@Tel").Value = dr("Tel")
      ' The audit values come from the arguments: UserID for every row, and Now read separately
      ' each time.
      objParamColl.Items("@LastUpdateUserID").Value = UserID
      objParamColl.Items("@LastUpdateTime").Value = Now

      If con Is Nothing Then
        ' For example, four rows whose inserts each report 1 return 4.
        intRecordCount += ExecInsert(strSQL, objParamColl, DataVersion)
      Else
        intRecordCount += ExecInsert(con, trans, strSQL, objParamColl, DataVersion)
      End If

    Next

    Return intRecordCount

  End Function

  ''' <summary>
  ''' Cmm公証人役場テーブルに登録されているデータを削除する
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

    ' With no WHERE clause this statement targets every row in the table, whatever JimushoID and
    ' NaibuID are passed, which matches the unfiltered SelectSQL.
    strSQL += "DELETE FROM " & TABLE_NAME & " "

    If con Is Nothing Then
      Return ExecDelete(strSQL, objParamColl, DataVersion)
    Else
      Return ExecDelete(con, trans, strSQL, objParamColl, DataVersion)
    End If

  End Function

  ''' <summary>
  ''' Cmm公証人役場を取得するＳＱＬ分取得
  ''' </summary>
  ''' <returns>取得用SQL文</returns>
  Public Function SelectSQL() As String Implements IHtsDac.SelectSQL

    Dim strSelect As String = ""

    strSelect += "SELECT Todofuken, KoshoninYakubaName, "
    strSelect += "KoshoninYakubaCode, ZipCode, Address, Tel, RowVersion, LastUpdateUserID, LastUpdateTime "
    strSelect += "FROM  " & TABLE_NAME & " "
    strSelect += "ORDER BY Todofuken, KoshoninYakubaName "

    Return strSelect

  End Function

End Class
End Namespace

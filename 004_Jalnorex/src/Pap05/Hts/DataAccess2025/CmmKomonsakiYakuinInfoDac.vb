' Reads, inserts and deletes rows of M_CmmKomonsakiYakuinInfo for one JimushoID and NaibuID pair,
' using the DacBase execution helpers. SelectInfo gets its SQL from SelectSQL and passes
' GetCmmKomonsakiYakuinInfo to the base class, so the result DataSet holds a table named
' TABLE_NAME. InsertInfo reads its rows from a table with that same name, so a DataSet returned by
' SelectInfo can be passed back to it. DeleteInfo uses the same key filter as SelectSQL, so it
' removes exactly the rows a select for that key returns. Each public method uses the caller's
' connection and transaction when con is given, and otherwise uses the base overload that takes
' neither.
Imports System.Text
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.DataAccess
Imports System.Data
Imports System.Data.SqlClient

Namespace Pap05.Hts.DataAccess2025
<ClassVersion("11.3.0")> _
Public Class CmmKomonsakiYakuinInfoDac
  Inherits DacBase
  Implements IHtsDac

  ''' <summary>
  ''' 参照するテーブル
  ''' </summary>
  Private Const TABLE_NAME As String = "M_CmmKomonsakiYakuinInfo"

  ''' <summary>
  ''' TypeDataSetId
  ''' </summary>
  Public ReadOnly Property TypeDataSetId() As String Implements IHtsDac.TypeDataSetId
    Get
      Return "CmmKomonsakiYakuinInfoData"
    End Get
  End Property

  ''' <summary>
  ''' Cmm顧問先役員情報を検索する
  ''' </summary>
  ''' <param name="JimushoID">事務所ID</param>
  ''' <param name="NaibuID">内部ID</param>
  ''' <param name="con">SqlConnectionオブジェクト</param>
  ''' <param name="trans">SqlTransactionオブジェクト</param>
  ''' <param name="DataVersion">データバージョン(0:最新、1:運用、2:開発)</param>
  ''' <returns>検索結果</returns>
  Public Function SelectInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As DataSet Implements IHtsDac.SelectInfo

    ' The text from SelectSQL refers to @JimushoID and @NaibuID, so the two parameters added below
    ' must keep exactly those names.
    Dim strSQL As String = SelectSQL()
    Dim objParamColl As ParameterCollection = New ParameterCollection
    objParamColl.Add("@JimushoID", JimushoID)
    objParamColl.Add("@NaibuID", NaibuID)

    ' The overload is chosen on con alone, so a trans passed without a con is never used.
    If con Is Nothing Then
      Return ExecSelect(strSQL, objParamColl, AddressOf GetCmmKomonsakiYakuinInfo, DataVersion)
    Else
      Return ExecSelect(con, trans, strSQL, objParamColl, AddressOf GetCmmKomonsakiYakuinInfo, DataVersion)
    End If

  End Function

  ''' <summary>
  ''' Cmm顧問先役員情報のデータセットを取得する
  ''' </summary>
  ''' <returns>cmm顧問先役員情報のデータセット</returns>
  Private Function GetCmmKomonsakiYakuinInfo() As DataSet

    ' The table gets only its name here and no columns, and TABLE_NAME ties it to the table
    ' InsertInfo reads.
    Dim ds As DataSet = New DataSet
    ds.Tables.Add(TABLE_NAME)
    Return ds

  End Function

  ''' <summary>
  ''' Cmm顧問先役員情報テーブルへの登録処理
  ''' </summary>
  ''' <param name="ds">登録するデータセット</param>
  ''' <param name="con">SqlConnectionオブジェクト</param>
  ''' <param name="trans">SqlTransactionオブジェクト</param>
  ''' <param name="DataVersion">データバージョン(0:最新、1:運用、2:開発)</param>
  ''' <param name="UserID">更新者</param>
  Public Function InsertInfo(ByVal ds As DataSet, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0, Optional ByVal UserID As String = "") As Integer Implements IHtsDac.InsertInfo

    ' One parameter collection serves every row: names are added once below, and the loop only
    ' overwrites their values before each insert.
    Dim objParamColl As ParameterCollection = New ParameterCollection
    Dim strSQL As New StringBuilder

    '========================= INSERT文の生成 Start =========================
    strSQL.Append("INSERT INTO " & TABLE_NAME & " ")
    ' RowVersion is missing from this column list even though SelectSQL reads it, so any
    ' RowVersion value in the source rows is not written.
    strSQL.Append("   ( JimushoID, NaibuID, ")
    strSQL.Append("YakuinID, YakuinName, PostName, Ninki, ShuninDate, NinkiManryoDate, MochiKabusu, Haitokin, YakuinHoshu, YakuinShoyo, ")
    strSQL.Append("TantoGyomu, Kankei, ZipCode, Address, Tel, KeitaiTel, Birthday, LastUpdateUserID, LastUpdateTime) ")
    strSQL.Append("VALUES    ( @JimushoID, @NaibuID, ")
    strSQL.Append("@YakuinID, @YakuinName, @PostName, @Ninki, @ShuninDate, @NinkiManryoDate, @MochiKabusu, @Haitokin, @YakuinHoshu, @YakuinShoyo, ")
    strSQL.Append("@TantoGyomu, @Kankei, @ZipCode, @Address, @Tel, @KeitaiTel, @Birthday, @LastUpdateUserID, @LastUpdateTime) ")
    '========================= INSERT文の生成 End =========================
    Dim strInsert As String = strSQL.ToString

    ' Each name must match a placeholder in strInsert, because the loop looks parameters up by
    ' these exact strings.
    objParamColl.Add("@JimushoID")
    objParamColl.Add("@NaibuID")
    objParamColl.Add("@YakuinID")
    objParamColl.Add("@YakuinName")
    objParamColl.Add("@PostName")
    objParamColl.Add("@Ninki")
    objParamColl.Add("@ShuninDate")
    objParamColl.Add("@NinkiManryoDate")
    objParamColl.Add("@MochiKabusu")
    objParamColl.Add("@Haitokin")
    objParamColl.Add("@YakuinHoshu")
    objParamColl.Add("@YakuinShoyo")
    objParamColl.Add("@TantoGyomu")
    objParamColl.Add("@Kankei")
    objParamColl.Add("@ZipCode")
    objParamColl.Add("@Address")
    objParamColl.Add("@Tel")
    objParamColl.Add("@KeitaiTel")
    objParamColl.Add("@Birthday")
    objParamColl.Add("@LastUpdateUserID")
    objParamColl.Add("@LastUpdateTime")

    ' This running total is the sum of the ExecInsert results. With an empty table the loop never
    ' runs and the method returns 0.
    Dim intRecordCount As Integer = 0
    ' ds must contain a table named TABLE_NAME, and every row must have each column read below, or
    ' the lookups fail.
    For Each dr As DataRow In ds.Tables(TABLE_NAME).Rows

      objParamColl.Items("@JimushoID").Value = dr("JimushoID")
      objParamColl.Items("@NaibuID").Value = dr("NaibuID")
      objParamColl.Items("@YakuinID").Value = dr("YakuinID")
      objParamColl.Items("@YakuinName").Value = dr("YakuinName")
      objParamColl.Items("@PostName").Value = dr("PostName")
      objParamColl.Items("@Ninki").Value = dr("Ninki")
      objParamColl.Items("@ShuninDate").Value = dr("ShuninDate")
      objParamColl.Items("@NinkiManryoDate").Value = dr("NinkiManryoDate")
      objParamColl.Items("@MochiKabusu").Value = dr("MochiKabusu")
      objParamColl.Items("@Haitokin").Value = dr("Haitokin")
      objParamColl.Items("@YakuinHoshu").Value = dr("YakuinHoshu")
      objParamColl.Items("@YakuinShoyo").Value = dr("YakuinShoyo")
      objParamColl.Items("@TantoGyomu").Value = dr("TantoGyomu")
      objParamColl.Items("@Kankei").Value = dr("Kankei")
      objParamColl.Items("@ZipCode").Value = dr("ZipCode")
      objParamColl.Items("@Address").Value = dr("Address")
      objParamColl.Items("@Tel").Value = dr("Tel")
      objParamColl.Items("@KeitaiTel").Value = dr("KeitaiTel")
      objParamColl.Items("@Birthday").Value = dr("Birthday")
      ' The audit columns come from the arguments, not from the row. UserID is stamped on every
      ' row, and Now is read again for each row, so rows from one call can differ slightly in
      ' LastUpdateTime.
      objParamColl.Items("@LastUpdateUserID").Value = UserID
      objParamColl.Items("@LastUpdateTime").Value = Now

      If con Is Nothing Then
        ' Each row runs as its own statement. For example, three rows whose inserts each report 1
        ' give intRecordCount = 3.
        intRecordCount += ExecInsert(strInsert, objParamColl, DataVersion)
      Else
        intRecordCount += ExecInsert(con, trans, strInsert, objParamColl, DataVersion)
      End If

    Next

    Return intRecordCount

  End Function

  ''' <summary>
  ''' Cmm顧問先役員情報テーブルに登録されているデータを削除する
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
    ' This filter matches SelectSQL's WHERE clause, so the delete and the select always cover the
    ' same set of rows.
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
  ''' Cmm顧問先役員情報を取得するＳＱＬ分取得
  ''' </summary>
  ''' <returns>取得用SQL文</returns>
  Public Function SelectSQL() As String Implements IHtsDac.SelectSQL

    Dim strSelect As String = ""

    strSelect += "SELECT JimushoID, NaibuID, "
    strSelect += "YakuinID, YakuinName, PostName, Ninki, ShuninDate, NinkiManryoDate, MochiKabusu, Haitokin, YakuinHoshu, YakuinShoyo, "
    strSelect += "TantoGyomu, Kankei, ZipCode, Address, Tel, KeitaiTel, Birthday, RowVersion, LastUpdateUserID, LastUpdateTime "
    strSelect += "FROM  " & TABLE_NAME & " "
    strSelect += "WHERE (JimushoID = @JimushoID) AND (NaibuID = @NaibuID) "
    ' Within one JimushoID and NaibuID, rows come back in YakuinID order.
    strSelect += "ORDER BY JimushoID, NaibuID, YakuinID "

    Return strSelect

  End Function

End Class
End Namespace

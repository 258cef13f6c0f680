' Reads, inserts and deletes rows of M_CmmMylink, filtering only on JimushoID. The NaibuID
' argument required by IHtsDac is accepted but never used. SelectInfo binds JimushoID to the SQL
' from SelectSQL and passes the base class GetCmmMylink, whose table name matches the one
' InsertInfo iterates. DeleteInfo shares SelectSQL's filter, so it removes exactly the rows a
' select for that JimushoID returns, across every UserID. Within a JimushoID, rows are identified
' by UserID and Renban.
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.DataAccess
Imports System.Data
Imports System.Data.SqlClient

Namespace Pap05.Hts.DataAccess2025
<ClassVersion("11.3.0")> _
Public Class CmmMylinkDac
  Inherits DacBase
  Implements IHtsDac

  ''' <summary>
  ''' 参照するテーブル
  ''' </summary>
  Private Const TABLE_NAME As String = "M_CmmMylink"

  ''' <summary>
  ''' TypeDataSetId
  ''' </summary>
  Public ReadOnly Property TypeDataSetId() As String Implements IHtsDac.TypeDataSetId
    Get
      Return "CmmMylinkData"
    End Get
  End Property

  ''' <summary>
  ''' Cmmマイリンクを検索する
  ''' </summary>
  ''' <param name="JimushoID">事務所ID</param>
  ''' <param name="NaibuID">内部ID</param>
  ''' <param name="con">SqlConnectionオブジェクト</param>
  ''' <param name="trans">SqlTransactionオブジェクト</param>
  ''' <param name="DataVersion">データバージョン(0:最新、1:運用、2:開発)</param>
  ''' <returns>検索結果</returns>
  Public Function SelectInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As DataSet Implements IHtsDac.SelectInfo

    Dim strSQL As String = SelectSQL()
    Dim objParamColl As ParameterCollection = New ParameterCollection
    ' Only @JimushoID appears in SelectSQL, so NaibuID is not bound.
    objParamColl.Add("@JimushoID", JimushoID)

    ' A trans passed without a con is not used.
    If con Is Nothing Then
      Return ExecSelect(strSQL, objParamColl, AddressOf GetCmmMylink, DataVersion)
    Else
      Return ExecSelect(con, trans, strSQL, objParamColl, AddressOf GetCmmMylink, DataVersion)
    End If

  End Function

  ''' <summary>
  ''' Cmmマイリンクのデータセットを取得する
  ''' </summary>
  ''' <returns>cmmマイリンクのデータセット</returns>
  Private Function GetCmmMylink() As DataSet

    ' The table name links the select result to InsertInfo, which reads rows from the table with
    ' this same name.
    Dim ds As DataSet = New DataSet
    ds.Tables.Add(TABLE_NAME)
    Return ds

  End Function

  ''' <summary>
  ''' Cmmマイリンクテーブルへの登録処理
  ''' </summary>
  ''' <param name="ds">登録するデータセット</param>
  ''' <param name="con">SqlConnectionオブジェクト</param>
  ''' <param name="trans">SqlTransactionオブジェクト</param>
  ''' <param name="DataVersion">データバージョン(0:最新、1:運用、2:開発)</param>
  ''' <param name="UserID">更新者</param>
  Public Function InsertInfo(ByVal ds As DataSet, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0, Optional ByVal UserID As String = "") As Integer Implements IHtsDac.InsertInfo

    Dim objParamColl As ParameterCollection = New ParameterCollection
    ' The statement text is built once and executed unchanged for each row.
    Dim strSQL As String = ""

    '========================= INSERT文の生成 Start =========================
    strSQL += "INSERT INTO " & TABLE_NAME & " "
    strSQL += "   ( JimushoID, UserID, "
    ' RowVersion is read by SelectSQL but has no column here, so its value in the source rows is
    ' not written.
    strSQL += "Renban, MylinkTitle, MylinkHomeAddress, LastUpdateUserID, LastUpdateTime) "
    strSQL += "VALUES    ( @JimushoID, @UserID, "
    strSQL += "@Renban, @MylinkTitle, @MylinkHomeAddress, @LastUpdateUserID, @LastUpdateTime) "
    '========================= INSERT文の生成 End =========================

    objParamColl.Add("@JimushoID")
    ' The names must match the placeholders, because values are assigned by looking up these exact
    ' strings.
    objParamColl.Add("@UserID")
    objParamColl.Add("@Renban")
    objParamColl.Add("@MylinkTitle")
    objParamColl.Add("@MylinkHomeAddress")
    objParamColl.Add("@LastUpdateUserID")
    objParamColl.Add("@LastUpdateTime")

    ' This total sums what ExecInsert returns; when there are no rows it stays 0.
    Dim intRecordCount As Integer = 0
    ' ds must contain a table named TABLE_NAME whose rows have every column read below.
    For Each dr As DataRow In ds.Tables(TABLE_NAME).Rows

      objParamColl.Items("@JimushoID").Value = dr("JimushoID")
      ' The UserID column is filled from the row, while the UserID argument fills only
      ' LastUpdateUserID, so the two values can differ.
      objParamColl.Items("@UserID").Value = dr("UserID")
      objParamColl.Items("@Renban").Value = dr("Renban")
      objParamColl.Items("@MylinkTitle").Value = dr("MylinkTitle")
      objParamColl.Items("@MylinkHomeAddress").Value = dr("MylinkHomeAddress")
      objParamColl.Items("@LastUpdateUserID").Value = UserID
      ' Now is read once per row, so timestamps within one call can differ slightly.
      objParamColl.Items("@LastUpdateTime").Value = Now

      If con Is Nothing Then
        ' For example, three rows whose inserts each report 1 return 3.
        intRecordCount += ExecInsert(strSQL, objParamColl, DataVersion)
      Else
        intRecordCount += ExecInsert(con, trans, strSQL, objParamColl, DataVersion)
      End If

    Next

    Return intRecordCount

  End Function

  ''' <summary>
  ''' Cmmマイリンクテーブルに登録されているデータを削除する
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
    ' The filter is on JimushoID only, so this deletes the links of every UserID under that
    ' JimushoID.
    strSQL += "WHERE (JimushoID = @JimushoID)  "

    objParamColl.Add("@JimushoID", JimushoID)
    If con Is Nothing Then
      Return ExecDelete(strSQL, objParamColl, DataVersion)
    Else
      Return ExecDelete(con, trans, strSQL, objParamColl, DataVersion)
    End If

  End Function

  ''' <summary>
  ''' Cmmマイリンクを取得するＳＱＬ分取得
  ''' </summary>
  ''' <returns>取得用SQL文</returns>
  Public Function SelectSQL() As String Implements IHtsDac.SelectSQL

    Dim strSelect As String = ""

    strSelect += "SELECT JimushoID, UserID, "
    strSelect += "Renban, MylinkTitle, MylinkHomeAddress, RowVersion, LastUpdateUserID, LastUpdateTime "
    strSelect += "FROM  " & TABLE_NAME & " "
    strSelect += "WHERE (JimushoID = @JimushoID)  "
    ' Within a JimushoID, rows are grouped by UserID and ordered by Renban.
    strSelect += "ORDER BY JimushoID, UserID, Renban "

    Return strSelect

  End Function

End Class
End Namespace

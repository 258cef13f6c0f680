' Two data-access classes serve a pair of tables keyed by JimushoID and NaibuID: one holds
' per-kind totals and the other holds payment detail lines. Each table name carries a %NENDO%
' token that goes to DacBase as written, along with DataVersion. SelectInfo binds the keys into
' SQL from SelectSQL and passes a factory that builds a one-table DataSet, and DeleteInfo removes
' every row for the key pair. A connection and transaction reach the base only when a connection
' is given. The totals class inserts row by row with a reused parameter set and adds up the
' counts, while the detail class stamps audit columns on the caller's rows and hands over the
' whole DataSet.
Imports System.Data.SqlClient
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.DataAccess

Namespace Pap05.Hts.DataAccess2025
''' <summary>
''' 別表６（3）(2)ロ＿就労_労働者派遣（介護保険の訪問介護員派遣事業に係るもの） テーブルを操作するクラス
''' </summary>
''' <remarks></remarks>
<ClassVersion("11.3.0")> _
Public Class HtsC06x05x04Dac
  Inherits DacBase
  Implements IHtsDac

  ''' <summary>
  ''' 型付きデータセットのID
  ''' </summary>
  Public ReadOnly Property TypeDataSetId() As String Implements IHtsDac.TypeDataSetId
    Get
      ' Typed data set identifier. The database table this class uses is M_HtsC06x05x04x%NENDO%,
      ' with a trailing x, unlike the in-memory name.
      Return "HtsC06x05x04Data"
    End Get
  End Property

  ''' <summary>
  ''' 操作対象のテーブルに対し、主キーを指定してレコードを取得する
  ''' </summary>
  ''' <param name="JimushoID"></param>
  ''' <param name="NaibuID"></param>
  ''' <param name="con"></param>
  ''' <param name="trans"></param>
  ''' <param name="DataVersion"></param>
  ''' <returns></returns>
  ''' <remarks></remarks>
  Public Function SelectInfo(ByVal JimushoID As String, _
                             ByVal NaibuID As Integer, _
                              Optional ByVal con As SqlConnection = Nothing, _
                              Optional ByVal trans As SqlTransaction = Nothing, _
                              Optional ByVal DataVersion As Integer = 0) As DataSet Implements IHtsDac.SelectInfo

    Dim Sql As String = Me.SelectSQL()
    Dim Param As New DacBase.ParameterCollection
    Param.Add("@JimushoID", JimushoID)         '事務所ID
    Param.Add("@NaibuID", NaibuID)             '内部ID

    ' Without a connection, the overload lacking con and trans is called and any transaction
    ' argument goes unused.
    If con Is Nothing Then
      Return Me.ExecSelect(Sql, Param, AddressOf GetHtsC06x05x04x, DataVersion)
    Else
      Return Me.ExecSelect(con, trans, Sql, Param, AddressOf GetHtsC06x05x04x, DataVersion)
    End If
  End Function

  ''' <summary>
  ''' The in-memory table is M_HtsC06x05x04, without the trailing x; InsertInfo looks up rows under
  ''' exactly this name.
  ''' </summary>
  Private Function GetHtsC06x05x04x() As DataSet
    Dim Ds As New DataSet

    Ds.Tables.Add("M_HtsC06x05x04")

    Return Ds
  End Function

  ''' <summary>
  ''' 操作対象のテーブルに対し、レコードを追加する
  ''' </summary>
  ''' <param name="ds"></param>
  ''' <param name="con"></param>
  ''' <param name="trans"></param>
  ''' <param name="DataVersion"></param>
  ''' <returns>追加件数(0:追加失敗 1≦:追加成功)</returns>
  ''' <remarks></remarks>
  Public Function InsertInfo(ByVal ds As DataSet, _
                             Optional ByVal con As SqlConnection = Nothing, _
                             Optional ByVal trans As SqlTransaction = Nothing, _
                             Optional ByVal DataVersion As Integer = 0, _
                             Optional ByVal UserID As String = "") As Integer Implements IHtsDac.InsertInfo

    Dim param As New DacBase.ParameterCollection
    Dim sql As String = ""

    ' Explicit single-row insert of three totals and two audit columns. SashihikiRishiTotal is
    ' stored as the row gives it and is not computed here from the other two totals, and
    ' RowVersion is not written.
    sql &= "INSERT INTO M_HtsC06x05x04x%NENDO% "
    sql &= "   ( JimushoID, NaibuID, "
    sql &= "JigyoYoshikiKbn, ShiharaiRishiTotal, UketoriRishiTotal, SashihikiRishiTotal, LastUpdateUserID, LastUpdateTime) "
    sql &= "VALUES    ( @JimushoID, @NaibuID, "
    sql &= "@JigyoYoshikiKbn, @ShiharaiRishiTotal, @UketoriRishiTotal, @SashihikiRishiTotal, @LastUpdateUserID, @LastUpdateTime) "

    ' Added once with no values and refilled per row, so each name must match a VALUES placeholder
    ' and a lookup below.
    param.Add("@JimushoID")
    param.Add("@NaibuID")
    param.Add("@JigyoYoshikiKbn")
    param.Add("@ShiharaiRishiTotal")
    param.Add("@UketoriRishiTotal")
    param.Add("@SashihikiRishiTotal")
    param.Add("@LastUpdateUserID")
    param.Add("@LastUpdateTime")

    ' Sum of what each ExecInsert reports; an empty table skips the loop and the method returns 0.
    Dim ret As Integer = 0

    ' Columns are read by name, so a row lacking any of the six data columns throws
    ' ArgumentException. The caller's rows are not modified.
    For Each row As DataRow In ds.Tables("M_HtsC06x05x04").Rows

      param.Items("@JimushoID").Value = row("JimushoID")
      param.Items("@NaibuID").Value = row("NaibuID")
      param.Items("@JigyoYoshikiKbn").Value = row("JigyoYoshikiKbn")
      param.Items("@ShiharaiRishiTotal").Value = row("ShiharaiRishiTotal")
      param.Items("@UketoriRishiTotal").Value = row("UketoriRishiTotal")
      param.Items("@SashihikiRishiTotal").Value = row("SashihikiRishiTotal")
      ' UserID is shared by all rows, while Now is read per row, so times in one call can differ
      ' slightly.
      param.Items("@LastUpdateUserID").Value = UserID
      param.Items("@LastUpdateTime").Value = Now

      If con Is Nothing Then
        ' Two rows that each report 1 give ret = 2; with con supplied, both executions run on the
        ' caller's connection and transaction.
        ret += Me.ExecInsert(sql, param, DataVersion)
      Else
        ret += Me.ExecInsert(con, trans, sql, param, DataVersion)
      End If

    Next

    ' A value below the number of rows means some executions reported no row added.
    Return ret

  End Function

  ''' <summary>
  ''' 操作対象のテーブルに対し、主キーを指定してレコードを削除する
  ''' </summary>
  ''' <param name="JimushoID"></param>
  ''' <param name="NaibuID"></param>
  ''' <param name="con"></param>
  ''' <param name="trans"></param>
  ''' <param name="DataVersion"></param>
  ''' <returns></returns>
  ''' <remarks></remarks>
  Public Function DeleteInfo(ByVal JimushoID As String, _
                             ByVal NaibuID As Integer, _
                             Optional ByVal con As SqlConnection = Nothing, _
                             Optional ByVal trans As SqlTransaction = Nothing, _
                             Optional ByVal DataVersion As Integer = 0) As Integer Implements IHtsDac.DeleteInfo

    Dim param As New DacBase.ParameterCollection
    Dim sql As String = ""

    ' Clears every totals row for the key pair in the same x-suffixed table that SelectSQL and
    ' InsertInfo use.
    sql &= "DELETE FROM M_HtsC06x05x04x%NENDO% "
    sql &= "WHERE (JimushoID = @JimushoID) AND (NaibuID = @NaibuID) "

    param.Add("@JimushoID", JimushoID)      '事務所ID
    param.Add("@NaibuID", NaibuID)          '内部ID

    If con Is Nothing Then
      Return Me.ExecDelete(sql, param, DataVersion)
    Else
      Return Me.ExecDelete(con, trans, sql, param, DataVersion)
    End If
  End Function

  ''' <summary>
  ''' 明細取得用SQL文取得
  ''' </summary>
  ''' <returns>String</returns>
  Public Function SelectSQL() As String Implements IHtsDac.SelectSQL
    Dim sql As String = ""

    sql &= "SELECT JimushoID, NaibuID, "
    ' Same columns as the insert, plus RowVersion.
    sql &= "JigyoYoshikiKbn, ShiharaiRishiTotal, UketoriRishiTotal, SashihikiRishiTotal, RowVersion, LastUpdateUserID, LastUpdateTime "
    sql &= "FROM  M_HtsC06x05x04x%NENDO% "
    sql &= "WHERE (JimushoID = @JimushoID) AND (NaibuID = @NaibuID) "
    ' Within the key pair, only JigyoYoshikiKbn orders the rows, so ties come back in no defined
    ' order.
    sql &= "ORDER BY JimushoID, NaibuID, JigyoYoshikiKbn "

    Return sql
  End Function

End Class

''' <summary>
''' 別表６（3）(2)ロ＿支払明細 テーブルを操作するクラス
''' </summary>
''' <remarks></remarks>
<ClassVersion("11.3.0")> _
Public Class HtsC06x05x04ShiharaiMeisaiDac
  Inherits DacBase
  Implements IHtsDac

  ''' <summary>
  ''' 型付きデータセットのID
  ''' </summary>
  Public ReadOnly Property TypeDataSetId() As String Implements IHtsDac.TypeDataSetId
    Get
      ' Typed data set identifier. In this class the database table differs from the in-memory
      ' table only by %NENDO%.
      Return "HtsC06x05x04ShiharaiMeisaiData"
    End Get
  End Property

  ''' <summary>
  ''' 操作対象のテーブルに対し、主キーを指定してレコードを取得する
  ''' </summary>
  ''' <param name="JimushoID"></param>
  ''' <param name="NaibuID"></param>
  ''' <param name="con"></param>
  ''' <param name="trans"></param>
  ''' <param name="DataVersion"></param>
  ''' <returns></returns>
  ''' <remarks></remarks>
  Public Function SelectInfo(ByVal JimushoID As String, _
                             ByVal NaibuID As Integer, _
                              Optional ByVal con As SqlConnection = Nothing, _
                              Optional ByVal trans As SqlTransaction = Nothing, _
                              Optional ByVal DataVersion As Integer = 0) As DataSet Implements IHtsDac.SelectInfo

    Dim Sql As String = Me.SelectSQL()
    Dim Param As New DacBase.ParameterCollection
    Param.Add("@JimushoID", JimushoID)         '事務所ID
    Param.Add("@NaibuID", NaibuID)             '内部ID

    If con Is Nothing Then
      Return Me.ExecSelect(Sql, Param, AddressOf GetHtsC06x05x04ShiharaiMeisai, DataVersion)
    Else
      Return Me.ExecSelect(con, trans, Sql, Param, AddressOf GetHtsC06x05x04ShiharaiMeisai, DataVersion)
    End If
  End Function

  ''' <summary>
  ''' Fresh DataSet with one empty table named like the database table minus %NENDO%, matching the
  ''' lookup in InsertInfo.
  ''' </summary>
  Private Function GetHtsC06x05x04ShiharaiMeisai() As DataSet
    Dim Ds As New DataSet

    Ds.Tables.Add("M_HtsC06x05x04ShiharaiMeisai")

    Return Ds
  End Function

  ''' <summary>
  ''' 操作対象のテーブルに対し、レコードを追加する
  ''' </summary>
  ''' <param name="ds"></param>
  ''' <param name="con"></param>
  ''' <param name="trans"></param>
  ''' <param name="DataVersion"></param>
  ''' <returns>追加件数(0:追加失敗 1≦:追加成功)</returns>
  ''' <remarks></remarks>
  Public Function InsertInfo(ByVal ds As DataSet, _
                             Optional ByVal con As SqlConnection = Nothing, _
                             Optional ByVal trans As SqlTransaction = Nothing, _
                             Optional ByVal DataVersion As Integer = 0, _
                             Optional ByVal UserID As String = "") As Integer Implements IHtsDac.InsertInfo

    ' Changes the caller's rows in place; if ds lacks this table, Tables returns Nothing and
    ' reading Rows throws.
    For Each row As DataRow In ds.Tables("M_HtsC06x05x04ShiharaiMeisai").Rows
      row("LastUpdateUserID") = UserID
      row("LastUpdateTime") = Now
    Next

    If con Is Nothing Then
      ' The DataSet is handed over whole; the count from ExecInsert is returned unchanged.
      Return Me.ExecInsert(ds, "M_HtsC06x05x04ShiharaiMeisai", "M_HtsC06x05x04ShiharaiMeisai%NENDO%", DataVersion)
    Else
      Return Me.ExecInsert(ds, "M_HtsC06x05x04ShiharaiMeisai", "M_HtsC06x05x04ShiharaiMeisai%NENDO%", con, trans, DataVersion)
    End If
  End Function

  ''' <summary>
  ''' 操作対象のテーブルに対し、主キーを指定してレコードを削除する
  ''' </summary>
  ''' <param name="JimushoID"></param>
  ''' <param name="NaibuID"></param>
  ''' <param name="con"></param>
  ''' <param name="trans"></param>
  ''' <param name="DataVersion"></param>
  ''' <returns></returns>
  ''' <remarks></remarks>
  Public Function DeleteInfo(ByVal JimushoID As String, _
                             ByVal NaibuID As Integer, _
                             Optional ByVal con As SqlConnection = Nothing, _
                             Optional ByVal trans As SqlTransaction = Nothing, _
                             Optional ByVal DataVersion As Integer = 0) As Integer Implements IHtsDac.DeleteInfo

    Dim param As New DacBase.ParameterCollection
    Dim sql As String = ""

    ' Removes every payment line for the key pair in one statement, whatever its ShiharaiKbn or
    ' MeisaiID.
    sql &= "DELETE FROM M_HtsC06x05x04ShiharaiMeisai%NENDO% "
    sql &= "WHERE (JimushoID = @JimushoID) AND (NaibuID = @NaibuID) "

    param.Add("@JimushoID", JimushoID)      '事務所ID
    param.Add("@NaibuID", NaibuID)          '内部ID

    If con Is Nothing Then
      Return Me.ExecDelete(sql, param, DataVersion)
    Else
      Return Me.ExecDelete(con, trans, sql, param, DataVersion)
    End If
  End Function

  ''' <summary>
  ''' 明細取得用SQL文取得
  ''' </summary>
  ''' <returns>String</returns>
  Public Function SelectSQL() As String Implements IHtsDac.SelectSQL
    Dim sql As String = ""

    sql &= "SELECT JimushoID, NaibuID, "
    ' ShiharaiKbn is read but plays no part in the sort, so lines of different ShiharaiKbn
    ' interleave by JigyoYoshikiKbn and MeisaiID.
    sql &= "JigyoYoshikiKbn, MeisaiID, ShiharaiKbn, KariireName, KariireAddress, ShiharaiRishiGaku, KariireKimatsuGenzaiGaku, Biko, RowVersion, LastUpdateUserID, LastUpdateTime "
    sql &= "FROM  M_HtsC06x05x04ShiharaiMeisai%NENDO% "
    sql &= "WHERE (JimushoID = @JimushoID) AND (NaibuID = @NaibuID) "
    ' With both keys fixed, rows come back by JigyoYoshikiKbn, then MeisaiID; for example, pairs
    ' (2,1), (1,3), (1,2) return as (1,2), (1,3), (2,1).
    sql &= "ORDER BY JimushoID, NaibuID, JigyoYoshikiKbn, MeisaiID "

    Return sql
  End Function

End Class
End Namespace

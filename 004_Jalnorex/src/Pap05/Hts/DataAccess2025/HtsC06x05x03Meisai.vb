' Four data-access classes provide read, insert and delete over four tables. Each table is keyed
' by the JimushoID and NaibuID pair, and each table name carries a %NENDO% token that is passed to
' DacBase as written, alongside DataVersion. SelectInfo binds both keys into the SQL returned by
' SelectSQL and hands ExecSelect a private factory that builds a one-table DataSet; InsertInfo
' looks up rows in a DataSet table of that same name. Every method takes an optional connection
' and transaction, and passes them to the base overload that accepts them only when a connection
' is given. Two insert styles appear: the detail classes stamp audit columns on the caller's rows
' and pass the whole DataSet to ExecInsert, while the year-level class binds one reused parameter
' set per row and adds up the counts.
Imports System.Data.SqlClient
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.DataAccess

Namespace Pap05.Hts.DataAccess2025
''' <summary>
''' 別表６（3）(2)イ＿就労_労働者派遣（一般労働者派遣事業に係るもの） テーブル明細を操作するクラス
''' </summary>
''' <remarks></remarks>
<ClassVersion("11.3.0")> _
Public Class HtsC06x05x03MeisaiDac
  Inherits DacBase
  Implements IHtsDac

  ''' <summary>
  ''' 型付きデータセットのID
  ''' </summary>
  Public ReadOnly Property TypeDataSetId() As String Implements IHtsDac.TypeDataSetId
    Get
      ' Identifier of the typed data set, ending in Data; it is a different string from the table
      ' name M_HtsC06x05x03Meisai used by SelectInfo and InsertInfo, so the two are not
      ' interchangeable.
      Return "HtsC06x05x03MeisaiData"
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

    ' The text comes from the public SelectSQL, so changing its columns or sort changes what this
    ' method returns; its WHERE clause needs exactly the two parameters bound here.
    Dim Sql As String = Me.SelectSQL()
    Dim Param As New DacBase.ParameterCollection
    Param.Add("@JimushoID", JimushoID)         '事務所ID
    Param.Add("@NaibuID", NaibuID)             '内部ID

    ' With no connection, the overload without con and trans is called, so a transaction passed
    ' without a connection is not used at all.
    If con Is Nothing Then
      Return Me.ExecSelect(Sql, Param, AddressOf GetHtsC06x05x03Meisai, DataVersion)
    Else
      ' Both con and trans go to the base overload unchanged; trans may still be Nothing on this
      ' path.
      Return Me.ExecSelect(con, trans, Sql, Param, AddressOf GetHtsC06x05x03Meisai, DataVersion)
    End If
  End Function

  ''' <summary>
  ''' Passed to ExecSelect as a delegate, it builds a fresh DataSet with one column-less table named
  ''' like the database table minus %NENDO%; InsertInfo reads rows under this same name, so the two
  ''' strings must stay equal.
  ''' </summary>
  Private Function GetHtsC06x05x03Meisai() As DataSet
    Dim Ds As New DataSet

    Ds.Tables.Add("M_HtsC06x05x03Meisai")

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

    ' The caller's DataSet is changed in place before the insert. If ds has no table of this name,
    ' Tables returns Nothing and reading Rows throws NullReferenceException; a missing audit
    ' column makes the assignment throw.
    For Each row As DataRow In ds.Tables("M_HtsC06x05x03Meisai").Rows
      ' UserID defaults to an empty string, which is written as it is when the caller passes none.
      row("LastUpdateUserID") = UserID
      ' Now is read once per row, so rows in a single call can carry slightly different times.
      row("LastUpdateTime") = Now
    Next

    If con Is Nothing Then
      ' The second argument names the source table inside ds and the third the target table with
      ' its %NENDO% token; the count from ExecInsert is returned unchanged.
      Return Me.ExecInsert(ds, "M_HtsC06x05x03Meisai", "M_HtsC06x05x03Meisai%NENDO%", DataVersion)
    Else
      Return Me.ExecInsert(ds, "M_HtsC06x05x03Meisai", "M_HtsC06x05x03Meisai%NENDO%", con, trans, DataVersion)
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

    ' One statement removes every row for the key pair, across all JigyoYoshikiKbn and MeisaiID
    ' values, not a single detail line. The trailing space on each piece keeps the joined clauses
    ' apart.
    sql &= "DELETE FROM M_HtsC06x05x03Meisai%NENDO% "
    sql &= "WHERE (JimushoID = @JimushoID) AND (NaibuID = @NaibuID) "

    param.Add("@JimushoID", JimushoID)      '事務所ID
    param.Add("@NaibuID", NaibuID)          '内部ID

    ' Same rule as SelectInfo: trans takes effect only when con is supplied.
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

    ' RowVersion is read along with the data and with the two audit columns that InsertInfo
    ' stamps.
    sql &= "SELECT JimushoID, NaibuID, "
    sql &= "JigyoYoshikiKbn, MeisaiID, JigyoshoName, Address, KimatsuJugyosha, KyuyoGaku, Biko, RowVersion, LastUpdateUserID, LastUpdateTime "
    sql &= "FROM  M_HtsC06x05x03Meisai%NENDO% "
    sql &= "WHERE (JimushoID = @JimushoID) AND (NaibuID = @NaibuID) "
    ' The WHERE clause fixes JimushoID and NaibuID, so the first two sort keys are constant and
    ' rows effectively come back by JigyoYoshikiKbn, then MeisaiID. For example, (kbn, id) pairs
    ' (1,2), (2,1), (1,1) return as (1,1), (1,2), (2,1).
    sql &= "ORDER BY JimushoID, NaibuID, JigyoYoshikiKbn, MeisaiID "

    Return sql
  End Function

End Class

''' <summary>
''' 別表６（3）(2)イ＿年度 テーブルを操作するクラス
''' </summary>
''' <remarks></remarks>
<ClassVersion("11.3.0")> _
Public Class HtsC06x05x03x02Dac
  Inherits DacBase
  Implements IHtsDac

  ''' <summary>
  ''' 型付きデータセットのID
  ''' </summary>
  Public ReadOnly Property TypeDataSetId() As String Implements IHtsDac.TypeDataSetId
    Get
      ' Typed data set identifier. This class reads and writes M_HtsC06x05x03x02x%NENDO%, with a
      ' trailing x, while its in-memory table is named without the x.
      Return "HtsC06x05x03x02Data"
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

    ' Same connection rule as the other classes: trans is used only when con is given.
    If con Is Nothing Then
      Return Me.ExecSelect(Sql, Param, AddressOf GetHtsC06x05x03x02x, DataVersion)
    Else
      Return Me.ExecSelect(con, trans, Sql, Param, AddressOf GetHtsC06x05x03x02x, DataVersion)
    End If
  End Function

  ''' <summary>
  ''' The in-memory table is M_HtsC06x05x03x02, without the database table's trailing x; InsertInfo
  ''' reads rows under exactly this name.
  ''' </summary>
  Private Function GetHtsC06x05x03x02x() As DataSet
    Dim Ds As New DataSet

    Ds.Tables.Add("M_HtsC06x05x03x02")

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

    ' Here the insert is written out: one row per execution, with six data columns plus the two
    ' audit columns. RowVersion, which SelectSQL reads, is not among them.
    sql &= "INSERT INTO M_HtsC06x05x03x02x%NENDO% "
    sql &= "   ( JimushoID, NaibuID, "
    sql &= "JigyoYoshikiKbn, HakenmotoShiharaiTotal, HakensakiRodoHoshuKyuyoTotal, HakensakiShiharaiTotal, LastUpdateUserID, LastUpdateTime) "
    sql &= "VALUES    ( @JimushoID, @NaibuID, "
    sql &= "@JigyoYoshikiKbn, @HakenmotoShiharaiTotal, @HakensakiRodoHoshuKyuyoTotal, @HakensakiShiharaiTotal, @LastUpdateUserID, @LastUpdateTime) "

    ' Parameters are added once without values and refilled for each row, so every name must match
    ' a VALUES placeholder and a lookup in the loop below.
    param.Add("@JimushoID")
    param.Add("@NaibuID")
    param.Add("@JigyoYoshikiKbn")
    param.Add("@HakenmotoShiharaiTotal")
    param.Add("@HakensakiRodoHoshuKyuyoTotal")
    param.Add("@HakensakiShiharaiTotal")
    param.Add("@LastUpdateUserID")
    param.Add("@LastUpdateTime")

    ' Running total of what each ExecInsert call reports; an empty table skips the loop and the
    ' method returns 0.
    Dim ret As Integer = 0

    ' Rows are read by column name, so ds must carry JimushoID, NaibuID, JigyoYoshikiKbn and the
    ' three totals, or the indexer throws ArgumentException. Unlike the detail classes, the
    ' caller's rows are left unchanged, because the audit values go only into parameters.
    For Each row As DataRow In ds.Tables("M_HtsC06x05x03x02").Rows

      ' Every parameter value is overwritten before each execution, so nothing carries over from
      ' the previous row.
      param.Items("@JimushoID").Value = row("JimushoID")
      param.Items("@NaibuID").Value = row("NaibuID")
      param.Items("@JigyoYoshikiKbn").Value = row("JigyoYoshikiKbn")
      param.Items("@HakenmotoShiharaiTotal").Value = row("HakenmotoShiharaiTotal")
      param.Items("@HakensakiRodoHoshuKyuyoTotal").Value = row("HakensakiRodoHoshuKyuyoTotal")
      param.Items("@HakensakiShiharaiTotal").Value = row("HakensakiShiharaiTotal")
      param.Items("@LastUpdateUserID").Value = UserID
      ' UserID is the same for all rows in the call, while Now is taken afresh for each row.
      param.Items("@LastUpdateTime").Value = Now

      If con Is Nothing Then
        ' Each row is a separate execution. For three rows each reporting 1, ret ends at 3; with
        ' con supplied, all three run on the caller's connection and transaction.
        ret += Me.ExecInsert(sql, param, DataVersion)
      Else
        ret += Me.ExecInsert(con, trans, sql, param, DataVersion)
      End If

    Next

    ' A result below the row count means some executions reported no row added.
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

    ' Targets the same x-suffixed table that InsertInfo writes and SelectSQL reads, and removes
    ' every row for the key pair whatever its JigyoYoshikiKbn.
    sql &= "DELETE FROM M_HtsC06x05x03x02x%NENDO% "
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
    sql &= "JigyoYoshikiKbn, HakenmotoShiharaiTotal, HakensakiRodoHoshuKyuyoTotal, HakensakiShiharaiTotal, RowVersion, LastUpdateUserID, LastUpdateTime "
    sql &= "FROM  M_HtsC06x05x03x02x%NENDO% "
    sql &= "WHERE (JimushoID = @JimushoID) AND (NaibuID = @NaibuID) "
    ' Only JigyoYoshikiKbn orders the rows within a key pair, so rows sharing one JigyoYoshikiKbn
    ' come back in no defined order.
    sql &= "ORDER BY JimushoID, NaibuID, JigyoYoshikiKbn "

    Return sql
  End Function

End Class

''' <summary>
''' 別表６（3）(2)イ＿派遣明細 テーブルを操作するクラス
''' </summary>
''' <remarks></remarks>
<ClassVersion("11.3.0")> _
Public Class HtsC06x05x03x02HakenMeisaiDac
  Inherits DacBase
  Implements IHtsDac

  ''' <summary>
  ''' 型付きデータセットのID
  ''' </summary>
  Public ReadOnly Property TypeDataSetId() As String Implements IHtsDac.TypeDataSetId
    Get
      ' Typed data set identifier. In this class the in-memory and database table names differ
      ' only by the %NENDO% token.
      Return "HtsC06x05x03x02HakenMeisaiData"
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
      Return Me.ExecSelect(Sql, Param, AddressOf GetHtsC06x05x03x02HakenMeisai, DataVersion)
    Else
      Return Me.ExecSelect(con, trans, Sql, Param, AddressOf GetHtsC06x05x03x02HakenMeisai, DataVersion)
    End If
  End Function

  ''' <summary>
  ''' Builds a fresh DataSet holding one empty table, M_HtsC06x05x03x02HakenMeisai, which is the
  ''' name InsertInfo reads from ds.
  ''' </summary>
  Private Function GetHtsC06x05x03x02HakenMeisai() As DataSet
    Dim Ds As New DataSet

    Ds.Tables.Add("M_HtsC06x05x03x02HakenMeisai")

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

    ' Same in-place stamping as the first detail class: each caller row gets UserID and the
    ' current time before the DataSet is handed over whole.
    For Each row As DataRow In ds.Tables("M_HtsC06x05x03x02HakenMeisai").Rows
      row("LastUpdateUserID") = UserID
      row("LastUpdateTime") = Now
    Next

    If con Is Nothing Then
      ' ExecInsert receives the DataSet itself rather than SQL text, so the mapping from ds
      ' columns to table columns is not set in this class.
      Return Me.ExecInsert(ds, "M_HtsC06x05x03x02HakenMeisai", "M_HtsC06x05x03x02HakenMeisai%NENDO%", DataVersion)
    Else
      Return Me.ExecInsert(ds, "M_HtsC06x05x03x02HakenMeisai", "M_HtsC06x05x03x02HakenMeisai%NENDO%", con, trans, DataVersion)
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

    ' Removes all detail lines for the key pair in one statement.
    sql &= "DELETE FROM M_HtsC06x05x03x02HakenMeisai%NENDO% "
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
    ' The column list spans two pieces; the comma after LastUpdateUserID and the space ending each
    ' piece are what keep the joined SQL valid.
    sql &= "JigyoYoshikiKbn, MeisaiID, HakensakiName, HakensakiAddress, HakensakiRodoHoshuKyuyoGaku, HakensakiShiharaiGaku, HakensakiRodoNin, HakensakiRodoTime, Biko, RowVersion, LastUpdateUserID, "
    sql &= "LastUpdateTime "
    sql &= "FROM  M_HtsC06x05x03x02HakenMeisai%NENDO% "
    sql &= "WHERE (JimushoID = @JimushoID) AND (NaibuID = @NaibuID) "
    ' With both keys fixed by WHERE, the effective order is JigyoYoshikiKbn, then MeisaiID.
    sql &= "ORDER BY JimushoID, NaibuID, JigyoYoshikiKbn, MeisaiID "

    Return sql
  End Function

End Class

''' <summary>
''' 別表６（3）(2)イ＿被派遣明細 テーブルを操作するクラス
''' </summary>
''' <remarks></remarks>
<ClassVersion("11.3.0")> _
Public Class HtsC06x05x03x02HihakenMeisaiDac
  Inherits DacBase
  Implements IHtsDac

  ''' <summary>
  ''' 型付きデータセットのID
  ''' </summary>
  Public ReadOnly Property TypeDataSetId() As String Implements IHtsDac.TypeDataSetId
    Get
      ' Typed data set identifier; as with the other detail tables, it differs from the table name
      ' used in SelectInfo and InsertInfo.
      Return "HtsC06x05x03x02HihakenMeisaiData"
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
      Return Me.ExecSelect(Sql, Param, AddressOf GetHtsC06x05x03x02HihakenMeisai, DataVersion)
    Else
      Return Me.ExecSelect(con, trans, Sql, Param, AddressOf GetHtsC06x05x03x02HihakenMeisai, DataVersion)
    End If
  End Function

  ''' <summary>
  ''' One-table DataSet factory whose table name must match the lookup in InsertInfo.
  ''' </summary>
  Private Function GetHtsC06x05x03x02HihakenMeisai() As DataSet
    Dim Ds As New DataSet

    Ds.Tables.Add("M_HtsC06x05x03x02HihakenMeisai")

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

    ' Stamps UserID and Now on every row of the caller's table before inserting; a missing table
    ' or audit column throws here, before anything is sent.
    For Each row As DataRow In ds.Tables("M_HtsC06x05x03x02HihakenMeisai").Rows
      row("LastUpdateUserID") = UserID
      row("LastUpdateTime") = Now
    Next

    If con Is Nothing Then
      ' The source name has no %NENDO% and the target name keeps it; both must match the names
      ' used in this class's SELECT and DELETE.
      Return Me.ExecInsert(ds, "M_HtsC06x05x03x02HihakenMeisai", "M_HtsC06x05x03x02HihakenMeisai%NENDO%", DataVersion)
    Else
      Return Me.ExecInsert(ds, "M_HtsC06x05x03x02HihakenMeisai", "M_HtsC06x05x03x02HihakenMeisai%NENDO%", con, trans, DataVersion)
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

    ' One statement clears every line for the key pair, whatever its JigyoYoshikiKbn or MeisaiID.
    sql &= "DELETE FROM M_HtsC06x05x03x02HihakenMeisai%NENDO% "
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
    ' The remark column here is HakenmotoBiko2 rather than the Biko of the other detail tables, so
    ' code reading this result by name must use that column.
    sql &= "JigyoYoshikiKbn, MeisaiID, HakenmotoName, HakenmotoAddress, HakenmotoShiharaiGaku, HakenmotoRodoNin, HakenmotoRodoTime, HakenmotoBiko2, RowVersion, LastUpdateUserID, LastUpdateTime "
    sql &= "FROM  M_HtsC06x05x03x02HihakenMeisai%NENDO% "
    sql &= "WHERE (JimushoID = @JimushoID) AND (NaibuID = @NaibuID) "
    ' The effective order within the key pair is JigyoYoshikiKbn, then MeisaiID.
    sql &= "ORDER BY JimushoID, NaibuID, JigyoYoshikiKbn, MeisaiID "

    Return sql
  End Function

End Class
End Namespace

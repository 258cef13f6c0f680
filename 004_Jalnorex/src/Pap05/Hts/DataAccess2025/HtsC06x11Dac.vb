' Reads, inserts and deletes M_HtsC06x11 rows for one JimushoID and NaibuID pair while sending
' each statement to the x-suffixed table M_HtsC06x11x%NENDO%. SelectSQL, InsertInfo and DeleteInfo
' all take generated SQL from DacBase and rewrite the table name in it, so the DataSet side keeps
' the plain name held in TableName. Query results land in the typed HtsC06x11Data, whose table is
' switched to case-sensitive comparisons. Inserts go one row at a time, with parameters rebound
' for each row. Passing con runs the work on the caller's connection and transaction.
Imports Jalnorex.Pap05.Framework.DataAccess

Namespace Pap05.Hts.DataAccess2025
Public Class HtsC06x11Dac
	Inherits DacBase
	Implements IHtsDac

#Region " 定義 "
    ''' <summary>
    ''' Used both as the DataSet table name and as the base of the generated SQL table name; the
    ''' x-suffixed name appears only through the Replace calls.
    ''' </summary>
    Private Const TableName As String = "M_HtsC06x11"

#End Region

#Region " プロパティー "
    ''' <summary>
    ''' IHtsDac identifier matching the typed HtsC06x11Data used for both the schema and the query
    ''' columns.
    ''' </summary>
    Public ReadOnly Property TypeDataSetId() As String Implements IHtsDac.TypeDataSetId
        Get
            Return "HtsC06x11Data"
        End Get
    End Property
#End Region

#Region " 照会処理 "

    ''' <summary>
    ''' 照会処理
    ''' </summary>
    ''' <param name="JimushoID"></param>
    ''' <param name="NaibuID"></param>
    ''' <param name="con"></param>
    ''' <param name="trans"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function SelectInfo(ByVal JimushoID As String, _
                           ByVal NaibuID As Integer, _
                           Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                           Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                           Optional ByVal DataVersion As Integer = 0) As DataSet Implements IHtsDac.SelectInfo

        'パラメータ変数初期化
        Dim [Parameter] As New DacBase.ParameterCollection
        ' Building the parameters before the SQL is harmless, because SelectSQL uses its own
        ' name-only collection; only the names must match.
        [Parameter].Add("@JimushoID", JimushoID)
        [Parameter].Add("@NaibuID", NaibuID)

        '照会SQL生成
        Dim SelectSQLValue As String = SelectSQL()

        If con Is Nothing Then
            Return MyBase.ExecSelect(SelectSQLValue, [Parameter], AddressOf GetHtsC06x11xSet, DataVersion)
        Else
            Return MyBase.ExecSelect(con, trans, SelectSQLValue, [Parameter], AddressOf GetHtsC06x11xSet, DataVersion)
        End If


    End Function


    ''' <summary>
    ''' スキーマー取得処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Function GetHtsC06x11xSet() As DataSet

        Dim Ds As DataSet
        Ds = New Data2025.HtsC06x11Data
        ' Makes string comparisons inside the result table case-sensitive, e.g. Select filters and
        ' unique constraints. If the typed set has no table named TableName, this line throws.
        Ds.Tables(TableName).CaseSensitive = True

        Return Ds

    End Function


#End Region

#Region " 登録処理 "

    ''' <summary>
    ''' 新規登録処理
    ''' </summary>
    ''' <param name="ds"></param>
    ''' <param name="con"></param>
    ''' <param name="trans"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function [InsertInfo](ByVal ds As DataSet, _
                                  Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                                  Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                                  Optional ByVal DataVersion As Integer = 0, _
                                  Optional ByVal UserId As String = "") As Integer Implements IHtsDac.InsertInfo

        'パラメータ変数
        Dim Parameter As New DacBase.ParameterCollection

        'INSERTSQL作成（テーブル名を変更する前にINSERTSQLを取得しておく）
        Dim InsertSQL As String = Me.GetInsertSQL(ds, TableName)

        '暫定領域への対応
        InsertSQL = InsertSQL.Replace("M_HtsC06x11%NENDO%", "M_HtsC06x11x%NENDO%")

        'データセットスキーマーの取得
        Dim ColInfos As System.Collections.ArrayList = Me.GetColumnInfos(ds, False, TableName)
        ' The upper-cased match drops @LastUpdateTime in any casing from the parameters; every
        ' other column, including @LastUpdateUserID, gets one.
        For Each colInfo As String In ColInfos
            Select Case colInfo.ToUpper()
                Case "@LASTUPDATETIME"
                    Continue For
                Case Else
                    Parameter.Add(colInfo)
            End Select
        Next colInfo
        '新規登録処理実行
        Dim ExecCount As Integer = 0
        ' Runs one insert per row, reusing the same parameter collection and overwriting its
        ' values each time.
        For Each dr As DataRow In ds.Tables(TableName).Rows
            For Each colInfo As String In ColInfos
                Select Case colInfo.ToUpper
                    Case "@LASTUPDATEUSERID"
                        ' The caller's UserId replaces whatever the row holds, and the row itself
                        ' is left unchanged.
                        Parameter.Items(colInfo).Value = UserId
                    Case "@LASTUPDATETIME"
                        ' Skipped because no parameter of this name exists; Continue For here
                        ' moves on to the next column, not the next row.
                        Continue For
                    Case Else
                        ' Strips the @ to read the row, e.g. @NaibuID reads dr("NaibuID").
                        Parameter.Items(colInfo).Value = dr(colInfo.Replace("@", ""))
                End Select
            Next colInfo
            If con Is Nothing Then
                ' Adds up the per-row results; an empty table returns 0 without running any
                ' statement.
                ExecCount += Me.ExecInsert(InsertSQL, Parameter, DataVersion)
            Else
                ExecCount += Me.ExecInsert(con, trans, InsertSQL, Parameter, DataVersion)
            End If
        Next dr

        Return ExecCount

    End Function


#End Region

#Region " 削除処理 "

    ''' <summary>
    ''' 削除処理
    ''' </summary>
    ''' <param name="JimushoID"></param>
    ''' <param name="NaibuID"></param>
    ''' <param name="con"></param>
    ''' <param name="trans"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function [DeleteInfo](ByVal JimushoID As String, _
                                  ByVal NaibuID As Integer, _
                                  Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                                  Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                                  Optional ByVal DataVersion As Integer = 0) As Integer Implements IHtsDac.DeleteInfo

        Dim Parameter As New DacBase.ParameterCollection
        Parameter.Add("@JimushoID", JimushoID)
        Parameter.Add("@NaibuID", NaibuID)
        ' Built from the plain TableName, which is why the rewrite below is needed to reach the
        ' x-suffixed table the other statements use.
        Dim DeleteSQLValue As String = MyBase.GetDeleteSQL(TableName, [Parameter])

        '暫定領域への対応
        DeleteSQLValue = DeleteSQLValue.Replace("M_HtsC06x11%NENDO%", "M_HtsC06x11x%NENDO%")

        ' Returns the count ExecDelete reports for the key pair.
        If con Is Nothing Then
            Return MyBase.ExecDelete(DeleteSQLValue, [Parameter], DataVersion)
        Else
            Return MyBase.ExecDelete(con, trans, DeleteSQLValue, [Parameter], DataVersion)
        End If
    End Function


#End Region

#Region " SQL生成処理 "

    ''' <summary>
    ''' 照会のSQL文を取得処理
    ''' </summary>
    ''' <returns>SQL文</returns>
    ''' <remarks></remarks>
    Public Function [SelectSQL]() As String Implements IHtsDac.SelectSQL
        Dim Parameter As New DacBase.ParameterCollection
        Parameter.Add("@JimushoID")
        Parameter.Add("@NaibuID")

        ' Key names only; SelectInfo binds their values under the same names.
        Dim SelectSQLValue As String = MyBase.GetSelectSQL(New Data2025.HtsC06x11Data, [Parameter], TableName)
        ' The leading space keeps ORDER BY apart from the generated text; the sort adds
        ' JigyoYoshikiKbn after the two keys.
        SelectSQLValue = SelectSQLValue & " ORDER BY JimushoID, NaibuID, JigyoYoshikiKbn"

        '暫定領域への対応
        SelectSQLValue = SelectSQLValue.Replace("M_HtsC06x11%NENDO%", "M_HtsC06x11x%NENDO%")

        Return SelectSQLValue
    End Function

#End Region

End Class
End Namespace

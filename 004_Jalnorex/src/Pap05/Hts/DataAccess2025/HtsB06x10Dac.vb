' Reads, inserts and deletes rows of the M_HtsB06x10 table for one JimushoID and NaibuID pair,
' using the IHtsDac contract and the SQL helpers inherited from DacBase. Each statement is first
' generated against TableName and then rewritten so that it names M_HtsB06x10x%NENDO%, with the
' %NENDO% token left for the Exec call. SelectInfo takes its text from SelectSQL and fills a typed
' HtsB06x10Data whose table compares strings case-sensitively. InsertInfo and DeleteInfo return
' summed row counts. Every public operation runs on its own when no connection is passed, and
' inside the caller's connection and transaction otherwise.
Imports Jalnorex.Pap05.Framework.DataAccess
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Hts.Data2025

Namespace Pap05.Hts.DataAccess2025
''' <summary>
''' 改修影響箇所抽出関連付け対象設定のDAC
''' </summary>
<ClassVersion("11.4.0")> _
Public Class HtsB06x10Dac

    Inherits DacBase

    Implements IHtsDac

#Region "定数定義"
    ''' <summary>
    ''' テーブル名
    ''' </summary>
    ''' <remarks></remarks>
    Private Const TableName As String = "M_HtsB06x10"
#End Region

    '****************************************
    ' IHtsDac メンバ
    '****************************************

#Region "データセット格納"
    ''' <summary>
    ''' データセット格納
    ''' </summary>
    ''' <remarks></remarks>
    Public ReadOnly Property TypeDataSetId() As String Implements IHtsDac.TypeDataSetId
        Get
            ' This name matches the typed dataset class that GetStrongTypeDataSet constructs, so a
            ' rename must change both places.
            Return "HtsB06x10Data"
        End Get
    End Property
#End Region

#Region "関連付け対象設定の検索"
    ''' <summary>
    ''' 関連付け対象設定の検索
    ''' </summary>
    ''' <param name="JimushoID">Cifs</param> 
    ''' <param name="NaibuID">内部コード</param> 
    ''' <param name="con">コネクション</param> 
    ''' <param name="trans">トランザクション</param> 
    ''' <param name="DataVersion">データバージョン</param>
    ''' <returns>データセット</returns>
    ''' <remarks>関連付け対象設定の検索を行う。</remarks>
    Public Function SelectInfo(ByVal JimushoID As String, _
                               ByVal NaibuID As Integer, _
                               Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                               Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                               Optional ByVal DataVersion As Integer = 0) As System.Data.DataSet _
                                                       Implements IHtsDac.SelectInfo

        ' SelectSQL declares only the placeholders @JimushoID and @NaibuID. The values are bound
        ' under exactly those names here, so a renamed placeholder must be renamed in both
        ' methods.
        Dim strSQL As String = SelectSQL()
        Dim prmValue As New ParameterCollection

        prmValue.Add("@JimushoID", JimushoID)
        prmValue.Add("@NaibuID", NaibuID)

        ' Without a connection, the overload that takes no con or trans is used. With a
        ' connection, trans is forwarded exactly as received, including Nothing.
        If con Is Nothing Then
            ' GetStrongTypeDataSet is passed as a factory, so the result arrives in a new typed
            ' HtsB06x10Data rather than in a plain DataSet.
            Return ExecSelect(strSQL, prmValue, AddressOf GetStrongTypeDataSet, DataVersion)
        Else
            Return ExecSelect(con, trans, strSQL, prmValue, AddressOf GetStrongTypeDataSet, DataVersion)
        End If
    End Function
#End Region

#Region "強い型を返す"
    ''' <summary>
    ''' 強い型を返す
    ''' </summary>
    ''' <returns>データセット</returns>
    ''' <remarks></remarks>
    Private Function GetStrongTypeDataSet() As System.Data.DataSet
        ' Each call builds a new dataset. CaseSensitive makes Select, sorting and key checks on
        ' M_HtsB06x10 treat "abc" and "ABC" as different values.
        Dim Ds As New HtsB06x10Data
        'DataTable に大文字小文字を区別する設定を追加
        Ds.M_HtsB06x10.CaseSensitive = True
        Return Ds
    End Function
#End Region

#Region "関連付け対象設定の登録"
    ''' <summary>
    ''' 関連付け対象設定の登録
    ''' </summary>
    ''' <param name="ds">データセット</param> 
    ''' <param name="con">コネクション</param> 
    ''' <param name="trans">トランザクション</param> 
    ''' <param name="DataVersion">データバージョン</param>
    ''' <param name="UserId">UserId</param>
    ''' <returns>件数</returns>
    ''' <remarks>関連付け対象設定を登録する。</remarks>
    Public Function InsertInfo(ByVal ds As DataSet, _
                              Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                              Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                              Optional ByVal DataVersion As Integer = 0, _
                              Optional ByVal UserId As String = "") As Integer Implements IHtsDac.InsertInfo

        Dim prmValue As New ParameterCollection
        Dim columns As ArrayList
        ' The generated INSERT names M_HtsB06x10%NENDO%. The Replace that follows inserts an x
        ' after the table name and leaves the text unchanged if that exact substring is absent.
        Dim strsql As String = GetInsertSQL(ds, TableName)

        strsql = strsql.Replace("M_HtsB06x10%NENDO%", "M_HtsB06x10x%NENDO%")
        ' GetColumnInfos yields parameter-style names such as "@NaibuID". This one list drives
        ' both the parameter declarations and the per-row value copy.
        columns = Me.GetColumnInfos(ds, False, TableName)

        For Each columnName As String In columns
            ' The upper-case comparison leaves out "@LastUpdateTime" in any casing, so the
            ' collection never holds a parameter for it.
            If columnName.ToUpper() <> "@LASTUPDATETIME" Then
                prmValue.Add(columnName)
            End If
        Next

        ' The parameter collection is built once and reused. Every non-time column is overwritten
        ' on each pass, so no value carries over from the previous row.
        Dim Row As System.Data.DataRow
        Dim cnt As Integer = 0
        ' ds must contain a table named TableName. An empty table runs no INSERT and returns 0.
        For Each Row In ds.Tables(TableName).Rows
            For Each columnName As String In columns
                If columnName.ToUpper() = "@LASTUPDATEUSERID" Then
                    ' The caller's UserId replaces whatever LastUpdateUserID the row holds, and
                    ' the default "" is written as is.
                    prmValue.Item(columnName).Value = UserId
                ElseIf columnName.ToUpper() = "@LASTUPDATETIME" Then
                    'DBの現在日時を利用するため、パラメータに値を設定しない
                Else
                    ' Stripping "@" maps each parameter to its DataRow column; for example,
                    ' "@NaibuID" reads Row("NaibuID").
                    prmValue.Item(columnName).Value = Row(columnName.Replace("@", ""))
                End If
            Next

            If con Is Nothing Then
                ' Each row is sent as its own INSERT and cnt adds up the results, so three rows
                ' that each insert one record return 3.
                cnt = cnt + ExecInsert(strsql, prmValue, DataVersion)
            Else
                cnt = cnt + ExecInsert(con, trans, strsql, prmValue, DataVersion)
            End If
        Next
        Return cnt

    End Function
#End Region

#Region "関連付け対象設定の削除"
    ''' <summary>
    ''' 関連付け対象設定の削除
    ''' </summary>
    ''' <param name="JimushoID">Cifs</param> 
    ''' <param name="NaibuID">内部コード</param> 
    ''' <param name="con">コネクション</param> 
    ''' <param name="trans">トランザクション</param> 
    ''' <param name="DataVersion">データバージョン</param>
    ''' <returns>件数</returns>
    ''' <remarks>関連付け対象設定を削除する。</remarks>
    Public Function DeleteInfo(ByVal JimushoID As String, _
                               ByVal NaibuID As Integer, _
                               Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                               Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                               Optional ByVal DataVersion As Integer = 0 _
                               ) As Integer Implements IHtsDac.DeleteInfo
        Dim prmValue As New ParameterCollection

        ' Both keys must be in the collection before GetDeleteSQL runs, because it receives this
        ' collection along with the table name.
        prmValue.Add("@JimushoID", JimushoID)
        prmValue.Add("@NaibuID", NaibuID)
        Dim strsql As String = GetDeleteSQL(TableName, prmValue)
        ' This is the same rewrite applied in InsertInfo and SelectSQL, so select, insert and
        ' delete all name M_HtsB06x10x%NENDO%.
        strsql = strsql.Replace("M_HtsB06x10%NENDO%", "M_HtsB06x10x%NENDO%")

        If con Is Nothing Then
            Return ExecDelete(strsql, prmValue, DataVersion)
        Else
            Return ExecDelete(con, trans, strsql, prmValue, DataVersion)
        End If

    End Function
#End Region

#Region "SQL生成"
    ''' <summary>
    ''' SQL生成
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function SelectSQL() As String Implements IHtsDac.SelectSQL
        Dim strSQL As New System.Text.StringBuilder
        Dim prmValue As New ParameterCollection

        ' These placeholders carry no values. The collection only feeds GetSelectSQL and is never
        ' executed; SelectInfo binds the real values.
        prmValue.Add("@JimushoID")
        prmValue.Add("@NaibuID")
        ' A fresh HtsB06x10Data is passed directly here rather than through GetStrongTypeDataSet.
        strSQL.Append(GetSelectSQL(New HtsB06x10Data, prmValue, TableName))
        ' The ORDER BY is appended straight after the generated text and sorts the result by
        ' JimushoID, then NaibuID.
        strSQL.Append("ORDER BY JimushoID, NaibuID")
        ' StringBuilder.Replace edits the builder in place, so ignoring its return value still
        ' changes strSQL.
        strSQL.Replace("M_HtsB06x10%NENDO%", "M_HtsB06x10x%NENDO%")
        Return strSQL.ToString()
    End Function
#End Region

End Class
End Namespace

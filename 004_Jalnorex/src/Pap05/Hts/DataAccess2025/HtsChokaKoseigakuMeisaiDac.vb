' Reads, inserts and deletes rows of M_HtsChokaKoseigakuMeisai for one pair of office ID and
' internal ID. The class implements IHtsDac, so a container class can drive it by the name
' TypeDataSetId returns. SelectInfo takes its query text from SelectSQL and lets DacBase fill the
' typed data set that GetStrongTypeDataSet creates. InsertInfo builds one parameter set from the
' table's columns and reuses it for every row. DeleteInfo removes all rows for the key pair. Each
' method runs on the caller's connection and transaction when one is passed, and otherwise calls
' the DacBase overload that takes no connection.
Imports System.Text
Imports Jalnorex.Pap05.Framework.DataAccess
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports System.Data.SqlClient

Namespace Pap05.Hts.DataAccess2025
    ''' <summary>
    ''' 調整構成額明細データアクセス処理
    ''' </summary>
    ''' <remarks></remarks>
    Public Class HtsChokaKoseigakuMeisaiDac : Inherits DacBase : Implements IHtsDac

        ''' <summary>
        ''' テーブル名
        ''' </summary>
        ''' <remarks></remarks>
        Private Const TableName As String = "M_HtsChokaKoseigakuMeisai"

        ''' <summary> データセット名称

        ''' </summary>
        ''' <remarks></remarks>
        Public ReadOnly Property TypeDataSetId() As String Implements IHtsDac.TypeDataSetId
            Get
                ' This string is the key a container uses to find this table's data set, for
                ' example in FindDataset, so it must match the container's data set name.
                Return "HtsChokaKoseigakuMeisaiData"
            End Get
        End Property

        ''' <summary>
        '''  データ選択のSQLを実行し、データセットを取得する
        ''' </summary>
        ''' <param name="JimushoID">事務所ID</param>
        ''' <param name="NaibuID">内部ID(基本情報のキー)</param>
        ''' <param name="con">SqlConnection</param>
        ''' <param name="trans">SqlTransaction</param>
        ''' <returns>選択結果のデータセット</returns>
        ''' <remarks></remarks>
        Public Function SelectInfo(ByVal JimushoID As String, _
                                   ByVal NaibuID As Integer, _
                                   Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                                   Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                                   Optional ByVal DataVersion As Integer = 0) As System.Data.DataSet Implements IHtsDac.SelectInfo

            '//選択のSQLを構築
            Dim strSql As String = SelectSQL()

            '//パラメータ用のコレクションにパラメータを追加
            Dim Params As New DacBase.ParameterCollection()
            ' The parameter names bound here match the names SelectSQL passes to GetSelectSQL, so
            ' the query text and the bound values line up.
            Params.Add("@JimushoID", JimushoID)
            Params.Add("@NaibuID", NaibuID)

            ' Without a caller connection, the overload without a connection is used. Otherwise
            ' con is used together with trans, which may still be Nothing.
            If con Is Nothing Then
                '//SQLを実行して、データセットを返す
                Return ExecSelect(strSql, Params, _
                                  New DacBase.GetDataSet(AddressOf GetStrongTypeDataSet), DataVersion)
            Else
                Return ExecSelect(con, trans, strSql, Params, _
                                     New DacBase.GetDataSet(AddressOf GetStrongTypeDataSet), DataVersion)
            End If

        End Function

        ''' <summary>
        ''' 型付きのDataSet返す
        ''' </summary>
        ''' <returns>情報が不足のDataSet</returns>
        ''' <remarks></remarks>
        Private Function GetStrongTypeDataSet() As System.Data.DataSet

            ' The same typed data set also serves as the schema template in SelectSQL.
            Dim ds As New Data2025.HtsChokaKoseigakuMeisaiData()
            ' Setting CaseSensitive on the table makes string comparisons in that DataTable's
            ' searches, sorts and filters respect case.
            ds.M_HtsChokaKoseigakuMeisai.CaseSensitive = True

            Return ds

        End Function

        ''' <summary>
        ''' データの追加を行う。
        ''' </summary> 
        ''' <param name="ds">実行するデータ</param>
        ''' <param name="con">SqlConnection</param>
        ''' <param name="trans">SqlTransaction</param>
        ''' <param name="DataVersion"></param>
        ''' <returns>追加したデータ数</returns>
        ''' <remarks></remarks>
        Public Function InsertInfo(ByVal ds As System.Data.DataSet, _
                            ByVal Optional con As SqlClient.SqlConnection = Nothing, _
                            ByVal Optional trans As SqlClient.SqlTransaction = Nothing, _
                            ByVal Optional DataVersion As Integer = 0, _
                            ByVal Optional UserId As String = "") As Integer Implements IHtsDac.InsertInfo

            Dim param As New ParameterCollection()
            Dim InsertCount As Integer = 0
            ' Both the insert text and the column list are derived from the data set's table. The
            ' entries in ciList are parameter names carrying a leading "@", as the Replace call
            ' further down shows.
            Dim strSql As String = GetInsertSQL(ds, TableName)

            Dim ciList As ArrayList = GetColumnInfos(ds, False, TableName)
            Dim ColumnName As String
            Dim row As DataRow

            '//パラメータの追加
            For Each ColumnName In ciList
                ' The LastUpdateTime column is never added to the parameter collection, and no
                ' value for it is set in this method.
                If ColumnName.ToUpper() <> "@LASTUPDATETIME" Then
                    param.Add(ColumnName)
                End If
            Next

            '件数分、データを設定した、パラメータを渡し、実行を行う。
            For Each row In ds.Tables(TableName).Rows
                ' The single parameter collection is overwritten for each row, so every execution
                ' sees only the current row's values.
                For Each ColumnName In ciList
                    If ColumnName.ToUpper() = "@LASTUPDATEUSERID" Then
                        ' The last-update user comes from the UserId argument rather than from the
                        ' row, and it is "" when the argument is omitted.
                        param.Items(ColumnName).Value = UserId
                    ElseIf ColumnName.ToUpper() = "@LASTUPDATETIME" Then
                    Else
                        '//パラメータに値を設定
                        param.Items(ColumnName).Value = row(ColumnName.Replace("@", ""))
                    End If
                Next

                '//SQL実行
                If con Is Nothing Then
                    ' The affected counts are summed over the rows, so three rows that insert one
                    ' record each return 3, and an empty table returns 0.
                    InsertCount = InsertCount + ExecInsert(strSql, param, DataVersion)
                Else
                    InsertCount = InsertCount + ExecInsert(con, trans, strSql, param, DataVersion)
                End If
            Next

            Return InsertCount

        End Function

        ''' <summary>
        ''' データの削除を行う
        ''' </summary>
        ''' <param name="JimushoID">削除対象となるデータの事務所ID</param>
        ''' <param name="NaibuID">削除対象の内部ID</param>
        ''' <param name="con">SqlConnection</param>
        ''' <param name="trans">SqlTransaction</param>
        ''' <param name="DataVersion"></param>
        ''' <returns>削除数</returns>
        ''' <remarks></remarks>
        Public Function DeleteInfo(ByVal JimushoID As String, _
                                   ByVal NaibuID As Integer, _
                                   Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                                   Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                                   Optional ByVal DataVersion As Integer = 0) As Integer Implements IHtsDac.DeleteInfo

            '//パラメータ用のコレクションにパラメータを追加
            Dim Params As New DacBase.ParameterCollection()
            ' Both keys are bound, so the delete removes every row of this office that has this
            ' internal ID.
            Params.Add("@JimushoID", JimushoID)
            Params.Add("@NaibuID", NaibuID)

            ' GetDeleteSQL builds the DELETE statement from the table name and these parameters.
            Dim strSql As String = GetDeleteSQL(TableName, Params)


            If con Is Nothing Then
                '//SQLを実行する
                Return ExecDelete(strSql, Params, DataVersion)
            Else
                '//SQLを実行する
                Return ExecDelete(con, trans, strSql, Params, DataVersion)
            End If

        End Function

        ''' <summary>
        ''' データの選択を行うためのSQLを実行するためのSQLを返す
        ''' </summary>
        ''' <returns>データ選択を行うためのSQL</returns>
        ''' <remarks></remarks>
        Public Function SelectSQL() As String Implements IHtsDac.SelectSQL

            Dim sb As New StringBuilder()

            'パラメータ用のコレクションにパラメータを追加
            Dim ParamList As New DacBase.ParameterCollection()
            ' Only the names are listed here; their values are bound in SelectInfo.
            ParamList.Add("@JimushoID")
            ParamList.Add("@NaibuID")

            '基本情報部の作成
            sb.Append(GetSelectSQL(New Data2025.HtsChokaKoseigakuMeisaiData(), ParamList, TableName))

            ' The rows come back grouped by office and then by internal ID.
            sb.Append("ORDER BY JimushoID, NaibuID")

            Return sb.ToString()

        End Function

    End Class
End Namespace

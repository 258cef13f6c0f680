' Reads, writes and deletes M_HtsB06x23Meisai rows keyed by JimushoID and NaibuID, using the SQL
' that DacBase generates for the logical table name without any renaming. SelectInfo runs
' SelectSQL and fills a new HtsB06x23MeisaiData. InsertInfo prepares one INSERT and a parameter
' set built from the DataSet's columns, executes it row by row and totals the results. DeleteInfo
' deletes by the same two keys. Passing con selects the overloads that use the caller's connection
' and transaction; leaving it Nothing selects those that take none.
Imports Jalnorex.Pap05.Framework.DataAccess
Imports System.Data.SqlClient
Imports Jalnorex.Pap05.Hts.Data2025

Namespace Pap05.Hts.DataAccess2025

    ''' <summary>
    ''' M_HtsB06x23Meisai データアクセスクラス
    ''' </summary>
    ''' <remarks>自動生成されたコードにより</remarks>
    Public Class HtsB06x23MeisaiDac

        Inherits DacBase
        Implements IHtsDac

#Region " メンバー定数定義 "

        ''' <summary>
        ''' Serves as the DataSet table key, the name given to the SQL builders, and the table the
        ''' statements address, since nothing in this class rewrites it.
        ''' </summary>
        Private Const TableName As String = "M_HtsB06x23Meisai"

#End Region

        ''' <summary>
        ''' データセット識別文字列の取得
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public ReadOnly Property TypeDataSetId As String Implements IHtsDac.TypeDataSetId
            Get
                ' Must name the same typed set that GetStrongTypeDataSet instantiates.
                Return "HtsB06x23MeisaiData"
            End Get
        End Property

        ''' <summary>
        ''' テーブル情報の取得
        ''' </summary>
        ''' <param name="jimushoID"></param>
        ''' <param name="naibuID"></param>
        ''' <param name="con"></param>
        ''' <param name="trans"></param>
        ''' <param name="dataVersion"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Function SelectInfo(ByVal jimushoID As String, ByVal naibuID As Integer, Optional con As SqlConnection = Nothing, Optional trans As SqlTransaction = Nothing, Optional dataVersion As Integer = 0) As System.Data.DataSet Implements IHtsDac.SelectInfo
            Dim sql As String = SelectSQL()

            ' The key values bound here pair by name with the names SelectSQL registered.
            Dim params As New ParameterCollection
            params.Add("@JimushoID", jimushoID)
            params.Add("@NaibuID", naibuID)

            If (con Is Nothing) Then
                Return Me.ExecSelect(sql, params, AddressOf GetStrongTypeDataSet, dataVersion)
            Else
                Return Me.ExecSelect(con, trans, sql, params, AddressOf GetStrongTypeDataSet, dataVersion)
            End If

        End Function

        ''' <summary>
        ''' Handed to ExecSelect by reference, so a new, empty typed set is produced for every
        ''' select.
        ''' </summary>
        Private Function GetStrongTypeDataSet() As DataSet
            Dim ds = New HtsB06x23MeisaiData()
            Return ds
        End Function

        ''' <summary>
        ''' テーブル情報の追加/更新
        ''' </summary>
        ''' <param name="ds"></param>
        ''' <param name="con"></param>
        ''' <param name="trans"></param>
        ''' <param name="dataVersion"></param>
        ''' <param name="userId"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Function InsertInfo(ByVal ds As System.Data.DataSet, Optional con As SqlConnection = Nothing, Optional trans As SqlTransaction = Nothing, Optional dataVersion As Integer = 0, Optional userId As String = "") As Integer Implements IHtsDac.InsertInfo

            ' Generated once from the DataSet's schema; each loop iteration below reuses this text
            ' with fresh values.
            Dim sql As String = Me.GetInsertSQL(ds, TableName)

            '対象カラム
            Dim columns As ArrayList = Me.GetColumnInfos(ds, False, TableName)

            Dim params As New ParameterCollection
            ' Any column whose upper-cased name is @LASTUPDATETIME is skipped, so that column gets
            ' no parameter at all.
            For Each columnname As String In columns
                'テーブル定義にないカラムの場合スキップ
                If (Not "@LASTUPDATETIME".Equals(columnname.ToUpper())) Then
                    params.Add(columnname)
                End If
            Next

            ' Adds up the ExecInsert results per row. With no rows the loop is skipped and 0 is
            ' returned.
            Dim rtn = 0
            For Each dr As DataRow In ds.Tables(TableName).Rows

                For Each columnname As String In columns
                    ' The upper-case comparison matches @LastUpdateUserID in any spelling of case,
                    ' and the userId argument is written into every row's parameter.
                    If ("@LASTUPDATEUSERID".Equals(columnname.ToUpper())) Then
                        'LastUpdateUserIdはDataSetに持っていないので直にセット
                        params.Item(columnname).Value = userId
                    ElseIf (columnname.ToUpper() = "@LASTUPDATETIME") Then
                        '更新日時は処理日時に設定されるため設定は行わない
                    Else
                        ' For example, @JimushoID strips to JimushoID and takes that row's value.
                        ' If the row has no such column, the DataRow indexer throws.
                        params.Item(columnname).Value = dr(columnname.Replace("@", ""))
                    End If
                Next

                ' Each row runs as its own insert, either on its own or on the caller's connection
                ' and transaction.
                If (con Is Nothing) Then
                    rtn += Me.ExecInsert(sql, params, dataVersion)
                Else
                    rtn += Me.ExecInsert(con, trans, sql, params, dataVersion)
                End If
            Next

            ' The total of the per-row results, in table row order.
            Return rtn
        End Function

        ''' <summary>
        ''' テーブル情報の削除
        ''' </summary>
        ''' <param name="jimushoID"></param>
        ''' <param name="naibuID"></param>
        ''' <param name="con"></param>
        ''' <param name="trans"></param>
        ''' <param name="DataVersion"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Function DeleteInfo(ByVal jimushoID As String, ByVal naibuID As Integer, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As Integer Implements IHtsDac.DeleteInfo

            Dim params As New ParameterCollection
            params.Add("@JimushoID", jimushoID)
            params.Add("@NaibuID", naibuID)

            ' The statement comes from the generator with the same parameters it is executed with.
            Dim sql As String = Me.GetDeleteSQL(TableName, params)
            If (con Is Nothing) Then
                Return Me.ExecDelete(sql, params, DataVersion)
            Else
                Return Me.ExecDelete(con, trans, sql, params, DataVersion)
            End If
        End Function

#Region " SQL文取得 "

        ''' <summary>
        ''' SELECT文の取得
        ''' </summary>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Function SelectSQL() As String Implements IHtsDac.SelectSQL

            Dim sql As New System.Text.StringBuilder(2000)

            Dim params As New ParameterCollection
            params.Add("@JimushoID")
            params.Add("@NaibuID")

            ' Returns the generated SELECT as is; no ORDER BY is appended.
            sql.Append(Me.GetSelectSQL(Me.GetStrongTypeDataSet, params, TableName))
            Return sql.ToString()
        End Function
#End Region

    End Class

End Namespace

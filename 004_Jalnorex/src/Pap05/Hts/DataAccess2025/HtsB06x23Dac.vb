' Reads, writes and deletes M_HtsB06x23 rows for one JimushoID/NaibuID pair. Every generated
' statement passes through AdjustTableName, so the SQL names M_HtsB06x23x%NENDO% instead of the
' DataSet's M_HtsB06x23 table. SelectInfo runs the adjusted SelectSQL and fills a fresh
' HtsB06x23Data. InsertInfo builds one INSERT and one reusable parameter list, then executes it
' once per DataRow; each value comes from the row or the userId argument, and the update time is
' left out. DeleteInfo removes rows by the two key parameters. Each call either runs without a
' connection or forwards the caller's connection and transaction.
Imports Jalnorex.Pap05.Framework.DataAccess
Imports System.Data.SqlClient
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Hts.Data2025

Namespace Pap05.Hts.DataAccess2025


    ''' <summary>
    ''' M_HtsB06x23 データアクセスクラス
    ''' </summary>
    ''' <remarks>自動生成されたコードにより</remarks>
    Public Class HtsB06x23Dac

        Inherits DacBase
        Implements IHtsDac
#Region " メンバー定数定義 "

        ''' <summary>
        ''' Logical name, used as the DataSet table key and as input to the SQL builders. The
        ''' physical table differs by the x that AdjustTableName inserts.
        ''' </summary>
        Private Const TableName As String = "M_HtsB06x23"
#End Region

        ''' <summary>
        ''' データセット識別文字列の取得
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public ReadOnly Property TypeDataSetId() As String Implements IHtsDac.TypeDataSetId
            Get
                ' Identifier handed out through IHtsDac; it names the typed set that
                ' GetStrongTypeDataSet builds.
                Return "HtsB06x23Data"
            End Get
        End Property

        ''' <summary>
        ''' テーブル情報の取得
        ''' </summary>
        ''' <param name="JimushoID"></param>
        ''' <param name="NaibuID"></param>
        ''' <param name="con"></param>
        ''' <param name="trans"></param>
        ''' <param name="DataVersion"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Function SelectInfo(ByVal jimushoID As String, ByVal naibuID As Integer, Optional con As SqlConnection = Nothing, Optional trans As SqlTransaction = Nothing, Optional dataVersion As Integer = 0) As System.Data.DataSet Implements IHtsDac.SelectInfo
            ' SelectSQL has already applied AdjustTableName, so this second pass changes nothing:
            ' M_HtsB06x23x%NENDO% no longer contains the search text M_HtsB06x23%NENDO%.
            Dim sql As String = Me.AdjustTableName(SelectSQL())

            ' Values for the two key names that SelectSQL registered without values. The names
            ' must stay identical in both places.
            Dim params As New ParameterCollection
            params.Add("@JimushoID", jimushoID)
            params.Add("@NaibuID", naibuID)

            ' Without a connection the base overload works on its own. With one, con and trans are
            ' passed straight through.
            If (con Is Nothing) Then
                Return Me.ExecSelect(sql, params, AddressOf GetStrongTypeDataSet, dataVersion)
            Else
                Return Me.ExecSelect(con, trans, sql, params, AddressOf GetStrongTypeDataSet, dataVersion)
            End If

        End Function

        ''' <summary>
        ''' Serves both as the ExecSelect factory and as SelectSQL's schema source, returning a new,
        ''' empty HtsB06x23Data on each call.
        ''' </summary>
        Private Function GetStrongTypeDataSet() As DataSet
            Dim ds = New HtsB06x23Data()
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
            ' The INSERT text is built once from the DataSet's schema, renamed to the x table, and
            ' reused for every row; only the parameter values change per iteration.
            Dim sql As String = Me.AdjustTableName(Me.GetInsertSQL(ds, TableName))

            '対象カラム
            Dim columns As ArrayList = Me.GetColumnInfos(ds, False, TableName)

            ' @LastUpdateTime, in any letter case, never enters the collection. Every other column
            ' gets exactly one parameter.
            Dim params As New ParameterCollection
            For Each columnname As String In columns
                'テーブル定義にないカラムの場合スキップ
                If (Not "@LASTUPDATETIME".Equals(columnname.ToUpper())) Then
                    params.Add(columnname)
                End If
            Next

            ' Running total of the per-row ExecInsert results. An empty table returns 0 without
            ' any insert being run.
            Dim rtn = 0
            For Each dr As DataRow In ds.Tables(TableName).Rows

                ' Every listed column except the update time is reassigned on each row, so no
                ' value carries over from the previous row.
                For Each columnname As String In columns
                    If ("@LASTUPDATEUSERID".Equals(columnname.ToUpper())) Then
                        'LastUpdateUserIdはDataSetに持っていないので直にセット
                        params.Item(columnname).Value = userId
                    ElseIf (columnname.ToUpper() = "@LASTUPDATETIME") Then
                        '更新日時は処理日時に設定されるため設定は行わない
                    Else
                        ' Maps a parameter to a row column by dropping every @; for example,
                        ' @NaibuID reads dr("NaibuID"). A name absent from the row's table throws
                        ' here.
                        params.Item(columnname).Value = dr(columnname.Replace("@", ""))
                    End If
                Next

                ' Each row is executed separately, on the caller's connection when one was given.
                If (con Is Nothing) Then
                    rtn += Me.ExecInsert(sql, params, dataVersion)
                Else
                    rtn += Me.ExecInsert(con, trans, sql, params, dataVersion)
                End If
            Next

            Return rtn

        End Function

        ''' <summary>
        ''' テーブル情報の削除
        ''' </summary>
        ''' <param name="JimushoID"></param>
        ''' <param name="NaibuID"></param>
        ''' <param name="con"></param>
        ''' <param name="trans"></param>
        ''' <param name="DataVersion"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Function DeleteInfo(ByVal jimushoID As String, ByVal naibuID As Integer, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As Integer Implements IHtsDac.DeleteInfo

            Dim params As New ParameterCollection
            params.Add("@JimushoID", jimushoID)
            params.Add("@NaibuID", naibuID)

            ' The DELETE is generated against the logical name and then rewritten to the x table,
            ' the same way as the SELECT and INSERT.
            Dim sql As String = Me.AdjustTableName(Me.GetDeleteSQL(TableName, params))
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
            ' Names only; the generated SELECT is keyed on these, and SelectInfo binds their
            ' values.
            params.Add("@NaibuID")

            sql.Append(Me.AdjustTableName(Me.GetSelectSQL(Me.GetStrongTypeDataSet, params, TableName)))
            Return sql.ToString()
        End Function
#End Region

        ''' <summary>
        ''' メソッド内のテーブル名を実際のDBに合わせる
        ''' </summary>
        ''' <param name="sql">元となるSQL</param>
        ''' <returns>テーブル名を調整した後のSQL</returns>
        Private Function AdjustTableName(ByVal sql As String) As String
            ' Plain text replacement of the exact M_HtsB06x23%NENDO% form.
            ' M_HtsB06x23Meisai%NENDO% is left alone because the character after 23 differs, and
            ' the %NENDO% token itself is kept.
            Return sql.Replace("M_HtsB06x23%NENDO%", "M_HtsB06x23x%NENDO%")
        End Function

    End Class

End Namespace

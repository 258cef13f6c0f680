' Reads, writes and deletes M_HtsB06x24f1 rows for one JimushoID/NaibuID pair, while the SQL
' targets M_HtsB06x24f1x%NENDO%. SelectSQL builds the SELECT, orders it by the keys and renames
' the table. SelectInfo executes that SELECT into a fresh HtsB06x24f1Data. InsertInfo stamps each
' row with the user and Now, then hands the x target name to the dataset overload of ExecInsert.
' DeleteInfo generates its DELETE and renames it the same way. A con of Nothing picks the overload
' with no connection; otherwise the caller's connection and transaction are forwarded.
Imports Jalnorex.Pap05.Framework.DataAccess
Imports System.Data.SqlClient
Imports Jalnorex.Pap05.Hts.Data2025

Namespace Pap05.Hts.DataAccess2025
    ''' <summary>
    ''' M_HtsB06x24F1 データアクセスクラス
    ''' </summary>
    ''' <remarks>自動生成されたコードにより</remarks>
    Public Class HtsB06x24f1Dac

        Inherits DacBase
        Implements IHtsDac

#Region " メンバー定数定義 "

        ''' <summary>
        ''' The DataSet key and generator input; the database table carries an extra x that the code
        ''' below adds.
        ''' </summary>
        Private Const TableName As String = "M_HtsB06x24f1"

#End Region

        ''' <summary>
        ''' データセット識別文字列の取得
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public ReadOnly Property TypeDataSetId As String Implements IHtsDac.TypeDataSetId
            Get
                ' Identifier naming the typed set class used by GetStrongTypeDataSet.
                Return "HtsB06x24f1Data"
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
            ' The returned text already targets the x table and sorts by JimushoID then NaibuID.
            Dim sql As String = SelectSQL()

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
        ''' Supplies ExecSelect with a new, empty HtsB06x24f1Data on each call.
        ''' </summary>
        Private Function GetStrongTypeDataSet() As DataSet
            Dim ds = New HtsB06x24f1Data()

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

            '最終更新者、最終更新日時をセット
            For Each dr As DataRow In ds.Tables(TableName).Rows
                ' Rows in the caller's DataSet are modified directly, so the stamp remains visible
                ' to the caller.
                dr.Item("LastUpdateUserID") = userId
                ' Each row reads Now separately.
                dr.Item("LastUpdateTime") = Now
            Next

            If (con Is Nothing) Then
                ' The first name finds the rows in ds; the second, with x and the %NENDO% token,
                ' names where they are written.
                Return Me.ExecInsert(ds, TableName, "M_HtsB06x24f1x%NENDO%", dataVersion)
            Else
                Return Me.ExecInsert(ds, TableName, "M_HtsB06x24f1x%NENDO%", con, trans, dataVersion)
            End If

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
        Public Function DeleteInfo(ByVal jimushoID As String, ByVal naibuID As Integer, Optional con As SqlConnection = Nothing, Optional trans As SqlTransaction = Nothing, Optional DataVersion As Integer = 0) As Integer Implements IHtsDac.DeleteInfo

            Dim params As New ParameterCollection
            params.Add("@JimushoID", jimushoID)
            params.Add("@NaibuID", naibuID)

            ' Generated for the logical name; the next line redirects it to the x table.
            Dim sql As String = Me.GetDeleteSQL(TableName, params)
            ' Matches only M_HtsB06x24f1%NENDO% exactly, so other table names in the text are not
            ' affected.
            sql = sql.Replace("M_HtsB06x24f1%NENDO%", "M_HtsB06x24f1x%NENDO%")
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

            ' Built from the typed set's schema and the two registered key names.
            sql.Append(Me.GetSelectSQL(Me.GetStrongTypeDataSet, params, TableName))
            ' Returns rows ordered by JimushoID, then NaibuID.
            sql.Append("ORDER BY JimushoID, NaibuID")
            ' The rename runs after the ORDER BY is appended, and StringBuilder.Replace returns
            ' the same builder it edits.
            sql = sql.Replace("M_HtsB06x24f1%NENDO%", "M_HtsB06x24f1x%NENDO%")
            Return sql.ToString()
        End Function
#End Region

    End Class
End Namespace

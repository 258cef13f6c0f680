' Reads, deletes and inserts the rows of M_HtsWordProcessorOutputInfo for one office ID and
' internal ID, as one of the DACs that the input DAC drives through IHtsDac. SelectSQL builds its
' query from the shape of the typed HtsWordProcessorOutputInfoData. Each public method joins the
' caller's connection and transaction when one is passed and uses the connectionless overload when
' none is.
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Common2.Data
Imports System.Data.SqlClient
Imports System.Text
Imports Jalnorex.Pap05.Framework.DataAccess
Imports Jalnorex.Pap05.Common2.DataAccess

Namespace Pap05.Hts.DataAccess2025
    ''' <summary>
    ''' ワードプロセッサー出力情報結果データのDAC
    ''' </summary>
    ''' <remarks></remarks>
    Public Class HtsWordProcessorOutputInfoDac
        Inherits DacBase
        Implements IHtsDac

        Private Const TableName As String = "M_HtsWordProcessorOutputInfo"

        ''' <summary>
        ''' The input DAC uses this id to find this DAC's batch result table and its DataSet inside
        ''' the result data.
        ''' </summary>
        Public ReadOnly Property TypeDataSetId() As String Implements IHtsDac.TypeDataSetId
            Get
                Return "HtsWordProcessorOutputInfoData"
            End Get
        End Property

        ''' <summary>
        ''' 　ワードプロセッサー出力情報データ用のSELECT
        ''' </summary>
        ''' <param name="jimushoID">JimushoID</param>
        ''' <param name="naibuID">内部ID</param>
        ''' <returns>ワードプロセッサー出力情報データに該当する結果が存在する場合は該当レコードを含むDataSet、該当なしの場合は空のDataSet</returns>
        ''' <remarks></remarks>
        Public Function SelectInfo(jimushoID As String, naibuID As Integer, Optional con As SqlConnection = Nothing, Optional trans As SqlTransaction = Nothing, Optional dataVersion As Integer = 0) As DataSet Implements IHtsDac.SelectInfo
            Dim sql As String = SelectSQL()

            '　SQL発行
            Dim paramList As ParameterCollection = New ParameterCollection
            paramList.Add("@JimushoID", jimushoID)
            paramList.Add("@NaibuID", naibuID)
            ' When a connection is passed, the query runs inside the caller's transaction and
            ' therefore sees the writes already made there.
            If con Is Nothing Then
                Return ExecSelect(sql, paramList, AddressOf GetStrongTypeDataSet, dataVersion)
            Else
                Return ExecSelect(con, trans, sql, paramList, AddressOf GetStrongTypeDataSet, dataVersion)
            End If
        End Function

        ''' <summary>
        ''' 新しい DataSet インスタンスを作成する
        ''' </summary>
        ''' <returns>新しい Dataset インスタンス</returns>
        ''' <remarks></remarks>
        Private Function GetStrongTypeDataSet() As DataSet
            ' Used as the factory handed to ExecSelect, so results fill the typed DataSet, and as
            ' the schema source for SelectSQL.
            Dim ds As New HtsWordProcessorOutputInfoData()
            Return ds
        End Function

        ''' <summary>
        ''' ワードプロセッサー出力情報データのInsert
        ''' </summary>
        ''' <param name="ds">登録対象のデータを含むDataSet</param>
        ''' <returns>登録したレコード数</returns>
        ''' <remarks></remarks>
        Public Function InsertInfo(ds As DataSet, Optional con As SqlConnection = Nothing, Optional trans As SqlTransaction = Nothing, Optional dataVersion As Integer = 0, Optional userId As String = "") As Integer Implements IHtsDac.InsertInfo

            ' 更新日時の設定
            For Each dr As DataRow In ds.Tables(TableName).Rows
                ' Each row is stamped in place in the caller's DataSet. With the default userId
                ' the stamp is an empty string, and each row gets the time Now returns when that
                ' row is reached.
                dr("LastUpdateUserID") = userId
                dr("LastUpdateTime") = Now
            Next

            If con Is Nothing Then
                ' TableName chooses the source table in the DataSet. The second name, which
                ' carries the %NENDO% token, is passed to ExecInsert together with dataVersion.
                Return (ExecInsert(ds, TableName, "M_HtsWordProcessorOutputInfo%NENDO%", dataVersion))
            Else
                Return (ExecInsert(ds, TableName, "M_HtsWordProcessorOutputInfo%NENDO%", con, trans, dataVersion))
            End If
        End Function

        ''' <summary>
        ''' ワードプロセッサー出力情報データのDelete
        ''' </summary>
        ''' <param name="jimushoID">　JimushoID</param>
        ''' <param name="naibuID">内部ID</param>
        ''' <returns>削除したレコード数</returns>
        ''' <remarks></remarks>
        Public Function DeleteInfo(jimushoID As String, naibuID As Integer, Optional con As SqlConnection = Nothing, Optional trans As SqlTransaction = Nothing, Optional dataVersion As Integer = 0) As Integer Implements IHtsDac.DeleteInfo
            Dim paramList As ParameterCollection

            '　SQLパラメータの設定
            paramList = New ParameterCollection
            paramList.Add("@JimushoID", jimushoID)
            paramList.Add("@NaibuID", naibuID)

            '　SQL発行
            Dim sql As String = GetDeleteSQL(TableName, paramList)
            If con Is Nothing Then
                Return ExecDelete(sql, paramList, dataVersion)
            Else
                Return ExecDelete(con, trans, sql, paramList, dataVersion)
            End If
        End Function

        ''' <summary>
        ''' ワードプロセッサー出力情報ビューから該当レコード取得用のSQL文を取得する
        ''' </summary>
        ''' <returns>ワードプロセッサー出力情報ビューから該当レコード取得用のSQL文</returns>
        ''' <remarks></remarks>
        Public Function SelectSQL() As String Implements IHtsDac.SelectSQL
            Dim buf As New StringBuilder(2000)

            Dim paramList = New ParameterCollection
            ' Only the names are added here. The values are bound later, either by SelectInfo or
            ' by the input DAC's batch, which uses these same names.
            paramList.Add("@JimushoID")
            paramList.Add("@NaibuID")
            buf.Append(GetSelectSQL(GetStrongTypeDataSet, paramList, TableName))

            ' Rows come back sorted by office ID, then internal ID.
            buf.Append("ORDER BY JimushoID, NaibuID")

            Return buf.ToString
        End Function

    End Class
End Namespace

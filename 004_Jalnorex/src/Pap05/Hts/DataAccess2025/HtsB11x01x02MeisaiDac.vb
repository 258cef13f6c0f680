' Reads, inserts and deletes the detail rows of M_HtsB11x01x02Meisai%NENDO% for one
' JimushoID/NaibuID pair. Unlike most sibling classes, SelectSQL is written out by hand, so its
' column list has to be kept in step with the table manually. InsertInfo stamps LastUpdateUserID
' and LastUpdateTime into each row, then leaves statement building to the base class's
' DataSet-based ExecInsert. SelectInfo and InsertInfo both use the DataSet table name
' M_HtsB11x01x02Meisai, so a selected DataSet can be edited and written back. Each call runs
' either through the base overload without a connection or on the caller's con and trans.
Imports Jalnorex.Pap05.Framework.DataAccess
Imports Jalnorex.Pap05.Hts.Data2025
Imports System.Data.SqlClient
Imports Jalnorex.Pap05.Framework.Library.Attribute

Namespace Pap05.Hts.DataAccess2025

    ''' <summary>
    ''' HtsB11x01x02Meisai(訴訟提起前概要計算書内訳)テーブルのデータアクセスオブジェクトです。
    ''' </summary>
    <ClassVersion("11.3.0")> _
    Public Class HtsB11x01x02MeisaiDac
        Inherits DacBase
        Implements IHtsDac

        ''' <summary>
        ''' データセットのクラスIDを取得します。
        ''' </summary>
        Public ReadOnly Property TypeDataSetId() As String Implements IHtsDac.TypeDataSetId
            Get
                ' Matches the name of the data class for this table.
                Return "HtsB11x01x02MeisaiData"
            End Get
        End Property

        ''' <summary>
        ''' 指定番号内部番号に一致するデータを検索します。
        ''' </summary>
        ''' <param name="JimushoID">事務所名</param>
        ''' <param name="NaibuID">内部番号</param>
        ''' <param name="con">使用するコネクション</param>
        ''' <param name="trans">使用するトランザクション</param>
        ''' <param name="DataVersion">取得するデータのバージョン。0を指定すると、通常データが検索されます。</param>
        Public Function SelectInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, _
                                   Optional ByVal con As SqlConnection = Nothing, _
                                   Optional ByVal trans As SqlTransaction = Nothing, _
                                   Optional ByVal DataVersion As Integer = 0) As DataSet _
                                   Implements IHtsDac.SelectInfo
            ' The statement has no values of its own; the two names bound below must match those
            ' written into SelectSQL's WHERE clause.
            Dim sql As String
            Dim prms As DacBase.ParameterCollection

            ' パラメータをセット
            sql = SelectSQL()
            prms = New DacBase.ParameterCollection
            prms.Add("@JimushoID", JimushoID)
            prms.Add("@NaibuID", NaibuID)

            ' SQLを実行
            If con Is Nothing Then

                ' On the connection-less path trans is dropped, so supplying only a transaction
                ' changes nothing.
                Return ExecSelect(sql, prms, AddressOf GetHtsB11x01x02Meisai, DataVersion)

            Else

                Return ExecSelect(con, trans, sql, prms, AddressOf GetHtsB11x01x02Meisai, DataVersion)

            End If

        End Function

        ''' <summary>
        ''' データセットにテーブル名を設定します。
        ''' </summary>
        Private Function GetHtsB11x01x02Meisai() As DataSet

            ' データセットを生成
            Dim ds As New DataSet
            ' InsertInfo reads rows from a table of exactly this name.
            ds.Tables.Add("M_HtsB11x01x02Meisai")

            Return ds

        End Function

        ''' <summary>
        ''' HtsB11x01x02Meisai(訴訟提起前概要計算書内訳)テーブルにデータを追加します。
        ''' </summary>
        ''' <param name="ds">追加するデータ</param>
        ''' <param name="con">使用するコネクション</param>
        ''' <param name="trans">使用するトランザクション</param>
        ''' <param name="DataVersion">追加するデータのバージョン。0を指定すると、通常データに追加されます。</param>
        ''' <returns>追加件数</returns>
        Public Function InsertInfo(ByVal ds As DataSet, _
                                   Optional ByVal con As SqlConnection = Nothing, _
                                   Optional ByVal trans As SqlTransaction = Nothing, _
                                   Optional ByVal DataVersion As Integer = 0, _
                                   Optional ByVal UserID As String = "") As Integer _
                                   Implements IHtsDac.InsertInfo

            '-----------------------------------------------------
            ' 最終更新者、時刻を設定
            '-----------------------------------------------------
            For Each dr As DataRow In ds.Tables("M_HtsB11x01x02Meisai").Rows
                ' The caller's DataSet rows are changed in place; an empty UserID (the default) is
                ' stored as an empty string. If the table is missing from the DataSet, this fails
                ' before any write.
                dr("LastUpdateUserID") = UserID
                ' Each row reads the clock separately, so times within one call can differ
                ' slightly.
                dr("LastUpdateTime") = Now()
            Next

            ' データセットの内容をテーブルに追加
            If con Is Nothing Then

                ' The source DataSet table and the target table are named separately because the
                ' target still holds %NENDO%.
                Return ExecInsert(ds, "M_HtsB11x01x02Meisai", "M_HtsB11x01x02Meisai%NENDO%", DataVersion)

            Else

                ' The caller's connection and transaction go to the same DataSet-based insert, so
                ' this insert can share a transaction with an earlier DeleteInfo.
                Return ExecInsert(ds, "M_HtsB11x01x02Meisai", "M_HtsB11x01x02Meisai%NENDO%", con, trans, DataVersion)

            End If

        End Function

        ''' <summary>
        ''' 指定番号内部番号に一致するデータを削除します。
        ''' </summary>
        ''' <param name="JimushoID">事務所名</param>
        ''' <param name="NaibuID">内部番号</param>
        ''' <param name="con">使用するコネクション</param>
        ''' <param name="trans">使用するトランザクション</param>
        ''' <param name="DataVersion">削除するデータのバージョン。0を指定すると、通常データが削除されます。</param>
        Public Function DeleteInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, _
                                   Optional ByVal con As SqlConnection = Nothing, _
                                   Optional ByVal trans As SqlTransaction = Nothing, _
                                   Optional ByVal DataVersion As Integer = 0) As Integer _
                                   Implements IHtsDac.DeleteInfo

            Dim sql As String
            Dim prms As New DacBase.ParameterCollection()

            ' SQL文を生成
            sql = ""
            ' Removes all detail rows of the pair regardless of MeisaiID and returns the count
            ' from ExecDelete.
            sql &= "DELETE FROM M_HtsB11x01x02Meisai%NENDO% "
            sql &= "WHERE (JimushoID = @JimushoID) AND (NaibuID = @NaibuID) "

            ' パラメータ設定
            prms.Add("@JimushoID", JimushoID)
            prms.Add("@NaibuID", NaibuID)

            ' SQLを実行
            If con Is Nothing Then

                Return ExecDelete(sql, prms, DataVersion)

            Else

                Return ExecDelete(con, trans, sql, prms, DataVersion)

            End If

        End Function

        ''' <summary>
        ''' このオブジェクトの機能(検索・更新・追加など)で使用するSQL文を取得します。
        ''' </summary>
        ''' <returns>SQL文</returns>
        ''' <remarks>検索するSQL文の場合、データセットに生成されるすべてのフィールドが取得されます。</remarks>
        Public Function SelectSQL() As String Implements IHtsDac.SelectSQL

            ' The columns are listed explicitly rather than generated, so a column added to the
            ' table is not returned until it is added here.
            Dim sql As String = ""
            sql &= "SELECT JimushoID, NaibuID, "
            sql &= "MeisaiID, KamokuName, KimatsuZandaka, KashidaoreHininGaku, KashidaoreMinashiGaku, "
            sql &= "KobetsuUrikakeGaku, KinsenSaikenGaku, RenketsuUrikakeGaku, KimatsuIkkatsuGaku, "
            sql &= "SaikenHininGaku, SashihikiIkkatsuGaku, "
            sql &= "RowVersion, LastUpdateUserID, LastUpdateTime "
            ' %NENDO% stays in the text; SelectInfo passes DataVersion alongside it to ExecSelect.
            sql &= "FROM  M_HtsB11x01x02Meisai%NENDO% "
            ' Both parameter names must match the two that SelectInfo binds.
            sql &= "WHERE (JimushoID = @JimushoID) AND (NaibuID = @NaibuID) "
            ' MeisaiID as the last sort key gives the rows of one pair a fixed order.
            sql &= "ORDER BY JimushoID, NaibuID, MeisaiID"

            Return sql

        End Function

    End Class

End Namespace

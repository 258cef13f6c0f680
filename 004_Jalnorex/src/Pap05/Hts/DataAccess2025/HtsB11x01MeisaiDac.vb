' Reads, inserts and deletes the detail rows of M_HtsB11x01Meisai%NENDO% that belong to one
' JimushoID/NaibuID pair, on top of DacBase. SelectInfo takes its statement from SelectSQL and
' hands GetHtsB11x01Meisai to ExecSelect, so results arrive in a DataSet table named
' M_HtsB11x01Meisai. InsertInfo reads that same table name, so a DataSet returned by SelectInfo
' can be edited and passed back. Each public operation has two paths: without a connection it
' calls the base overload that takes none, otherwise it passes the caller's con and trans on. The
' %NENDO% token is never resolved in this class; the SQL goes to the base methods together with
' DataVersion.
Imports System.Data.SqlClient
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Framework.DataAccess
Imports Jalnorex.Pap05.Framework.Library.Attribute

Namespace Pap05.Hts.DataAccess2025

    ''' <summary>
    ''' HtsB11x01Meisai(訴訟提起前概要明細)テーブルのデータアクセスオブジェクトです。
    ''' </summary>
    <ClassVersion("11.4.0")> _
    Public Class HtsB11x01MeisaiDac
        Inherits DacBase
        Implements IHtsDac

        ''' <summary>
        ''' データセットのクラスIDを取得します。
        ''' </summary>
        Public ReadOnly Property TypeDataSetId() As String Implements IHtsDac.TypeDataSetId
            Get
                ' Matches the name of the data class that SelectSQL hands to GetSelectSQL.
                Return "HtsB11x01MeisaiData"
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
            ' The statement comes from SelectSQL, which declares @JimushoID and @NaibuID by name
            ' only; the values are bound here, so the two names must match exactly.
            Dim sql As String
            Dim prms As DacBase.ParameterCollection

            ' パラメータをセット
            sql = SelectSQL()
            prms = New DacBase.ParameterCollection
            prms.Add("@JimushoID", JimushoID)
            prms.Add("@NaibuID", NaibuID)

            ' SQLを実行
            If con Is Nothing Then

                ' On this path trans is not passed at all, so a transaction supplied without a
                ' connection has no effect.
                Return ExecSelect(sql, prms, AddressOf GetHtsB11x01Meisai, DataVersion)

            Else

                ' trans is forwarded as given, Nothing included, so a caller may share a
                ' connection without a transaction.
                Return ExecSelect(con, trans, sql, prms, AddressOf GetHtsB11x01Meisai, DataVersion)

            End If

        End Function

        ''' <summary>
        ''' データセットにテーブル名を設定します。
        ''' </summary>
        Private Function GetHtsB11x01Meisai() As DataSet

            ' データセットを生成
            Dim ds As New DataSet
            ' This name must equal the one InsertInfo looks up; if the two differ, a selected
            ' DataSet can no longer be written back.
            ds.Tables.Add("M_HtsB11x01Meisai")

            Return ds

        End Function

        ''' <summary>
        ''' HtsB11x01Meisai(訴訟提起前概要明細)テーブルにデータを追加します。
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
            For Each dr As DataRow In ds.Tables("M_HtsB11x01Meisai").Rows
                ' The stamp is written into the caller's own DataSet rows, so the caller sees the
                ' new values afterwards; with the default UserID the column becomes an empty
                ' string. If the DataSet has no table of this name, the loop fails before anything
                ' reaches the database.
                dr("LastUpdateUserID") = UserID
                ' Now() is read again for each row, so rows stamped in one call can carry slightly
                ' different times.
                dr("LastUpdateTime") = Now()
            Next

            ' データセットの内容をテーブルに追加
            If con Is Nothing Then

                ' The DataSet table name and the target table name are passed separately because
                ' the target still carries the %NENDO% token.
                Return ExecInsert(ds, "M_HtsB11x01Meisai", "M_HtsB11x01Meisai%NENDO%", DataVersion)

            Else

                Return ExecInsert(ds, "M_HtsB11x01Meisai", "M_HtsB11x01Meisai%NENDO%", con, trans, DataVersion)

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
            ' Removes every row of the pair, whatever its MeisaiID; the result is the count that
            ' ExecDelete returns.
            sql &= "DELETE FROM M_HtsB11x01Meisai%NENDO% "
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
            ' These parameters carry names only and no values; SelectInfo binds the values before
            ' execution.
            Dim prms As New DacBase.ParameterCollection()

            ' パラメータ設定
            prms.Add("@JimushoID")
            prms.Add("@NaibuID")

            ' 自動生成されたSELECT文をベースにSQL文を生成
            SelectSQL = GetSelectSQL(New HtsB11x01MeisaiData(), prms, "M_HtsB11x01Meisai")
            ' The leading space keeps ORDER BY apart from the generated text, and sorting by
            ' MeisaiID last puts the detail rows of one pair in MeisaiID order.
            SelectSQL &= " ORDER BY JimushoID, NaibuID, MeisaiID"

        End Function

    End Class

End Namespace

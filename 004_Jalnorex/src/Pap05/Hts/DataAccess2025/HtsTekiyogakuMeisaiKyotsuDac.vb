' Reads, inserts and deletes the rows of M_HtsTekiyogakuMeisaiKyotsu%NENDO% for one client, keyed
' by JimushoID and NaibuID, as an implementation of IHtsDac. SelectInfo runs the text from
' SelectSQL, and GetHtsTekiyogakuMeisaiKyotsu shapes its DataSet with a table named by the class
' constant. InsertInfo reads its rows from a table of that same name, so both sides agree on the
' name. Each method calls the DacBase overload that takes a connection and transaction only when a
' connection is given.
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.DataAccess
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports System.Text
Imports System.Data.SqlClient

Namespace Pap05.Hts.DataAccess2025

    ''' <summary>
    ''' 別表記載金額等の明細書（共通）データアクセスクラス
    ''' </summary>
    <ClassVersion("11.3.0")> _
    Public Class HtsTekiyogakuMeisaiKyotsuDac
        Inherits DacBase
        Implements IHtsDac

#Region "定数定義"
        'テーブル名を定数定義します。
        ' 別表記載金額等の明細書（共通）
        Private Const C_TBLNAME_M_HtsTekiyogakuMeisaiKyotsu As String = "M_HtsTekiyogakuMeisaiKyotsu"

#End Region

#Region "Interfaceプロパティ"
        Public ReadOnly Property TypeDataSetId() As String Implements Jalnorex.Pap05.Hts.DataAccess2025.IHtsDac.TypeDataSetId
            Get
                ' A fixed string reported through IHtsDac for this class.
                Return "HtsTekiyogakuMeisaiKyotsuData"

            End Get
        End Property

#End Region

#Region "Interfaceメソッド"
        ''' <summary>
        ''' 別表記載金額等の明細書（共通）テーブル１レコードの検索
        ''' </summary>
        ''' <param name="JimushoID">事務所ID</param>
        ''' <param name="NaibuID">内部ＩＤ</param>
        ''' <param name="con">SQLコネクション</param>
        ''' <param name="trans">SQLトランザクション</param>
        ''' <param name="DataVersion">データバージョン</param>
        ''' <returns>別表記載金額等の明細書（共通）のデータセット</returns>
        Public Function SelectInfo(ByVal JimushoID As String, _
                               ByVal NaibuID As Integer, _
                               Optional ByVal con As SqlConnection = Nothing, _
                               Optional ByVal trans As SqlTransaction = Nothing, _
                               Optional ByVal DataVersion As Integer = Nothing) As DataSet _
                       Implements Jalnorex.Pap05.Hts.DataAccess2025.IHtsDac.SelectInfo

            ' SelectSQL supplies the text, so the query run here and the one exposed through
            ' IHtsDac stay identical.
            Dim SQL As String = SelectSQL()
            Dim param As New ParameterCollection
            param.Add("@JimushoID", JimushoID)
            param.Add("@NaibuID", NaibuID)

            If con Is Nothing Then
                ' DataVersion is passed on with SQL that still holds the %NENDO% token, and
                ' GetHtsTekiyogakuMeisaiKyotsu gives the DataSet its table name.
                Return ExecSelect(SQL, param, AddressOf GetHtsTekiyogakuMeisaiKyotsu, DataVersion)
            Else
                Return ExecSelect(con, trans, SQL, param, AddressOf GetHtsTekiyogakuMeisaiKyotsu, DataVersion)
            End If

        End Function

        ''' <summary>
        ''' 別表記載金額等の明細書（共通）のデータセット作成
        ''' </summary>
        Private Function GetHtsTekiyogakuMeisaiKyotsu() As DataSet
            ' This table name must equal the one InsertInfo reads its rows from.
            Dim dsRtn As New DataSet
            '別表記載金額等の明細書（共通）
            dsRtn.Tables.Add(C_TBLNAME_M_HtsTekiyogakuMeisaiKyotsu)

            Return dsRtn

        End Function


        ''' <summary>
        ''' 別表記載金額等の明細書（共通）テーブル登録
        ''' </summary>
        ''' <param name="ds">登録データセット</param>
        ''' <param name="con">SQLコネクション</param>
        ''' <param name="trans">SQLトランザクション</param>
        ''' <returns>処理件数</returns>
        Public Function InsertInfo(ByVal ds As DataSet, _
                                    Optional ByVal con As SqlConnection = Nothing, _
                                    Optional ByVal trans As SqlTransaction = Nothing, _
                                    Optional ByVal DataVersion As Integer = Nothing, _
                                    Optional ByVal UserId As String = "") As Integer _
                              Implements Jalnorex.Pap05.Hts.DataAccess2025.IHtsDac.InsertInfo

            Dim param As New ParameterCollection
            Dim SQL As New StringBuilder
            ' RowVersion is selected by SelectSQL but is not in this column list. Only the four
            ' data columns, the keys and the update stamp are written.
            SQL.Append("INSERT INTO M_HtsTekiyogakuMeisaiKyotsu%NENDO% ")
            SQL.Append("   ( JimushoID, NaibuID, ")

            SQL.Append("TeishutsuKbn, GyoshuNumber, Jigyoshumoku, JigyoshumokuKbn, ")
            SQL.Append("LastUpdateUserID, LastUpdateTime) ")
            SQL.Append("VALUES    ( @JimushoID, @NaibuID, ")
            SQL.Append("@TeishutsuKbn, @GyoshuNumber, @Jigyoshumoku, @JigyoshumokuKbn, ")
            SQL.Append("@LastUpdateUserID, @LastUpdateTime) ")

            Dim Sqlstr As String = SQL.ToString()

            ' The parameters are created once and their values are overwritten for each row, so
            ' one collection serves the whole loop.
            param.Add("@JimushoID")
            param.Add("@NaibuID")

            param.Add("@TeishutsuKbn")
            param.Add("@GyoshuNumber")
            param.Add("@Jigyoshumoku")
            param.Add("@JigyoshumokuKbn")
            param.Add("@LastUpdateUserID")
            param.Add("@LastUpdateTime")

            Dim reads As System.Data.DataRow
            Dim Cnt As Integer = 0

            ' The DataSet must contain the table named by the constant. An empty table inserts
            ' nothing and returns 0.
            For Each reads In ds.Tables(C_TBLNAME_M_HtsTekiyogakuMeisaiKyotsu).Rows
                param.Items("@JimushoID").Value = reads.Item("JimushoID")
                param.Items("@NaibuID").Value = reads.Item("NaibuID")

                param.Items("@TeishutsuKbn").Value = reads.Item("TeishutsuKbn")
                param.Items("@GyoshuNumber").Value = reads.Item("GyoshuNumber")
                param.Items("@Jigyoshumoku").Value = reads.Item("Jigyoshumoku")
                param.Items("@JigyoshumokuKbn").Value = reads.Item("JigyoshumokuKbn")
                ' The source row's LastUpdateUserID and LastUpdateTime are ignored. Every row is
                ' stamped with the UserId argument and the application clock.
                param.Items("@LastUpdateUserID").Value = UserId
                param.Items("@LastUpdateTime").Value = Now

                If con Is Nothing Then
                    ' Cnt sums the per-row results. Example: two rows that each report 1 return 2.
                    Cnt = Cnt + _
                    ExecInsert(Sqlstr, param, DataVersion)
                Else
                    Cnt = Cnt + _
                    ExecInsert(con, trans, Sqlstr, param, DataVersion)
                End If
            Next
            Return Cnt
        End Function
        ''' <summary>
        ''' 別表記載金額等の明細書（共通）テーブル削除
        ''' </summary>
        ''' <param name="JimushoID">事務所ID</param>
        ''' <param name="NaibuID">内部ＩＤ</param>
        ''' <param name="con">SQLコネクション</param>
        ''' <param name="trans">SQLトランザクション</param>
        ''' <returns>処理件数</returns>
        Public Function DeleteInfo(ByVal JimushoID As String, _
                                    ByVal NaibuID As Integer, _
                                    Optional ByVal con As SqlConnection = Nothing, _
                                    Optional ByVal trans As SqlTransaction = Nothing, _
                                    Optional ByVal DataVersion As Integer = Nothing) _
                              As Integer Implements Jalnorex.Pap05.Hts.DataAccess2025.IHtsDac.DeleteInfo
            Dim param As New ParameterCollection
            Dim SQL As String = ""

            ' Removes every row of the client at once, whatever its other columns hold.
            SQL += "DELETE FROM M_HtsTekiyogakuMeisaiKyotsu%NENDO% "
            SQL += "WHERE (JimushoID = @JimushoID) AND (NaibuID = @NaibuID) "

            param.Add("@JimushoID", JimushoID)
            param.Add("@NaibuID", NaibuID)

            If con Is Nothing Then
                Return ExecDelete(SQL, param, DataVersion)
            Else
                Return ExecDelete(con, trans, SQL, param, DataVersion)
            End If

        End Function
        Public Function SelectSQL() As String _
           Implements Jalnorex.Pap05.Hts.DataAccess2025.IHtsDac.SelectSQL
            Dim sb As New StringBuilder
            sb.Append("SELECT JimushoID, NaibuID, ")
            sb.Append("TeishutsuKbn, GyoshuNumber, Jigyoshumoku, JigyoshumokuKbn, ")
            sb.Append("RowVersion, LastUpdateUserID, LastUpdateTime ")
            sb.Append("FROM  M_HtsTekiyogakuMeisaiKyotsu%NENDO% ")
            sb.Append("WHERE (JimushoID = @JimushoID) AND (NaibuID = @NaibuID) ")
            ' Both sort keys are fixed by the WHERE clause, so this clause sets no order among one
            ' client's rows.
            sb.Append("ORDER BY JimushoID, NaibuID")

            Return sb.ToString

        End Function

#End Region

    End Class

End Namespace

Imports System.Text
Imports Jalnorex.Pap05.Framework.DataAccess
Imports Jalnorex.Pap05.Framework.Library.Attribute

Namespace Pap05.Hts.DataAccess2025
    <ClassVersionAttribute("11.3.0")> _
    Public Class HtsZeiritsuTodofukenDac
        Inherits DacBase
        Implements IHtsDac

        ''' <summary>
        ''' このDACで扱うデータセットのID
        ''' </summary>
        Public ReadOnly Property TypeDataSetId() As String Implements IHtsDac.TypeDataSetId
            Get
                ' FindDataset in HtsZeirituinputDac uses this key to choose the result dataset
                ' that receives these rows, so the two must agree.
                Return "HtsZeiritsuTodofukenData"
            End Get
        End Property

        Public Function SelectInfo(ByVal JimushoID As String _
                                  , ByVal NaibuID As Integer _
                                  , Optional ByVal con As SqlClient.SqlConnection = Nothing _
                                  , Optional ByVal trans As SqlClient.SqlTransaction = Nothing _
                                  , Optional ByVal DataVersion As Integer = 0 _
                                  ) As DataSet Implements IHtsDac.SelectInfo

            ' Reusing SelectSQL keeps this query the same as the text exposed through IHtsDac.
            Dim SQL As String = SelectSQL()

            Dim prmc As New DacBase.ParameterCollection
            prmc.Add("@JimushoID", JimushoID)
            ' Without a connection the ExecSelect overload without con and trans is used.
            ' Otherwise both are passed, and trans may be Nothing.
            If con Is Nothing Then
                Return ExecSelect(SQL _
                , prmc _
                , AddressOf GetHtsZeiritsuTodofuken _
                , DataVersion _
                )
            Else
                Return ExecSelect(con _
                , trans _
                , SQL _
                , prmc _
                , AddressOf GetHtsZeiritsuTodofuken _
                , DataVersion _
                )
            End If
        End Function

        ''' <summary>
        ''' Gives ExecSelect an empty DataSet with one table named M_HtsZeiritsuTodofuken.
        ''' InsertInfo reads a table of exactly this name.
        ''' </summary>
        Private Function GetHtsZeiritsuTodofuken() As DataSet
            Dim tmpDS As New DataSet
            tmpDS.Tables.Add("M_HtsZeiritsuTodofuken")
            Return tmpDS
        End Function

        ''' <summary>
        ''' Inserts each row of ds's M_HtsZeiritsuTodofuken table with its own INSERT and returns
        ''' the sum of ExecInsert's counts. For example, two rows reporting one each return 2, and
        ''' an empty table returns 0. A missing table makes ds.Tables return Nothing, so the loop
        ''' throws before any insert.
        ''' </summary>
        Public Function InsertInfo(ByVal ds As DataSet _
                                  , Optional ByVal con As SqlClient.SqlConnection = Nothing _
                                  , Optional ByVal trans As SqlClient.SqlTransaction = Nothing _
                                  , Optional ByVal DataVersion As Integer = 0 _
                                  , Optional ByVal UserID As String = "" _
                                  ) As Integer Implements IHtsDac.InsertInfo

            Dim prmc As New DacBase.ParameterCollection
            Dim SQL As New StringBuilder
            SQL.Append("INSERT INTO M_HtsZeiritsuTodofuken ")
            SQL.Append("   ( JimushoID, TodofukenCode, ")
            ' This table carries five Hojinwari pairs, each a FukinitsuKbn flag plus a value.
            ' RowVersion is left out, although SelectSQL reads it.
            SQL.Append("TodofukenName, HojinzeiwariFukinitsuKbn, Hojinzeiwari, Hojinwari1FukinitsuKbn, Hojinwari1, Hojinwari2FukinitsuKbn, Hojinwari2, Hojinwari3FukinitsuKbn, Hojinwari3, Hojinwari4FukinitsuKbn, ")
            SQL.Append("Hojinwari4, Hojinwari5FukinitsuKbn, Hojinwari5, FromTekiyokikan, ToTekiyokikan, LastUpdateUserID, LastUpdateTime) ")
            SQL.Append("VALUES    ( @JimushoID, @TodofukenCode, ")
            SQL.Append("@TodofukenName, @HojinzeiwariFukinitsuKbn, @Hojinzeiwari, @Hojinwari1FukinitsuKbn, @Hojinwari1, @Hojinwari2FukinitsuKbn, @Hojinwari2, @Hojinwari3FukinitsuKbn, @Hojinwari3, @Hojinwari4FukinitsuKbn, ")
            SQL.Append("@Hojinwari4, @Hojinwari5FukinitsuKbn, @Hojinwari5, @FromTekiyokikan, @ToTekiyokikan, @LastUpdateUserID, @LastUpdateTime) ")
            ' Built once before the loop, so every row reuses the same string.
            Dim insertSQL As String = SQL.ToString
            ' Declared once without values. Each iteration overwrites every value, so a name
            ' missing here leaves its placeholder above without a parameter.
            prmc.Add("@JimushoID")
            prmc.Add("@TodofukenCode")
            prmc.Add("@TodofukenName")
            prmc.Add("@HojinzeiwariFukinitsuKbn")
            prmc.Add("@Hojinzeiwari")
            prmc.Add("@Hojinwari1FukinitsuKbn")
            prmc.Add("@Hojinwari1")
            prmc.Add("@Hojinwari2FukinitsuKbn")
            prmc.Add("@Hojinwari2")
            prmc.Add("@Hojinwari3FukinitsuKbn")
            prmc.Add("@Hojinwari3")
            prmc.Add("@Hojinwari4FukinitsuKbn")
            prmc.Add("@Hojinwari4")
            prmc.Add("@Hojinwari5FukinitsuKbn")
            prmc.Add("@Hojinwari5")
            prmc.Add("@FromTekiyokikan")
            prmc.Add("@ToTekiyokikan")
            prmc.Add("@LastUpdateUserID")
            prmc.Add("@LastUpdateTime")
            Dim cnt As Integer = 0
            ' Each named column must exist in the row's table, or DataRow throws
            ' ArgumentException. Values, DBNull included, are assigned as they are.
            For Each row As DataRow In ds.Tables("M_HtsZeiritsuTodofuken").Rows
                prmc("@JimushoID").Value = row("JimushoID")
                prmc("@TodofukenCode").Value = row("TodofukenCode")
                prmc("@TodofukenName").Value = row("TodofukenName")
                prmc("@HojinzeiwariFukinitsuKbn").Value = row("HojinzeiwariFukinitsuKbn")
                prmc("@Hojinzeiwari").Value = row("Hojinzeiwari")
                prmc("@Hojinwari1FukinitsuKbn").Value = row("Hojinwari1FukinitsuKbn")
                prmc("@Hojinwari1").Value = row("Hojinwari1")
                prmc("@Hojinwari2FukinitsuKbn").Value = row("Hojinwari2FukinitsuKbn")
                prmc("@Hojinwari2").Value = row("Hojinwari2")
                prmc("@Hojinwari3FukinitsuKbn").Value = row("Hojinwari3FukinitsuKbn")
                prmc("@Hojinwari3").Value = row("Hojinwari3")
                prmc("@Hojinwari4FukinitsuKbn").Value = row("Hojinwari4FukinitsuKbn")
                prmc("@Hojinwari4").Value = row("Hojinwari4")
                prmc("@Hojinwari5FukinitsuKbn").Value = row("Hojinwari5FukinitsuKbn")
                prmc("@Hojinwari5").Value = row("Hojinwari5")
                prmc("@FromTekiyokikan").Value = row("FromTekiyokikan")
                prmc("@ToTekiyokikan").Value = row("ToTekiyokikan")
                ' The audit values come from the arguments: UserID defaults to an empty string,
                ' and Now is taken per row.
                prmc("@LastUpdateUserID").Value = UserID
                prmc("@LastUpdateTime").Value = Now
                ' All rows take the same branch. With a connection, every insert runs on the
                ' caller's con and trans.
                If con Is Nothing Then
                    cnt += ExecInsert(insertSQL _
                    , prmc _
                    , DataVersion _
                    )
                Else
                    cnt += ExecInsert(con _
                    , trans _
                    , insertSQL _
                    , prmc _
                    , DataVersion _
                    )
                End If
            Next

            Return cnt

        End Function

        ''' <summary>
        ''' ■ 都道府県税率マスタテーブル削除（M_HtsZeiritsuTodofuken）
        ''' </summary>
        ''' <param name="JimushoID">(KEY)事務所ID</param>
        ''' <param name="NaibuID">内部ID</param>
        ''' <param name="con">SQLコネクション</param>
        ''' <param name="trans">SQLトランザクション</param>
        ''' <returns>処理件数</returns>
        Public Function DeleteInfo( _
              ByVal JimushoID As String _
            , ByVal NaibuID As Integer _
            , Optional ByVal con As SqlClient.SqlConnection = Nothing _
            , Optional ByVal trans As SqlClient.SqlTransaction = Nothing _
            , Optional ByVal DataVersion As Integer = 0 _
            ) As Integer Implements IHtsDac.DeleteInfo

            Dim prmc As New DacBase.ParameterCollection
            Dim SQL As String = ""
            SQL &= "DELETE FROM M_HtsZeiritsuTodofuken "
            SQL &= "WHERE (JimushoID = @JimushoID)  "

            prmc.Add("@JimushoID", JimushoID)
            If con Is Nothing Then
                '単独のDACから直接呼ばれる場合
                Return ExecDelete(SQL _
                , prmc _
                , DataVersion _
                )
            Else
                '複数のDACを1つのトランザクションでコールする場合に使用
                Return ExecDelete(con _
                , trans _
                , SQL _
                , prmc _
                , DataVersion _
                )
            End If
        End Function

        Public Function SelectSQL() As String Implements IHtsDac.SelectSQL
            Dim SQL As String = ""
            SQL &= "SELECT JimushoID, TodofukenCode, "
            SQL &= "TodofukenName, HojinzeiwariFukinitsuKbn, Hojinzeiwari, Hojinwari1FukinitsuKbn, Hojinwari1, Hojinwari2FukinitsuKbn, Hojinwari2, Hojinwari3FukinitsuKbn, Hojinwari3, Hojinwari4FukinitsuKbn, "
            SQL &= "Hojinwari4, Hojinwari5FukinitsuKbn, Hojinwari5, FromTekiyokikan, ToTekiyokikan, RowVersion, LastUpdateUserID, LastUpdateTime "
            SQL &= "FROM  M_HtsZeiritsuTodofuken "
            SQL &= "WHERE (JimushoID = @JimushoID)  "
            SQL &= "ORDER BY JimushoID, TodofukenCode "
            Return SQL
        End Function

    End Class
End Namespace

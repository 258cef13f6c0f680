' Reads, bulk-inserts and deletes the M_HtsZeiritsuShiChoson rows of one JimushoID through the
' IHtsDac contract, so a caller can handle this table the same way as the other rate tables.
' SelectInfo runs the text from SelectSQL and gives ExecSelect a factory whose single table has
' the name that InsertInfo reads back. A DataSet returned by SelectInfo therefore has the shape
' InsertInfo expects. Each public method takes an optional connection and transaction and passes
' both on when a connection is given, so calls such as DeleteInfo followed by InsertInfo can share
' the caller's unit of work.
Imports System.Text
Imports Jalnorex.Pap05.Framework.DataAccess
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library.Attribute

Namespace Pap05.Hts.DataAccess2025
    <ClassVersionAttribute("11.3.0")> _
    Public Class HtsZeiritsuShiChosonDac
        Inherits DacBase
        Implements IHtsDac

        ''' <summary>
        ''' このDACで扱うデータセットのID
        ''' </summary>
        Public ReadOnly Property TypeDataSetId() As String Implements IHtsDac.TypeDataSetId
            Get
                ' HtsZeirituinputDac passes this key to FindDataset to pick the result dataset
                ' that receives this DAC's rows, so it must match the id used there.
                Return "HtsZeiritsuShiChosonData"
            End Get
        End Property

        ''' <summary>
        ''' Returns the rows of one JimushoID, ordered by ShikuchosonCode. DataVersion is passed
        ''' unchanged to ExecSelect on both paths.
        ''' </summary>
        Public Function SelectInfo(ByVal JimushoID As String _
                                  , ByVal NaibuID As Integer _
                                  , Optional ByVal con As SqlClient.SqlConnection = Nothing _
                                  , Optional ByVal trans As SqlClient.SqlTransaction = Nothing _
                                  , Optional ByVal DataVersion As Integer = 0 _
                                  ) As DataSet Implements IHtsDac.SelectInfo

            ' Taking the text from SelectSQL keeps this query identical to the one that the public
            ' SelectSQL reports.
            Dim SQL As String = SelectSQL()

            ' @JimushoID is the only parameter, matching the single placeholder in the WHERE
            ' clause.
            Dim prmc As New DacBase.ParameterCollection
            prmc.Add("@JimushoID", JimushoID)
            ' Without a connection, the ExecSelect overload that takes no connection is used.
            ' Otherwise trans goes along with con and may itself be Nothing if the caller supplied
            ' only a connection.
            If con Is Nothing Then
                Dim ds As DataSet = ExecSelect(SQL _
                , prmc _
                , AddressOf GetHtsZeiritsuShiChoson _
                , DataVersion _
                )

                Return ds
            Else
                Dim ds As DataSet = ExecSelect(con _
                , trans _
                , SQL _
                , prmc _
                , AddressOf GetHtsZeiritsuShiChoson _
                , DataVersion _
                )

                Return ds
            End If
        End Function

        ''' <summary>
        ''' Supplies the empty DataSet for ExecSelect: one table named M_HtsZeiritsuShiChoson, with
        ''' no columns declared here. InsertInfo looks the table up by this same name.
        ''' </summary>
        Private Function GetHtsZeiritsuShiChoson() As DataSet
            Dim tmpDS As New DataSet
            tmpDS.Tables.Add("M_HtsZeiritsuShiChoson")
            Return tmpDS
        End Function

        ''' <summary>
        ''' Runs one INSERT per row of the M_HtsZeiritsuShiChoson table in ds and returns the sum of
        ''' the counts that ExecInsert reports. For example, three rows each reported as one
        ''' affected row give 3, and an empty table gives 0. If ds has no table by that name,
        ''' ds.Tables returns Nothing and the loop throws before any insert.
        ''' </summary>
        Public Function InsertInfo(ByVal ds As DataSet _
                                  , Optional ByVal con As SqlClient.SqlConnection = Nothing _
                                  , Optional ByVal trans As SqlClient.SqlTransaction = Nothing _
                                  , Optional ByVal DataVersion As Integer = 0 _
                                  , Optional ByVal UserID As String = "" _
                                  ) As Integer Implements IHtsDac.InsertInfo

            Dim prmc As New DacBase.ParameterCollection
            Dim SQL As New StringBuilder
            ' RowVersion, which SelectSQL reads, is not in this column list, so rows taken from
            ' SelectInfo are inserted without it.
            SQL.Append("INSERT INTO M_HtsZeiritsuShiChoson ")
            SQL.Append("   ( JimushoID, ShikuchosonCode, ")
            SQL.Append("TodofukenName, ShikuchosonName, HojinzeiwariFukinitsuKbn, Hojinzeiwari, Hojinkintowari1FukinitsuKbn, Hojinkintowari1, Hojinkintowari2FukinitsuKbn, Hojinkintowari2, Hojinkintowari3FukinitsuKbn, Hojinkintowari3, ")
            SQL.Append("Hojinkintowari4FukinitsuKbn, Hojinkintowari4, Hojinkintowari5FukinitsuKbn, Hojinkintowari5, Hojinkintowari6FukinitsuKbn, Hojinkintowari6, Hojinkintowari7FukinitsuKbn, Hojinkintowari7, Hojinkintowari8FukinitsuKbn, Hojinkintowari8, ")
            SQL.Append("Hojinkintowari9FukinitsuKbn, Hojinkintowari9, FromTekiyokikan, ToTekiyokikan, LastUpdateUserID, LastUpdateTime) ")
            SQL.Append("VALUES    ( @JimushoID, @ShikuchosonCode, ")
            SQL.Append("@TodofukenName, @ShikuchosonName, @HojinzeiwariFukinitsuKbn, @Hojinzeiwari, @Hojinkintowari1FukinitsuKbn, @Hojinkintowari1, @Hojinkintowari2FukinitsuKbn, @Hojinkintowari2, @Hojinkintowari3FukinitsuKbn, @Hojinkintowari3, ")
            SQL.Append("@Hojinkintowari4FukinitsuKbn, @Hojinkintowari4, @Hojinkintowari5FukinitsuKbn, @Hojinkintowari5, @Hojinkintowari6FukinitsuKbn, @Hojinkintowari6, @Hojinkintowari7FukinitsuKbn, @Hojinkintowari7, @Hojinkintowari8FukinitsuKbn, @Hojinkintowari8, ")
            SQL.Append("@Hojinkintowari9FukinitsuKbn, @Hojinkintowari9, @FromTekiyokikan, @ToTekiyokikan, @LastUpdateUserID, @LastUpdateTime) ")
            ' Parameters are declared once without values, and the loop overwrites every value for
            ' each row while reusing the same collection. Every placeholder in the SQL above needs
            ' a matching name here.
            prmc.Add("@JimushoID")
            prmc.Add("@ShikuchosonCode")
            prmc.Add("@TodofukenName")
            prmc.Add("@ShikuchosonName")
            prmc.Add("@HojinzeiwariFukinitsuKbn")
            prmc.Add("@Hojinzeiwari")
            prmc.Add("@Hojinkintowari1FukinitsuKbn")
            prmc.Add("@Hojinkintowari1")
            prmc.Add("@Hojinkintowari2FukinitsuKbn")
            prmc.Add("@Hojinkintowari2")
            prmc.Add("@Hojinkintowari3FukinitsuKbn")
            prmc.Add("@Hojinkintowari3")
            prmc.Add("@Hojinkintowari4FukinitsuKbn")
            prmc.Add("@Hojinkintowari4")
            prmc.Add("@Hojinkintowari5FukinitsuKbn")
            prmc.Add("@Hojinkintowari5")
            prmc.Add("@Hojinkintowari6FukinitsuKbn")
            prmc.Add("@Hojinkintowari6")
            prmc.Add("@Hojinkintowari7FukinitsuKbn")
            prmc.Add("@Hojinkintowari7")
            prmc.Add("@Hojinkintowari8FukinitsuKbn")
            prmc.Add("@Hojinkintowari8")
            prmc.Add("@Hojinkintowari9FukinitsuKbn")
            prmc.Add("@Hojinkintowari9")
            prmc.Add("@FromTekiyokikan")
            prmc.Add("@ToTekiyokikan")
            prmc.Add("@LastUpdateUserID")
            prmc.Add("@LastUpdateTime")
            Dim cnt As Integer = 0
            ' Each column named below must exist in the row's table, because DataRow throws
            ' ArgumentException for an unknown column. Values, including DBNull, are assigned as
            ' they are.
            For Each row As DataRow In ds.Tables("M_HtsZeiritsuShiChoson").Rows
                prmc("@JimushoID").Value = row("JimushoID")
                prmc("@ShikuchosonCode").Value = row("ShikuchosonCode")
                prmc("@TodofukenName").Value = row("TodofukenName")
                prmc("@ShikuchosonName").Value = row("ShikuchosonName")
                prmc("@HojinzeiwariFukinitsuKbn").Value = row("HojinzeiwariFukinitsuKbn")
                prmc("@Hojinzeiwari").Value = row("Hojinzeiwari")
                prmc("@Hojinkintowari1FukinitsuKbn").Value = row("Hojinkintowari1FukinitsuKbn")
                prmc("@Hojinkintowari1").Value = row("Hojinkintowari1")
                prmc("@Hojinkintowari2FukinitsuKbn").Value = row("Hojinkintowari2FukinitsuKbn")
                prmc("@Hojinkintowari2").Value = row("Hojinkintowari2")
                prmc("@Hojinkintowari3FukinitsuKbn").Value = row("Hojinkintowari3FukinitsuKbn")
                prmc("@Hojinkintowari3").Value = row("Hojinkintowari3")
                prmc("@Hojinkintowari4FukinitsuKbn").Value = row("Hojinkintowari4FukinitsuKbn")
                prmc("@Hojinkintowari4").Value = row("Hojinkintowari4")
                prmc("@Hojinkintowari5FukinitsuKbn").Value = row("Hojinkintowari5FukinitsuKbn")
                prmc("@Hojinkintowari5").Value = row("Hojinkintowari5")
                prmc("@Hojinkintowari6FukinitsuKbn").Value = row("Hojinkintowari6FukinitsuKbn")
                prmc("@Hojinkintowari6").Value = row("Hojinkintowari6")
                prmc("@Hojinkintowari7FukinitsuKbn").Value = row("Hojinkintowari7FukinitsuKbn")
                prmc("@Hojinkintowari7").Value = row("Hojinkintowari7")
                prmc("@Hojinkintowari8FukinitsuKbn").Value = row("Hojinkintowari8FukinitsuKbn")
                prmc("@Hojinkintowari8").Value = row("Hojinkintowari8")
                prmc("@Hojinkintowari9FukinitsuKbn").Value = row("Hojinkintowari9FukinitsuKbn")
                prmc("@Hojinkintowari9").Value = row("Hojinkintowari9")
                prmc("@FromTekiyokikan").Value = row("FromTekiyokikan")
                prmc("@ToTekiyokikan").Value = row("ToTekiyokikan")
                ' The audit columns come from the arguments, not from the row. UserID is an empty
                ' string when omitted, and Now is read per row, so rows in one call can carry
                ' slightly different times.
                prmc("@LastUpdateUserID").Value = UserID
                prmc("@LastUpdateTime").Value = Now
                ' Every row takes the same branch, so with a connection all inserts run on the
                ' caller's con and trans.
                If con Is Nothing Then
                    ' SQL.ToString produces the same text again on each iteration.
                    cnt += ExecInsert(SQL.ToString _
                    , prmc _
                    , DataVersion _
                    )
                Else
                    cnt += ExecInsert(con _
                    , trans _
                    , SQL.ToString _
                    , prmc _
                    , DataVersion _
                    )
                End If
            Next

            Return cnt

        End Function
        ''' <summary>
        ''' ■ 市町村税率マスタテーブル削除（M_HtsZeiritsuShiChoson）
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

            ' Removes every row of the JimushoID whatever its ShikuchosonCode: with five rows
            ' stored for that office, all five are targeted, and the count returned is whatever
            ' ExecDelete reports.
            Dim prmc As New DacBase.ParameterCollection
            Dim SQL As String = ""
            SQL &= "DELETE FROM M_HtsZeiritsuShiChoson "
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
            Dim SQL As New StringBuilder
            SQL.Append("SELECT JimushoID, ShikuchosonCode, ")
            SQL.Append("TodofukenName, ShikuchosonName, HojinzeiwariFukinitsuKbn, Hojinzeiwari, Hojinkintowari1FukinitsuKbn, Hojinkintowari1, Hojinkintowari2FukinitsuKbn, Hojinkintowari2, Hojinkintowari3FukinitsuKbn, Hojinkintowari3, ")
            SQL.Append("Hojinkintowari4FukinitsuKbn, Hojinkintowari4, Hojinkintowari5FukinitsuKbn, Hojinkintowari5, Hojinkintowari6FukinitsuKbn, Hojinkintowari6, Hojinkintowari7FukinitsuKbn, Hojinkintowari7, Hojinkintowari8FukinitsuKbn, Hojinkintowari8, ")
            SQL.Append("Hojinkintowari9FukinitsuKbn, Hojinkintowari9, FromTekiyokikan, ToTekiyokikan, RowVersion, LastUpdateUserID, LastUpdateTime ")
            SQL.Append("FROM  M_HtsZeiritsuShiChoson ")
            SQL.Append("WHERE (JimushoID = @JimushoID) ")
            ' Because WHERE fixes JimushoID, the ordering in effect runs by ShikuchosonCode alone.
            SQL.Append("ORDER BY JimushoID, ShikuchosonCode")
            Return SQL.ToString
        End Function

    End Class
End Namespace

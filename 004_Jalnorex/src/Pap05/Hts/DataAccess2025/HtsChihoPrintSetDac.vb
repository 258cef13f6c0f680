' Loads and saves the regional print settings as one container data set, handing each table to a
' data access object that implements IHtsDac. SelectData and SelectJigyoshoInfoData each create an
' empty HtsChihoPrintSetData and call SelectDataEach. SelectDataEach fills the one child data set
' whose name matches the object's TypeDataSetId. DeleteInsertData opens a single connection and
' transaction, then runs DeleteInsertDataEach for two objects in turn. Each step deletes the
' stored rows for the user's office and internal ID and inserts the rows held in the container.
' Both steps are committed together or rolled back together.
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.DataAccess
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Hts.Data2025
Imports System.Data.SqlClient

Namespace Pap05.Hts.DataAccess2025

    ''' <summary>
    ''' 地方別存在する様式の印刷設定（エクセル）
    ''' </summary>
    <ClassVersion("11.4.1")> _
    Public Class HtsChihoPrintSetDac
        Inherits DacBase


        ''' <summary>
        ''' 全件データ取得
        ''' </summary>
        ''' <param name="userContext"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Function SelectData(ByVal userContext As UserContextData) As HtsChihoPrintSetData

            Try

                ' A new container is built on each call, and only the child data set named by the
                ' object passed to SelectDataEach gets rows.
                Dim resultData As New HtsChihoPrintSetData()
                '基本情報部
                SelectDataEach(resultData, New HtsChihoBasicInfoDac(), userContext)

                Return resultData

            Catch ex As Exception
                ' Any failure is rethrown as Pap05DBException with the original as the inner
                ' exception, so callers only need to catch one type.
                Throw New Pap05DBException("データベースアクセス時にエラーが発生しました。", ex)
            End Try

        End Function


        ''' <summary>
        ''' データ取得（単位）
        ''' </summary>
        ''' <param name="resultData"></param>
        ''' <param name="dac"></param>
        ''' <param name="userContext"></param>
        ''' <remarks></remarks>
        Private Sub SelectDataEach(ByVal resultData As HtsChihoPrintSetData, _
                                   ByVal dac As IHtsDac, _
                                   ByVal userContext As UserContextData)

            ' The skipped optional arguments leave con and trans as Nothing, so the object runs
            ' its select without a caller-supplied connection, and SubSystemVersion becomes its
            ' DataVersion.
            resultData.FindDataset(dac.TypeDataSetId) _
                    .Merge(dac.SelectInfo(userContext.JimushoID, _
                                            userContext.Komonsaki.NaibuID, , , _
                                            userContext.SubSystemVersion))

        End Sub


        ''' <summary>
        ''' 全件データ取得
        ''' </summary>
        ''' <param name="userContext"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Function SelectJigyoshoInfoData(ByVal userContext As UserContextData) As HtsChihoPrintSetData

            Try

                ' This works the same way as SelectData, except that HtsJigyoshoInfoDac supplies
                ' the rows.
                Dim resultData As New HtsChihoPrintSetData()
                '基本情報部
                SelectDataEach(resultData, New HtsJigyoshoInfoDac(), userContext)

                Return resultData

            Catch ex As Exception
                Throw New Pap05DBException("データベースアクセス時にエラーが発生しました。", ex)
            End Try

        End Function

        ''' <summary>
        ''' データを物理削除後に追加し、トランザクションを実行する
        ''' </summary>
        ''' <param name="userContext">利用者情報</param>
        ''' <param name="HtsGetResult">取得データ</param>
        ''' <returns>取得データ</returns>
        ''' <remarks></remarks>
        Public Function DeleteInsertData(ByVal userContext As UserContextData, _
                                         ByVal HtsGetResult As HtsChihoPrintSetData) As HtsChihoPrintSetData

            Try

                ' One connection and one transaction are shared by both replace steps, so the two
                ' tables are changed together or not at all.
                Using con As SqlConnection = Connection.Create("Pap05DB")
                    con.Open()
                    Dim trans As SqlTransaction = con.BeginTransaction()

                    Try
                        ' Both steps receive the same con and trans, and they run in the order
                        ' written: HtsChihoBasicInfoDac first, then HtsBasicInfoDac.
                        DeleteInsertDataEach(HtsGetResult, New HtsChihoBasicInfoDac(), userContext, con, trans)
                        DeleteInsertDataEach(HtsGetResult, New HtsBasicInfoDac(), userContext, con, trans)

                        ' The commit happens only after both steps succeed, and the method returns
                        ' the same container object it was given.
                        trans.Commit()
                        Return HtsGetResult

                    Catch ex As Exception
                        ' The rollback undoes any delete or insert already done in either step
                        ' before the error is wrapped and rethrown.
                        trans.Rollback()
                        Throw New Pap05DBException("データベースアクセス時にエラーが発生しました。", ex)
                    Finally
                        ' The connection is closed after a commit and after a rollback alike, and
                        ' the Using block disposes it afterwards.
                        If Not con Is Nothing Then
                            con.Close()
                        End If
                    End Try
                End Using
            Catch ex As SqlException
                ' Only a SqlException raised outside the inner handler, for example while opening
                ' the connection or starting the transaction, is wrapped here. The
                ' Pap05DBException thrown by the inner handler passes through this handler
                ' unchanged.
                Throw New Pap05DBException("データベースアクセス時にエラーが発生しました。", ex)
            End Try

        End Function


        ''' <summary>
        ''' 物理削除後、追加する
        ''' </summary>
        ''' <param name="resultData">取得データ</param>
        ''' <param name="dac">処理するデータセットのDac</param>
        ''' <param name="userContext">利用者情報</param>
        ''' <param name="con">コネクション</param>
        ''' <param name="trans">トランザクション</param>
        ''' <remarks></remarks>
        Private Sub DeleteInsertDataEach(ByVal resultData As HtsChihoPrintSetData, _
                                         ByVal dac As IHtsDac, _
                                         ByVal userContext As UserContextData, _
                                         ByVal con As SqlConnection, _
                                         ByVal trans As SqlTransaction)

            Dim ds As DataSet = resultData.FindDataset(dac.TypeDataSetId)

            ' If the container holds no child data set for this object, the step is skipped and
            ' the stored rows are left as they are.
            If ds Is Nothing = False Then
                ' The rows are physically deleted first and then reinserted, so this is a full
                ' replacement. A child data set that exists but has no rows therefore leaves no
                ' rows stored for that office and internal ID.
                dac.DeleteInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, con, trans, userContext.SubSystemVersion)

                dac.InsertInfo(ds, _
                                    con, _
                                    trans, _
                                    userContext.SubSystemVersion, _
                                    userContext.User.UserID)

            End If

        End Sub

    End Class

End Namespace

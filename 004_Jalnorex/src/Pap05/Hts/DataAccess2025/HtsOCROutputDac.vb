' Replaces the stored HtsBasicInfo and HtsChihoBasicInfo data for the current JimushoID and
' NaibuID with the data held in a HtsShinkokushoInputData, inside one transaction on the Pap05DB
' connection. DeleteInsertData owns the connection and the transaction. DeleteInsertDataEach runs
' a delete and then an insert for each DAC, and any failure rolls back both.
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.DataAccess
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Hts.Data2025

Namespace Pap05.Hts.DataAccess2025
Public Class HtsOCROutputDac
    Inherits DacBase

#Region "年金分(人数で分割されるタイプ) ドット修正用"

    Public Sub DeleteInsertData(userContext As UserContextData, shinkokushoInputData As HtsShinkokushoInputData)
        Try
            Using con As SqlClient.SqlConnection = Connection.Create("Pap05DB")
                con.Open()
                Dim trans As SqlClient.SqlTransaction = con.BeginTransaction
                Try

                    DeleteInsertDataEach(shinkokushoInputData, New HtsBasicInfoDac, userContext, con, trans)
                    DeleteInsertDataEach(shinkokushoInputData, New HtsChihoBasicInfoDac, userContext, con, trans)

                    ' The commit happens only after both DACs succeed, so the two tables change
                    ' together or not at all.
                    trans.Commit()

                Catch ex As Exception
                    trans.Rollback()
                    ' Any failure inside the transaction is rolled back and wrapped; the wrapper
                    ' is not a SqlException, so the outer handler lets it pass through.
                    Throw New Pap05DBException("データベースアクセス時にエラーが発生しました。", ex)
                Finally
                    If con IsNot Nothing Then
                        con.Close()
                    End If
                End Try
            End Using
        Catch ex As SqlClient.SqlException
            ' Reached for a SqlException raised outside the inner block, for example when the
            ' connection is opened.
            Throw New Pap05DBException("データベースアクセス時にエラーが発生しました。", ex)
        End Try
    End Sub

    Private Sub DeleteInsertDataEach(shinkokushoInputData As HtsShinkokushoInputData,
                                     dac As IHtsDac,
                                     userContext As UserContextData,
                                     con As SqlClient.SqlConnection,
                                     trans As SqlClient.SqlTransaction)

        Dim ds As DataSet = shinkokushoInputData.FindDataset(dac.TypeDataSetId)
        ' If the input has no dataset for this id, the stored rows stay untouched. Otherwise the
        ' old rows of the pair are deleted before the new rows are inserted, all within trans.
        If ds IsNot Nothing Then
            dac.DeleteInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, con, trans, userContext.SubSystemVersion)
            dac.InsertInfo(ds, con, trans, userContext.SubSystemVersion, userContext.User.UserID)
        End If
    End Sub

#End Region

End Class

End Namespace

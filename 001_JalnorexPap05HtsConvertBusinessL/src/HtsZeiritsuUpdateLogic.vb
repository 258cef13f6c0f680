' Refreshes seven shared tax-rate tables for the user's office by reading each table's rows,
' deleting them, then inserting the read rows back, all on the caller's connection and
' transaction. Because each delete comes before its reinsert, a failure between them must be
' undone by the caller rolling the transaction back.
Imports System.Text
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.Csv
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.DataAccess
Imports Jalnorex.Pap05.Hts.BusinessLogic
Imports Jalnorex.Pap05.Framework.Library.Exception

Public Class HtsZeiritsuUpdateLogic

    ''' <summary>
    ''' 税率データ更新処理（必ずトランザクション内で実行すること）
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <param name="con"></param>
    ''' <param name="trans"></param>
    ''' <remarks></remarks>
    Public Sub ZeiritsuUpdate(ByVal userContext As UserContextData, ByVal con As SqlClient.SqlConnection, ByVal trans As SqlClient.SqlTransaction)

        Dim dac As New HtsConvertDac, ds As DataSet

        Dim code As String
        ' Each name is both the table code given to the data-access calls and the name given to
        ' the result table.
        For Each code In {"M_CmmZeiritsuShiHojin" _
                          , "M_CmmZeiritsuShiKinto" _
                  , "M_CmmZeiritsuKenHojin" _
                  , "M_CmmZeiritsuKenKinto" _
                  , "M_CmmZeiritsuTokubetsukuKinto" _
                  , "M_CmmZeiritsuGaikeiGai" _
                  , "M_CmmZeiritsuGaikei"}
            ' 一度中身のデータをすべて取得
            ds = dac.GetCmmZeiritsuInyo(userContext.JimushoID, code, con, trans)
            ' 取得後のデータ構造をわかりやすくするため、テーブル名を変更
            ds.Tables(0).TableName = code
            ' 一旦データをすべて削除
            dac.DeleteCmmZeiritsuInyo(userContext.JimushoID, code, con, trans)
            ' 中身を書き戻し
            dac.InsertCmmZeiritsuInyo(ds, code, con, trans)
        Next

        dac = Nothing
        ' Here ds refers only to the set read for the last table in the list.
        ds.Dispose()
        ds = Nothing

    End Sub


End Class

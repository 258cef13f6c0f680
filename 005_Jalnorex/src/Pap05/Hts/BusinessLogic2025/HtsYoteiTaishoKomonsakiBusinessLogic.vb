' Builds a table of tax amounts for a list of internal IDs. One query fetches the rows for all
' requested IDs at once. Each returned row is then copied into a fixed three-column result table.
' The result holds the internal ID, the tax amount and the planned payment amount. The caller
' always gets a DataSet with that table in position 0, even when the query finds nothing.
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.BusinessLogic
Imports Jalnorex.Pap05.Hts.DataAccess2025
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.DataAccess

Namespace Pap05.Hts.BusinessLogic2025

    ''' <summary>
    ''' 次年度予定対象者決定_次年度予定対象者(顧問先)クラス
    ''' </summary>
    Public Class HtsYoteiTaishoKomonsakiBusinessLogic
        Inherits BusinessLogicBase

        ''' <summary>
        ''' 予定納税額取得処理
        ''' </summary>
        ''' <param name="userContext">データベース検索ユーザーコンテキスト</param>
        ''' <param name="naibuIDList">内部ID一覧</param>
        ''' <returns>次年度申請予定対象者の納付額データテーブル</returns>
        Public Function GetYoteiNozeiData(ByVal userContext As UserContextData, ByVal naibuIDList As List(Of Integer), ByVal targetDataVersion As Integer) As DataSet

            ' DACのインスタンス作成
            Dim obj As New HtsNoufuListMeisaiDac
            'データセットを宣言
            Dim ds As New DataSet
            ' The result schema is built before querying so the early return below still hands
            ' back a table with the expected columns.
            Dim resultTable As New DataSet
            With resultTable
                .Tables.Add(New DataTable)

                ' Columns.Add with only a name creates String columns, so the converted integer
                ' and decimal values are stored as text.
                .Tables(0).Columns.Add("NaibuID")
                .Tables(0).Columns.Add("HtsNozeiGaku")
                .Tables(0).Columns.Add("HtsYoteiNozeiGaku")
            End With

            ' 納付額取得(20納付額支払額,21納付者情報)のSelect処理を実行し、データセットを取得する。
            ds = obj.SelectInfoMultiNaibuID(userContext.JimushoID _
                                            , String.Join(", ", naibuIDList.Select(Function(x) x.ToString).ToArray()) _
                                            , 21 _
                                            , Nothing, Nothing, targetDataVersion)

            'データの取得がない場合は処理中止
            If ds.Tables(0).Rows.Count = 0 Then
                ' Returning the empty-schema table rather than Nothing lets callers read Tables(0)
                ' without a null check.
                Return resultTable
            End If

            'データ数分取得処理を行う
            For Each row As DataRow In ds.Tables(0).Rows
                Dim resultRow As DataRow
                ' データの内容を部分ビューの項目に設定する
                resultRow = resultTable.Tables(0).NewRow()

                ' ##納付額取得(20納付額支払額,21納付者情報)
                resultRow("NaibuID") = NullReplace.NInt(row("NaibuID"))
                ' The source column Nenzei becomes HtsNozeiGaku in the result, so callers must use
                ' the result names, not the query's.
                resultRow("HtsNozeiGaku") = NullReplace.NDec(row("Nenzei"))
                resultRow("HtsYoteiNozeiGaku") = NullReplace.NDec(row("RaikiyoteiNofu"))

                ' One result row is added per query row, in the order the query returned them.
                resultTable.Tables(0).Rows.Add(resultRow)
            Next

            Return resultTable
        End Function
    End Class

End Namespace

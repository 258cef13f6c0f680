' Gathers the rate tables of four DACs into one HtsZeirituinputResultData for the user's office.
' Each DAC is queried in turn, and its rows are merged into the result dataset matching its
' TypeDataSetId. Any exception is rethrown as a Pap05DBException that wraps the original.
Imports Jalnorex.Pap05.Framework.DataAccess
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library


Namespace Pap05.Hts.DataAccess2025
    ''' <summary>税率入力データアクセスクラス</summary>
    Public Class HtsZeirituinputDac
        Inherits DacBase

        ''' <summary>
        ''' リスト検索
        ''' </summary>
        ''' <param name="userContext">ユーザーコンテキスト情報</param>
        ''' <returns>取得データリスト</returns>
        Public Function SelectData(ByVal userContext As UserContextData) As HtsZeirituinputResultData
            Try
                'リスト結果用データセットオブジェクト生成
                Dim resultData As New HtsZeirituinputResultData

                'データリスト取得
                SelectDataEach(resultData, New HtsZeiritsuJigyoDac, userContext)
                ' If a later DAC throws, the rows already merged are lost with resultData, because
                ' only the wrapped exception leaves the method.
                SelectDataEach(resultData, New HtsZeiritsuJigyoGHDac, userContext)
                SelectDataEach(resultData, New HtsZeiritsuShiChosonDac, userContext)
                SelectDataEach(resultData, New HtsZeiritsuTodofukenDac, userContext)

                Return resultData

            Catch ex As Exception
                Throw New Pap05DBException("データベースアクセス時にエラーが発生しました。", ex)
            End Try
        End Function

        Private Sub SelectDataEach(ByVal resultData As HtsZeirituinputResultData, ByVal dac As IHtsDac, ByVal userContext As UserContextData)
            ' Passing Nothing for con and trans sends each DAC down its path without a connection.
            ' JimushoID, NaibuID and SubSystemVersion all come from userContext.
            resultData.FindDataset(dac.TypeDataSetId).Merge(dac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, userContext.SubSystemVersion))
        End Sub

    End Class
End Namespace

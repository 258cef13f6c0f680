' Collects the rows of six IHtsDac classes for the JimushoID and userContext.Komonsaki.NaibuID in
' the user context into one HtsYoteiNofushoDofukenKakuteiOutputResultData. SelectData creates the
' result, runs SelectDataEach for each DAC in a fixed order, and then calls initialize with the
' same two IDs. SelectDataEach finds the result's dataset by the DAC's TypeDataSetId and merges
' the newly selected rows into it.
Imports Jalnorex.Pap05.Framework.DataAccess
Imports Jalnorex.Pap05.Framework.Exception
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Hts.Data2025


Namespace Pap05.Hts.DataAccess2025

    ''' <summary>
    ''' HTS予定納付書道府県確定出力データアクセスクラス
    ''' </summary>
    ''' <remarks></remarks>
    ''' <history>
    ''' </history>
    <ClassVersionAttribute("1.0.0")> _
    Public Class HtsYoteiNofushoDofukenKakuteiOutputDac
        Inherits DacBase

#Region " メソッド "

        ''' <summary>
        ''' 出力で必要なデータを取得する
        ''' </summary>
        ''' <param name="userContext">ユーザーコンテキスト</param>
        ''' <returns>出力データ結果</returns>
        ''' <remarks></remarks>
        ''' <history>
        ''' </history>
        Public Function SelectData( _
             ByVal userContext As UserContextData _
             ) As HtsYoteiNofushoDofukenKakuteiOutputResultData

            Try

                Dim result As HtsYoteiNofushoDofukenKakuteiOutputResultData _
                            = New HtsYoteiNofushoDofukenKakuteiOutputResultData()

                '一覧データの取得
                Me.SelectDataEach(result, New HtsYoteiDofukenDac, userContext)
                Me.SelectDataEach(result, New HtsYoteiDofukenSono2Dac, userContext)
                Me.SelectDataEach(result, New HtsYoteiDofukenSono2JiyoDac, userContext)
                Me.SelectDataEach(result, New CmmKomonsakiInfoDac, userContext)
                Me.SelectDataEach(result, New HtsBasicInfoDac, userContext)
                ' This is the last merge, so initialize below only runs once all six datasets have
                ' been filled.
                Me.SelectDataEach(result, New HtsJigyoshoInfoDac, userContext)

                '基底クラス初期化
                result.initialize(userContext.JimushoID, userContext.Komonsaki.NaibuID)

                Return result

            Catch ex As Exception

                ' A failure from any select, FindDataset lookup, Merge or initialize leaves
                ' SelectData here, so no partially filled result is returned.
                Throw ex

            End Try


        End Function

        ''' <summary>
        ''' データセットに選択された１レコードを追加する
        ''' </summary>
        ''' <param name="resultData"></param>
        ''' <param name="dac"></param>
        ''' <param name="userContext"></param>
        ''' <remarks></remarks>
        Private Sub SelectDataEach(ByVal resultData As HtsYoteiNofushoDofukenKakuteiOutputResultData, _
                                   ByVal dac As IHtsDac, _
                                   ByVal userContext As UserContextData)

            ' FindDataset has to return a dataset for this ID, or the Merge call fails. Passing
            ' Nothing for con and trans sends the shown DACs down their connection-free overload,
            ' and SubSystemVersion becomes their DataVersion. DataSet.Merge adds rows to the
            ' tables of the same name and updates rows whose primary key already exists.
            resultData.FindDataset(dac.TypeDataSetId).Merge(dac.SelectInfo(userContext.JimushoID, _
                                                                           userContext.Komonsaki.NaibuID, _
                                                                           Nothing, _
                                                                           Nothing, _
                                                                           userContext.SubSystemVersion))

        End Sub

#End Region

    End Class

End Namespace

' Gathers, for the office and client in the user context, the rows of four DACs into one result
' object. Each DAC's select result is merged into the result dataset that matches that DAC's
' TypeDataSetId. Only after all four merges does the result run initialize with the same office ID
' and internal ID, so initialize works on data that is already merged.
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.DataAccess
Imports Jalnorex.Pap05.Framework.Library.Attribute

Imports System.Data.SqlClient

Imports Jalnorex.Pap05.Hts.Data2025

Namespace Pap05.Hts.DataAccess2025

    ''' <summary>
    ''' 課税納期展開資料作成市町村別DAC
    ''' </summary>
    ''' <remarks></remarks>
    <ClassVersion("1.0.0")> _
    Public Class HtsYoteiNofushoShichosonOutputDac
        Inherits DacBase

        ''' <summary>
        ''' 納付書納期および納付額情報を取得
        ''' </summary>
        ''' <param name="userContext">ユーザーコンテキスト</param>
        ''' <returns>納期予定一覧情報</returns>
        ''' <remarks></remarks>
        Public Function SelectData(ByVal userContext As UserContextData _
                                   ) As HtsYoteiNofushoShichosonOutputResultData
            Try
                'セットしたデータを返す
                Dim HopeData As New HtsYoteiNofushoShichosonOutputResultData
                ' Each call selects with no connection or transaction and passes the subsystem
                ' version as the data version.
                Call SelectDataEach(HopeData, New HtsC20x03Dac, userContext)
                Call SelectDataEach(HopeData, New CmmKomonsakiInfoDac, userContext)
                Call SelectDataEach(HopeData, New HtsBasicInfoDac, userContext)
                Call SelectDataEach(HopeData, New HtsJigyoshoInfoDac, userContext)
                Call HopeData.initialize(userContext.JimushoID, userContext.Komonsaki.NaibuID)
                Return HopeData
            Catch ex As Exception
                Throw ex
            End Try
        End Function

        Private Sub SelectDataEach(ByVal resultData As HtsYoteiNofushoShichosonOutputResultData, ByVal dac As IHtsDac, ByVal userContext As UserContextData)
            ' DataSet.Merge adds the selected rows to whatever the target dataset already holds
            ' rather than replacing its contents.
            resultData.FindDataset(dac.TypeDataSetId).Merge(dac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, , , userContext.SubSystemVersion))
        End Sub

    End Class
End Namespace

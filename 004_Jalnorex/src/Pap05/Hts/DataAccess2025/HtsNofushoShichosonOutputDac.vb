' Assembles one HtsNofushoShichosonOutputResultData for the current user's JimushoID and Komonsaki
' NaibuID. It runs four IHtsDac lookups and merges each returned DataSet into the result's dataset
' named by that DAC's TypeDataSetId. SelectData drives the sequence through SelectDataEach and
' calls initialize only after every merge, so initialize works on filled datasets. Any exception
' is rethrown to the caller.
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.DataAccess
Imports Jalnorex.Pap05.Hts.Data2025

Namespace Pap05.Hts.DataAccess2025
<ClassVersionAttribute("1.0.0")>
Public Class HtsNofushoShichosonOutputDac
    Inherits DacBase

    Public Sub New()

        'スーパークラスの初期化子はコンストラクタで先頭に行われる必要がある

    End Sub


    '20210305
    Public Function SelectData(userContext As UserContextData) As HtsNofushoShichosonOutputResultData
        Try
            Dim resultData = New HtsNofushoShichosonOutputResultData

            ' HtsNofushoShichosonOutputResultData そのものは DTO であり DACは存在しないため
            ' 本メソッドにて各データセットを取得する必要がある。
            SelectDataEach(resultData, New HtsC20MeisaiDac, userContext)
            SelectDataEach(resultData, New CmmKomonsakiInfoDac, userContext)
            SelectDataEach(resultData, New HtsBasicInfoDac, userContext)                        '20210502
            SelectDataEach(resultData, New HtsJigyoshoInfoDac, userContext)                     '20210715


            ' 納付書に印字する情報（宛先情報等、帳票によって異なる）の取得後初期化
            resultData.initialize(userContext.JimushoID, userContext.Komonsaki.NaibuID)

            Return resultData
        Catch e As Exception
            Throw e
        End Try
    End Function

    '20210305
    Private Sub SelectDataEach(resultData As HtsNofushoShichosonOutputResultData, dac As IHtsDac, userContext As UserContextData)
        ' Each DAC gets the same JimushoID and NaibuID, with SubSystemVersion passed as
        ' DataVersion. No connection or transaction is passed, so con and trans keep their Nothing
        ' defaults.
        resultData.FindDataset(dac.TypeDataSetId).Merge(dac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, DataVersion:=userContext.SubSystemVersion))
    End Sub

End Class
End Namespace

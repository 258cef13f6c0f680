' Loads everything the print output needs for the current user's JimushoID and NaibuID in one
' batch query and returns it as a filled HtsNoufuListOutputResultData. Each listed IHtsDac
' supplies its SELECT text and its dataset id. The batch runs with one shared parameter set. Each
' result table is merged into the result dataset found by the same id, and initialize is called
' only after every merge.
Imports Jalnorex.Pap05.Framework.DataAccess
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Framework.Data
Imports System.Collections.Generic
Namespace Pap05.Hts.DataAccess2025
<ClassVersion("11.3.0")>
Public Class HtsNoufuListOutputDac
    Inherits DacBase

    Public Function SelectData(userContext As UserContextData) As HtsNoufuListOutputResultData
        Try
            Dim resultds As New HtsNoufuListOutputResultData


            '印刷に必要なデータを取得する
            Dim TypeDataSets As New List(Of IHtsDac)(16)
            ' Each of the 13 DACs below contributes one query; the capacity of 16 only
            ' preallocates space.
            TypeDataSets.Add(New CmmKomonsakiInfoDac())
            TypeDataSets.Add(New HtsBasicInfoDac())
            TypeDataSets.Add(New HtsNoufuListMeisaiDac())
            TypeDataSets.Add(New HtsNoufuListDac())
            TypeDataSets.Add(New HtsJigyoListDac())
            TypeDataSets.Add(New HtsJigyoListMeisaiDac())
            TypeDataSets.Add(New HtsShityoListDac())
            TypeDataSets.Add(New HtsShityoListMeisaiDac())
            TypeDataSets.Add(New HtsB010CommonDac())
            TypeDataSets.Add(New HtsC06Dac())
            TypeDataSets.Add(New HtsC06Sono2Dac())
            TypeDataSets.Add(New HtsB04Dac())
            TypeDataSets.Add(New HtsB05x01Dac())


            ' SQL文リスト設定(SELECT)
            Dim sqlList As List(Of DacBase.DacBaseSQLList) = New List(Of DacBase.DacBaseSQLList)(TypeDataSets.Capacity)
            For Each dac As IHtsDac In TypeDataSets
                Dim d As New DacBase.DacBaseSQLList
                d.sql = dac.SelectSQL
                d.datasetID = dac.TypeDataSetId
                sqlList.Add(d)
            Next

            ' One parameter set serves every query, so each DAC's SelectSQL may refer only to
            ' @JimushoID and @NaibuID.
            Dim param As New DacBase.ParameterCollection
            param.Add("@JimushoID", userContext.JimushoID)
            param.Add("@NaibuID", userContext.Komonsaki.NaibuID)

            ' 検索実行
            Dim ds As DataSet = ExecBatchSelect(CommandType.Text, sqlList, param, userContext.SubSystemVersion)

            ' 検索結果をマージする
            For Each dac As IHtsDac In TypeDataSets
                ' This assumes the batch result names each table by its datasetID, and that
                ' FindDataset returns a dataset with at least one table for every id.
                resultds.FindDataset(dac.TypeDataSetId).Tables(0).Merge(ds.Tables(dac.TypeDataSetId))
            Next

            '初期化する
            resultds.initialize(userContext.JimushoID, userContext.Komonsaki.NaibuID)

            Return resultds
        Catch ex As Exception
            Throw ex
        End Try

    End Function

End Class
End Namespace

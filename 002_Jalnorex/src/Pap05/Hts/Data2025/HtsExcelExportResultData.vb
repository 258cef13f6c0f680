' Builds copies of a form's detail table from the electronic return input data for Excel export.
' The map row for the form ID and layout version decides the result. When it names a key field,
' the copy keeps only the rows whose field value matches the key. Otherwise the whole first table
' is copied.
Imports Jalnorex.Pap05.Framework.Library

Namespace Pap05.Hts.Data2025
Public Class HtsExcelExportResultData
    Inherits HtsExcelExportImportResultDataBase
#Region "Public Methods"
    ''' <summary>
    ''' 申告書明細テーブルコピーデータを取得
    ''' </summary>
    ''' <param name="beppyoID">別表ID</param>
    ''' <param name="yoshikiVersion">様式バージョン</param>
    ''' <returns>データ</returns>
    Public Function GetShinkokushoMeisaiTableCopyData(ByVal beppyoID As Integer, ByVal yoshikiVersion As String) As DataTable
        ' The dataset comes from the ID that the settings row yields, and a map row must exist for
        ' the same pair, since its flags are read without a null check.
        Dim mapRow As HtsExcelHojinBeppyoMapData.M_HtsExcelHojinBeppyoMapRow
        Dim rtnTable As DataTable = Nothing
        Dim tmpData As DataSet

        'データセットID取得
        Dim tmpDataSetID As String = Me.GetTypeDataSetID(beppyoID, yoshikiVersion)

        '対象テーブルで絞る
        tmpData = Me.ShinkokushoInputData.FindDataset(tmpDataSetID)

        mapRow = Me.ExcelHojinBeppyoMapData.M_HtsExcelHojinBeppyoMap.AsEnumerable.Where(Function(f) f.BeppyoID = beppyoID AndAlso yoshikiVersion.Equals(f.YoshikiVersion)).FirstOrDefault

        If Not mapRow.IsFukusuMeisaiFieldNameNull Then
            '複数行データ
            rtnTable = tmpData.Tables(0).Clone
            Dim tmpFmfieldName As String = mapRow.FukusuMeisaiFieldName
            Dim tmpFmKeyValue As String = mapRow.FukusuMeisaiKeyValue

            ' Each value is converted with NStr before the comparison, so for key "1" only rows
            ' whose converted field equals "1" are imported into the cloned, empty schema.
            tmpData.Tables(0).AsEnumerable.Where(Function(f) tmpFmKeyValue.Equals(NullReplace.NStr(f(tmpFmfieldName)))).ToList.ForEach(Sub(r) rtnTable.ImportRow(r)) '対象項目と値で更に絞り込む
        Else
            '単一行データ
            rtnTable = tmpData.Tables(0).Copy()
        End If

        Return rtnTable
    End Function

    ''' <summary>
    ''' 申告書明細の存在チェック
    ''' 複数行別表（第五表など）
    ''' </summary>
    ''' <param name="beppyoID">別表ID</param>
    ''' <param name="yoshikiVersion">様式バージョン</param>
    ''' <returns>申告書明細に行が存在すればtrue 行が存在しない場合false</returns>
    Public Function IsExistShinkokushoMeisaiData(ByVal beppyoID As Integer, ByVal yoshikiVersion As String) As Boolean
        Dim rtnCheck As Boolean = False
        Dim page As DataTable

        page = GetShinkokushoMeisaiTableCopyData(beppyoID, yoshikiVersion)
        ' A multi-row form whose key matches no rows yields an empty table, so the result is
        ' False.
        rtnCheck = (0 < page.Rows.Count)

        Return rtnCheck
    End Function
#End Region
End Class
End Namespace

' Gathers the same setup data for both Excel export and Excel import. The per-corporation form map
' and the Excel I/O settings master are each read through their DAC and merged into typed tables.
' The filing input data is loaded through HtsShinkokushoInputBusinessLogic. The export and import
' getters differ only in the result type they fill. SetImportData is the write side of the import,
' and every DAC is created per call, so the class keeps no state of its own.
Imports System.Data.SqlClient

Imports Jalnorex.Pap05.Framework.BusinessLogic
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.DataAccess2025

Namespace Pap05.Hts.BusinessLogic2025
    Public Class HtsExcelIOBusinessLogic
        Inherits BusinessLogicBase

        ''' <summary>
        '''出力時に必要な帳票作成に用いる各種マスタを取得する
        ''' </summary>
        ''' <param name="userContext"></param>
        ''' <returns>EXCELIO設定データ</returns>
        ''' <remarks></remarks>
        Public Function GetExportSetteingOutputData(ByVal userContext As UserContextData) _
                                                    As HtsExcelExportResultData

            Dim excelExportOutputResult As New HtsExcelExportResultData

            'EXCELIO設定マスター　法人別帳票マップ取得
            Dim excelHojinBeppyoMapDac As New HtsExcelHojinBeppyoMapDac
            Dim excelHojinBeppyoMapData As DataSet = excelHojinBeppyoMapDac.SelectInfo(userContext)
            ' Only the first table of the returned DataSet is used, so SelectInfo must return at
            ' least one table. An empty table leaves the typed table empty, while a DataSet with
            ' no tables makes Tables(0) throw.
            excelExportOutputResult.ExcelHojinBeppyoMapData _
                .M_HtsExcelHojinBeppyoMap _
                        .Merge(excelHojinBeppyoMapData.Tables(0))
            ' Whatever row state the merged rows carry, AcceptChanges resets them to Unchanged, so
            ' the returned data shows no pending edits to GetChanges or to a later update.
            excelExportOutputResult.ExcelHojinBeppyoMapData _
                .M_HtsExcelHojinBeppyoMap _
                        .AcceptChanges()

            'EXCELIO設定マスター取得
            Dim excelIOSetteiDac As New HtsExcelIOSetteiDac
            Dim excelioSetteiData As DataSet = excelIOSetteiDac.SelectInfo(userContext)

            'Excel設定データ
            excelExportOutputResult.ExcelIOSetteiData _
                .M_HtsExcelIOSettei _
                        .Merge(excelioSetteiData.Tables(0))
            excelExportOutputResult.ExcelIOSetteiData _
                .M_HtsExcelIOSettei _
                        .AcceptChanges()

            '署アカウント　送信書情報入力より会計区分を取得
            Dim shinkokushoInputDac As New HtsShinkokushoInputBusinessLogic
            ' This result object is assigned as returned, not merged like the two master tables.
            excelExportOutputResult.ShinkokushoInputData = shinkokushoInputDac.GetData(userContext)


            Return excelExportOutputResult

        End Function

        ''' <summary>
        ''' インポート時必要データ取得
        ''' </summary>
        ''' <param name="userContext"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Function GetImportSettingCalcData( _
            ByVal userContext As UserContextData) As HtsExcelImportResultData

            Dim excelImportInputCalcResult As New HtsExcelImportResultData

            'EXCELIO設定マスター　法人別帳票マップ取得
            Dim excelHojinBeppyoMapDac As New HtsExcelHojinBeppyoMapDac
            Dim excelHojinBeppyoMapData As DataSet = excelHojinBeppyoMapDac.SelectInfo(userContext)


            excelImportInputCalcResult.ExcelHojinBeppyoMapData _
                .M_HtsExcelHojinBeppyoMap _
                        .Merge(excelHojinBeppyoMapData.Tables(0))
            excelImportInputCalcResult.ExcelHojinBeppyoMapData _
                .M_HtsExcelHojinBeppyoMap _
                        .AcceptChanges()

            'EXCELIO設定マスター取得
            Dim excelIOSetteiDac As New HtsExcelIOSetteiDac
            Dim excelioSetteiData As DataSet = excelIOSetteiDac.SelectInfo(userContext)

            ' This is the same merge-then-AcceptChanges sequence as the export path, with the same
            ' first-table precondition.
            excelImportInputCalcResult.ExcelIOSetteiData _
                .M_HtsExcelIOSettei _
                        .Merge(excelioSetteiData.Tables(0))
            excelImportInputCalcResult.ExcelIOSetteiData _
                .M_HtsExcelIOSettei _
                        .AcceptChanges()

            '署アカウント　送信書情報入力より会計区分を取得
            Dim shinkokushoInputDac As New HtsShinkokushoInputBusinessLogic
            excelImportInputCalcResult.ShinkokushoInputData = shinkokushoInputDac.GetData(userContext)

            Return excelImportInputCalcResult

        End Function


        ''' <summary>
        ''' Stores the imported filing input data by handing destData as given to
        ''' HtsShinkokushoInputDac.DeleteInsertData, with no merge or validation here. It goes to
        ''' the DAC directly, while the reads go through HtsShinkokushoInputBusinessLogic.
        ''' </summary>
        Public Sub SetImportData(ByVal userContext As UserContextData, ByVal destData As HtsShinkokushoInputData)

            Dim shinkokushoInputDac As New HtsShinkokushoInputDac
            shinkokushoInputDac.DeleteInsertData(userContext, destData)

        End Sub

    End Class

End Namespace

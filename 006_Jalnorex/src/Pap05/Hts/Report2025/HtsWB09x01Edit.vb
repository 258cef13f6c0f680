' Produces one page of form WORHT910 for each row of the M_HtsWB09x01 table, opening, positioning,
' filling and closing the form per row. EditDataSet writes header data from UserContext, then the
' money fields No01 to No13, and then calls SetEtaxTekiyoNendo.
Imports Jalnorex.Pap05.Framework.Report.Engine
Imports Jalnorex.Pap05.Framework.Library
Namespace Pap05.Hts.Report2025
    ''' <summary>
    ''' 報告書：WORHT910
    ''' </summary>
    Public Class HtsWB09x01Edit
        Inherits EditBase

        Private Const FormID = "WORHT910"

        ''' <summary>
        ''' レイヤー設定
        ''' </summary>
        Private Const Layer = "A,B"

        '原本データテーブル名
        Private Const SourceDataTableName = "M_HtsWB09x01"

        ''' <summary>
        ''' 報告書の出力編集を行う。
        ''' </summary>
        ''' <param name="report">レポートエンジン</param>
        ''' <param name="info">出力情報</param>
        Public Overrides Sub OutputEdit(ByVal report As EngineBase, ByVal info As OutputInfoItem)
            Dim dataSet As DataTable
            dataSet = New DataTable
            dataSet.Merge(info.Data.Tables(SourceDataTableName))

            For Each row As DataRow In dataSet.Rows
                report.FormOpen(FormID)

                Try
                    ' Only layers A and B are set here, where the sibling editors use A, B and C.
                    report.LayerSet(Layer)
                    ' 位置調整を行う
                    PositionSetting(report, info)

                    ' データセット用メソッドを呼び出す
                    EditDataSet(report, row)
                Finally
                    ' The form is closed in Finally so each FormOpen is paired even if filling
                    ' throws.
                    report.FormClose()
                End Try
            Next
            dataSet.Dispose()
            dataSet = Nothing
        End Sub

        ''' <summary>
        ''' データセットを行う。
        ''' </summary>
        ''' <param name="report">レポートエンジン</param>
        ''' <param name="sourceRow">原本データ行</param>
        Public Sub EditDataSet(ByVal report As EngineBase, ByVal sourceRow As DataRow)

            HtsReportCommon.SetKomonsakiInfo(report, UserContext)

            Dim No01_24 As String
            For i As Integer = 1 To 13
                ' i = 7 gives "No07"; all thirteen fields go through the same money setter.
                No01_24 = String.Format("No{0:D2}", i)
                HtsReportCommon.SetMoneyValueYenDigits13(report, sourceRow, No01_24)
            Next

            HtsReportCommon.SetEtaxTekiyoNendo(report)
        End Sub

    End Class
End Namespace

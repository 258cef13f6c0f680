' Prints the disaster-loss confirmation form from the single row of M_HtsSaigaiKesson. OutputEdit
' opens the form and, only when PrintSyurui is 1, sets layers A and B, applies PositionSetting,
' fills the fields through EditDataSet and closes the form. If any step throws, the Catch closes
' the form when it is still open and rethrows the exception.
Imports Jalnorex.Pap05.Framework.Report.Engine
Imports Jalnorex.Pap05.Hts.Data2025


Namespace Pap05.Hts.Report2025
''' <summary>
''' 災害欠損確認書出力用Edit
''' </summary>
Public Class HtsSaigaiKessonEdit
    Inherits EditBase

    ''' <summary>
    ''' 災害欠損確認書出力
    ''' </summary>
    ''' <param name="Report">Reportオブジェクト</param>
    ''' <param name="info">出力情報コレクション</param>
    ''' <remarks></remarks>
    Public Overrides Sub OutputEdit(ByVal Report As EngineBase, ByVal info As OutputInfoItem)

        Const FormID As String = "CorHtsSaigaiKesson"
        ' Records whether FormOpen succeeded, so the Catch block closes the form only when it is
        ' actually open; it is cleared right after the normal close.
        Dim isOpen As Boolean = False

        Try
            'Wordを開く
            Report.FormOpen(FormID, False)
            isOpen = True

            '印刷種類によって出力処理を行う
            Select Case ReportCommonInfo.Instance.PrintSyurui
                ' Print path; a PrintSyurui of 2 reaches the empty Case below and writes nothing
                ' to the form.
                Case 1  '印刷
                    Report.LayerSet("A,B")

                    'ポジション設定
                    PositionSetting(Report, info)
                    'データ出力
                    EditDataSet(Report, info)
                    'Wordを閉じる
                    Report.FormClose()
                    isOpen = False

                Case 2  'FLCS登録
            End Select

        Catch ex As Exception
            If isOpen Then
                Report.FormClose()
            End If
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' データセットの値を帳票に出力します
    ''' </summary>
    ''' <param name="report">Reportクラス</param>
    ''' <remarks>Reportに印字する</remarks>
    Public Sub EditDataSet(ByVal report As EngineBase, info As OutputInfoItem)
        Dim Mainte As New HtsSaigaiKessonData
        Mainte.Merge(info.Data.Tables("M_HtsSaigaiKesson"))

        ' Only the first row is read, so the merged table must hold at least one row.
        Dim dRow As HtsSaigaiKessonData.M_HtsSaigaiKessonRow = Mainte.M_HtsSaigaiKesson(0)
        ' Writes the SetKomonsakiInfo header fields before the amounts and dates below.
        HtsReportCommon.SetKomonsakiInfo(report, UserContext)

        ' Amounts use the same grouped pattern and arguments as the other forms here, and dates go
        ' through CreateDateString with both flags False.
        ReportText(report, "SaigaiKessonKingaku", HtsReportCommon.NRSetFormat((dRow.SaigaiKessonKingaku), "#,###,###,###,###", 19, True))
        ReportText(report, "KampuNendoKurimodoshiKingaku", HtsReportCommon.NRSetFormat((dRow.KampuNendoKurimodoshiKingaku), "#,###,###,###,###", 19, True))
        ReportText(report, "KurimodoshiKampuNendo1From", HtsReportCommon.CreateDateString((dRow.NKurimodoshiKampuNendo1From), False, False))
        ReportText(report, "KurimodoshiKampuNendo1To", HtsReportCommon.CreateDateString((dRow.NKurimodoshiKampuNendo1To), False, False))
        ReportText(report, "KurimodoshiKampuNendo2From", HtsReportCommon.CreateDateString((dRow.NKurimodoshiKampuNendo2From), False, False))
        ReportText(report, "KurimodoshiKampuNendo2To", HtsReportCommon.CreateDateString((dRow.NKurimodoshiKampuNendo2To), False, False))
        ReportText(report, "KurimodoshiKessonKingaku1", HtsReportCommon.NRSetFormat((dRow.KurimodoshiKessonKingaku1), "#,###,###,###,###", 19, True))
        ReportText(report, "KurimodoshiKessonKingaku2", HtsReportCommon.NRSetFormat((dRow.KurimodoshiKessonKingaku2), "#,###,###,###,###", 19, True))

        Mainte.Dispose()
    End Sub

    ''' <summary>
    ''' Reportの変更可能なTextボックスを変更します
    ''' </summary>
    ''' <param name="report">Reportオブジェクト</param>
    ''' <param name="objname">Reportオブジェクト名</param>
    ''' <param name="value">Reportオブジェクトの文字列</param>
    Private Sub ReportText(ByVal report As EngineBase, ByVal objname As String, ByVal value As Object)
        ' Writes a single field; unlike the loss form's helper, no '-S' twin is written.
        report.Text(objname, value)
    End Sub
End Class
End Namespace

' Two button handlers open a detail output dialog for one form, C06 or C20. Each handler fills a
' new holder from the report results this form has already loaded. A flag for that form is checked
' first. When it is False, a message looked up by key is shown instead of the dialog. Any
' exception is caught and replaced by a fixed error message.
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.Report.Engine
Imports Jalnorex.Pap05.Framework.UI.ServiceGateway
Imports Jalnorex.Pap05.Hts.Data2025

Partial Public Class frmHtsShinkokushoChihoOutput
    Inherits frmFwkPrintShijiBase

    Private Sub btnDaiRokugouKobetsuShuturyoku_Click(sender As Object, e As EventArgs) Handles btnDaiRokugouKobetsuShuturyoku.Click
        Try
            Dim msginfo As New MessageInfoData
            Dim msggw As New FwkMessageInfoLogicGW
            ' IsC06Umu alone decides between opening the dialog and showing the no-data message.
            If IsC06Umu Then
                Dim dateil As New frmHtsShinkokushoChihoCx06Output
                ' The holder receives the common office, client, basic and local-tax sections plus
                ' the four C06 sections, all taken from the shared HtsPrintResultClass result
                ' object.
                Dim dataC06 As New HtsReportDataHolder
                dataC06.CmmJimushoInfoData = reportData.HtsPrintResultClass.CmmJimushoInfoResultData
                dataC06.CmmKomonsakiInfoData = reportData.HtsPrintResultClass.CmmKomonsakiInfoResultData
                dataC06.CmmKomonsakiKeiriTantoshaData = reportData.HtsPrintResultClass.CmmKomonsakiKeiriTantoshaResultData
                dataC06.HtsBasicInfoData = reportData.HtsPrintResultClass.HtsBasicInfoResultData
                dataC06.HtsJigyoshoInfoData = reportData.HtsPrintResultClass.HtsJigyoshoInfoResultData
                dataC06.HtsB010CommonData = reportData.HtsPrintResultClass.HtsB010CommonResultData
                dataC06.HtsB05x01Data = reportData.HtsPrintResultClass.HtsB05x01ResultData
                dataC06.HtsChihoBasicInfoData = reportData.HtsPrintResultClass.HtsChihoBasicInfoResultData
                dataC06.HtsC06xData = reportData.HtsPrintResultClass.HtsC06ResultData
                dataC06.HtsC06Sono2Data = reportData.HtsPrintResultClass.HtsC06Sono2ResultData
                dataC06.HtsC06x05Data = reportData.HtsPrintResultClass.HtsC06x05ResultData
                dataC06.HtsC06x14Data = reportData.HtsPrintResultClass.HtsC06x14ResultData
                ' The dialog gets this form as its owner and the filled holder as its input.
                FormController.Instance.ShowDialog(dateil, Me, dataC06)
            Else
                ' The message wording is fetched by key at run time, so the text is not fixed in
                ' this code.
                msginfo = msggw.GetMessageInfo(Me.UserContext, "Hts_Con_C06Zero", "", "", "", "", "", "")
                UIUtil.ShowConfirmMessage(msginfo.MessageContents, MessageBoxButtons.OK, MessageBoxIcon.Question, False)
            End If
        Catch ex As Exception
            ' The exception itself is dropped; the user sees only a fixed message that an error
            ' occurred while handling the button press.
            UIUtil.ShowErrorMessage("ボタン押下時の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' This follows the C06 handler step by step. It reuses the common and C06 base sections, but
    ''' adds the C20 detail and per-office detail sections instead of the C06x05 and C06x14
    ''' sections.
    ''' </summary>
    Private Sub btnDaiNijuugouKobetsuShuturyoku_Click(sender As Object, e As EventArgs) Handles btnDaiNijuugouKobetsuShuturyoku.Click
        Try
            Dim msginfo As New MessageInfoData
            Dim msggw As New FwkMessageInfoLogicGW
            ' IsC20Umu plays the same gating role for the C20 dialog.
            If IsC20Umu Then
                Dim dateil As New frmHtsShinkokushoChihoCx20Output
                Dim dataC20 As New HtsReportDataHolder
                dataC20.CmmJimushoInfoData = reportData.HtsPrintResultClass.CmmJimushoInfoResultData
                dataC20.CmmKomonsakiInfoData = reportData.HtsPrintResultClass.CmmKomonsakiInfoResultData
                dataC20.CmmKomonsakiKeiriTantoshaData = reportData.HtsPrintResultClass.CmmKomonsakiKeiriTantoshaResultData
                dataC20.HtsBasicInfoData = reportData.HtsPrintResultClass.HtsBasicInfoResultData
                dataC20.HtsJigyoshoInfoData = reportData.HtsPrintResultClass.HtsJigyoshoInfoResultData
                dataC20.HtsB010CommonData = reportData.HtsPrintResultClass.HtsB010CommonResultData
                dataC20.HtsB05x01Data = reportData.HtsPrintResultClass.HtsB05x01ResultData
                dataC20.HtsChihoBasicInfoData = reportData.HtsPrintResultClass.HtsChihoBasicInfoResultData
                dataC20.HtsC06xData = reportData.HtsPrintResultClass.HtsC06ResultData
                dataC20.HtsC06Sono2Data = reportData.HtsPrintResultClass.HtsC06Sono2ResultData
                dataC20.HtsC20MeisaiData = reportData.HtsPrintResultClass.HtsC20MeisaiResultData
                dataC20.HtsC20JigyoshoMeisaiData = reportData.HtsPrintResultClass.HtsC20JigyoshoMeisaiResultData
                FormController.Instance.ShowDialog(dateil, Me, dataC20)
            Else
                ' The key "Hts_Con_C20Zero" selects the no-data message for this form.
                msginfo = msggw.GetMessageInfo(Me.UserContext, "Hts_Con_C20Zero", "", "", "", "", "", "")
                UIUtil.ShowConfirmMessage(msginfo.MessageContents, MessageBoxButtons.OK, MessageBoxIcon.Question, False)
            End If
        Catch ex As Exception
            ' This shows the same fixed error text as the C06 handler.
            UIUtil.ShowErrorMessage("ボタン押下時の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

End Class

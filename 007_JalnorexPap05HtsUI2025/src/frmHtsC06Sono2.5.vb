' A tree page of the input form that declares the controls for capital amounts, classification
' codes and accounting contact fields, and handles what happens when the page is entered and left.
' On entry it fills the prefecture combo, calls the parent form's CloseChildZeiritsuHyoji with
' False, and recalculates all items. It then refreshes the rate-change data and sets control
' backgrounds, and fills in missing eLTAX codes from guide data. On exit the order is: check,
' disable, save (read the controls, then recalculate), block F9, and call CloseChildZeiritsuHyoji
' with True. All steps read and write the shared HtsData object through ShinkokushoInputData.
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Hts.Data2025

Partial Public Class frmHtsC06Sono2
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase

    ''' <summary>
    ''' WithEvents lets Handles clauses in other parts of this partial class attach to these
    ''' controls' events.
    ''' </summary>
    Friend WithEvents txtHeadKaisanShihonKingaku As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblHeadKaisanShihonKingaku3 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine6 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents txtKimatsuShihonGassan As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents JalnorexLine26 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents lblHeadKimatsuShihonKingaku2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblKimatsuShihonGassan1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblHeadKimatsuShihonKingaku1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents txtHiChushoHojinKbn As Jalnorex.Pap05.Framework.UI.JalnorexTextEditor
    Friend WithEvents lblKimatsuShihonGassan2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine17 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents txtHeadKimatsuShihonKingaku As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblHiChushoHojinKbn1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblHiChushoHojinKbn2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents txtKimatsuShihonto As Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents lblHeadKeiriKana As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine114 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents lblKimatsuShihonto1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblHeadKeiriName As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents txtKeiriSekininshaFurigana As Jalnorex.Pap05.Framework.UI.JalnorexResultTextEditor
    Friend WithEvents txtHeadKeiriName As Jalnorex.Pap05.Framework.UI.JalnorexResultTextEditor
    Friend WithEvents JalnorexLine35 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents txtHeadShumoku As Jalnorex.Pap05.Framework.UI.JalnorexResultTextEditor
    Friend WithEvents lblHeadShumoku As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblKaisanShihonShihonJoyokinGassanGaku2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblShihonShihonJoyokinGassanGaku2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblShihonShihonJoyokinGassanGaku1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblHeadKaisanShihonKingaku1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblKaisanShihonShihonJoyokinGassanGaku1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblKimatsuShihonto2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine36 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine8 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine16 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents pnlShihonkin As Jalnorex.Pap05.Framework.UI.JalnorexPanel
    Friend WithEvents txtZenkiGaikeiKazeiKbn As Jalnorex.Pap05.Framework.UI.JalnorexTextEditor
    Friend WithEvents JalnorexLine148 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents lblZenkiGaikeiKazeiKbn1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblZenkiGaikeiKazeiKbn2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine25 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine48 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents lblShihonJoyokinGaika1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblShihonJoyokinGaika2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine62 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine71 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents lblShihonJumbikinGaika1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblShihonJumbikinGaika2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine108 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents lblShihonkinGaika1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblShihonkinGaika2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine130 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine175 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine177 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine178 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine180 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine181 As Jalnorex.Pap05.Framework.UI.JalnorexLine

    ''' <summary>
    ''' 情報取得
    ''' </summary>
    Private ReadOnly Property ShinkokushoInputData() As HtsShinkokushoInputData
        Get
            ' Returns the base page's HtsData typed as the return-form input data; it can be
            ' Nothing, so each caller checks it before use.
            Return HtsData
        End Get
    End Property

    ''' <summary>
    ''' ページが選択された後に発生する
    ''' </summary>
    Protected Overrides Sub PageAfterSelect()

        Try
            ' The flag stays True for the whole setup sequence, including the SelectedIndex
            ' assignment below, and is cleared only after F9 is enabled.
            isPageAfterSelect = True
            'コンボボックスに都道府県をセット
            SetcboToDoFuKen()
            '税率表示を非表示にする
            CType(ParentForm, frmHtsShinkokushoInput).CloseChildZeiritsuHyoji(False)

            ' Both guards must pass for the recalculation and the eLTAX lookup to run; SetVisible,
            ' the focus move and F9 enabling run either way.
            If ShinkokushoInputData IsNot Nothing AndAlso ShinkokushoInputData.HtsC06Sono2Data IsNot Nothing Then
                '計算（全項目チェック）
                Call HtsCommon.CalcHtsAllNoLimitCheck(UserContext, ShinkokushoInputData)
                '税率変更有データの更新
                UpdateZeiritsuChangeCheckData()
                '背景色設定
                EnabledFunction()

                'eLTAX地方公共団体コード、eLTAX事務所コード
                If ShinkokushoInputData.HtsC06Sono2Data.M_HtsC06Sono2.Count > 0 Then
                    With ShinkokushoInputData.HtsC06Sono2Data
                        For i As Integer = 0 To .M_HtsC06Sono2.Count - 1
                            'eLTAX地方公共団体コード、eLTAX事務所コードが取得できない場合の処理
                            If (.M_HtsC06Sono2(i).IsEltaxChihoKokyoCodeNull OrElse .M_HtsC06Sono2(i).IsEltaxZeimuJimushoCodeNull) = True Then
                                Dim guideResultData As New GuideResultData
                                ' The guide table is built from the taxpayer's eLTAX tax-item
                                ' info, the tax office data, this page's ZeimokuKbn and the row's
                                ' prefecture code.
                                guideResultData.GuideView = HtsGuideObserver.CreateEltaxTeishutsusakiGuideData(ShinkokushoInputData.DssELtaxNozeishaZeimokuInfo,
                                                                                                               ShinkokushoInputData.DssELtaxZeimuJimushoData,
                                                                                                               ZeimokuKbn,
                                                                                                               .M_HtsC06Sono2(i).TodofukenCode)
                                ' The codes are written only when the guide table has exactly two
                                ' rows, and they are taken from Rows(1). For example, a 2-row
                                ' table fills both codes from its second row, while a 1-row or
                                ' 3-row table leaves both codes unset.
                                If guideResultData.GuideView.Tables(0).Rows.Count = 2 Then
                                    '手入力後にパラメータ変更不能項目が更新されることがあるため上書き許容・許容時チェック強制
                                    .M_HtsC06Sono2(i).NEltaxChihoKokyoCode = guideResultData.GuideView.Tables(0).Rows(1)("Code")
                                    ' NarrowCode from the same guide row becomes the tax office
                                    ' code, so both codes always come from one row.
                                    .M_HtsC06Sono2(i).NEltaxZeimuJimushoCode = guideResultData.GuideView.Tables(0).Rows(1)("NarrowCode")
                                End If
                            End If
                        Next
                    End With
                End If
                ' The first prefecture is selected only when office info rows exist and the combo,
                ' just filled by SetcboToDoFuKen, has at least one item.
                If ShinkokushoInputData.HtsJigyoshoInfoData.M_HtsJigyoshoInfo.Count <> 0 Then
                    If cboToDoFuKen.Items.Count <> 0 Then
                        cboToDoFuKen.SelectedIndex = 0
                    End If
                End If
            End If

            'スクロール位置を先頭に戻す
            Call SetVisible()
            '最初のコントロールにフォーカスを設定する
            txtHeadSeiri.Select()
            'F9キーによるパラメータ変更を可能とする
            SetF9KeyEnable()
            ' Reached only when no step above threw an exception.
            isPageAfterSelect = False
        Catch ex As Exception
            ' The exception is shown to the user and not rethrown, so the page stays open even
            ' though setup is incomplete.
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' ページが選択解除される前に発生する
    ''' </summary>
    ''' <returns>選択を解除する場合はTrue、選択を解除しない場合はFalse。</returns>
    Protected Overrides Function PageBeforeSelect() As Boolean

        ' The order is check, disable, save, then block F9. If PageCheck fails (True) the page
        ' stays; if it throws, the save and the rest are skipped.
        Try

            'ページのチェック処理
            If PageCheck() Then Return True

            ' DisabledFunction runs only after PageCheck passes, and pairs with the
            ' EnabledFunction call made on entry.
            DisabledFunction()

            'ページの保存処理
            PageSave()

            'F9キーによるパラメータ変更を不能とする
            SetF9KeyDisable()

            ' This call uses True, the counterpart of the False call made when the page is
            ' entered.
            CType(ParentForm, frmHtsShinkokushoInput).CloseChildZeiritsuHyoji(True)
        Catch ex As Exception
            ' The error is reported but not rethrown. Because no return value is assigned on this
            ' path or after the steps above succeed, the function returns the Boolean default
            ' False; it returns True only from the PageCheck branch.
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Function

    ''' <summary>
    ''' データの保存を行う
    ''' </summary>
    Protected Overrides Function PageSave() As Boolean

        ' GetData runs before CalcControlHtsC06Sono2 so that the calculation uses the values the
        ' user just entered. No return value is assigned, so the function always returns False.
        If ShinkokushoInputData IsNot Nothing Then
            'データの取得
            GetData()

            '項目計算
            CalcControlHtsC06Sono2()
        End If

    End Function

End Class

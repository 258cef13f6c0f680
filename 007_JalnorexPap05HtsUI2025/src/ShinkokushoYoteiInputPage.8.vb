' Moves this page's detail data between its shared input dataset and eight numbered sets of
' controls, checks the page's input, and saves it when the user leaves the page.
' SetHtsC20x03Meisai reads detail rows keyed by the office, the client's internal ID, the
' municipality code picked in cboShikuTyoson and a row number from 0 to 7, and fills controls
' suffixed 1 to 8. On a page change PageBeforeSelect runs PageCheck, then PageSave, then disables
' the F7 and F9 keys. PageCloseAfter re-enables F7 only when closing was cancelled. PageSave
' writes the main table, then the detail table, then recalculates, and writes nothing when the
' main table is empty or no municipality is selected.
Imports Jalnorex.Pap05.Framework.Common.Utility
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.Report.Engine
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.UI.ServiceGateway
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.Data2025.HtsC20x03MeisaiDataTableAdapters
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025
Imports Jalnorex.Pap05.Hts.UI2025.ReportParam.Sm
Imports Jalnorex.Pap05.Hts.UI2025.Validation
Imports GrapeCity.Win.Input
Imports GrapeCity.Win.MultiRow
Imports Microsoft.Office.Interop
Imports Microsoft.Office.Interop.Excel
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025.HtsC21x04JuryogakuIkkatsuHoshuData2025TableAdapters

Partial Public Class frmHtsY20x03
    Inherits frmHtsShinkokushoYoteiInputTreePageBase

    '共通クラスの宣言

    ' 基本情報リスト格納用

#Region "M_HtsC20x03Meisai(明細テーブル)へデータセットする"

    ''' <summary>
    ''' M_HtsC20x03Meisaiへデータをセットするメソッド
    ''' </summary>
    Private Sub SetHtsC20x03Meisai()

        '申請書データ読み込み時 明細データテーブルに条件が一致するデータがある場合、テキストボックスに設定する

        Dim obj As HtsC20x03MeisaiData.M_HtsC20x03MeisaiRow

        ' Detail rows come from the page's shared input dataset, the same one whose main table
        ' PageSave checks and updates.
        Dim meisaiTable As HtsC20x03MeisaiData.M_HtsC20x03MeisaiDataTable = _
                    Me.HtsShinkokushoYoteiInputData.HtsC20x03MeisaiData.M_HtsC20x03Meisai


        ' With an empty detail table the loop is skipped and all eight control sets keep whatever
        ' they showed before; clearing happens only row by row inside the loop.
        If meisaiTable.Count > 0 Then


            ' 主体計画(主)---------------------------------------------------------------------------
            For index As Integer = 0 To 8 - 1

                ' The key's last part is the loop index, so row number 0 fills controls suffixed 1
                ' and row 7 fills suffix 8. The municipality code is taken from arrListCode at the
                ' combo's selected position, so arrListCode must follow the same order as the
                ' combo's items and a selection must exist.
                obj = meisaiTable.FindByJimushoIDNaibuIDShikuchosonCodeMeisaiID(UserContext.JimushoID, UserContext.Komonsaki.NaibuID, arrListCode(Me.cboShikuTyoson.SelectedIndex), index)
                If obj Is Nothing Then
                    ' Control names are built by appending index + 1. For index 2 this gives
                    ' txtshiteiKumei3, and for the code box txtKuCode03, because the "0" is part
                    ' of the fixed prefix.
                    CType(UIUtil.FindControl(Me, "txtshiteiKumei" + (index + 1).ToString), JalnorexTextEditor).Text = ""
                    CType(UIUtil.FindControl(Me, "txtKuCode0" + (index + 1).ToString), JalnorexTextEditor).Text = ""
                    CType(UIUtil.FindControl(Me, "txtShiteiTsukisu" + (index + 1).ToString), JalnorexNumericEditor).Value = Nothing
                    CType(UIUtil.FindControl(Me, "txtShiteiJugyoshaSu" + (index + 1).ToString), JalnorexNumericEditor).Value = Nothing
                    CType(UIUtil.FindControl(Me, "txtShiteiKintoWarigaku" + (index + 1).ToString), JalnorexResultNumericEditor).Value = Nothing
                    CType(UIUtil.FindControl(Me, "txtShiteiKintoWarigaku" + (index + 1).ToString), JalnorexResultNumericEditor).IsOverWrite = False
                    Continue For
                End If


                If obj.IsKuNameNull() Then
                    CType(UIUtil.FindControl(Me, "txtshiteiKumei" + (index + 1).ToString), JalnorexTextEditor).Text = ""
                Else
                    CType(UIUtil.FindControl(Me, "txtshiteiKumei" + (index + 1).ToString), JalnorexTextEditor).Text = obj.KuName
                End If

                ' NKuCode gets no null check here, unlike the other columns; whatever it holds is
                ' passed straight to HtsCommon.SetNValue.
                HtsCommon.SetNValue(CType(UIUtil.FindControl(Me, "txtKuCode0" + (index + 1).ToString), JalnorexTextEditor), obj.NKuCode)

                If obj.IsTsukiNull Then
                    CType(UIUtil.FindControl(Me, "txtShiteiTsukisu" + (index + 1).ToString), JalnorexNumericEditor).Value = Nothing
                Else
                    ' A stored month count is set through Text as a string, while a null one
                    ' clears Value.
                    CType(UIUtil.FindControl(Me, "txtShiteiTsukisu" + (index + 1).ToString), JalnorexNumericEditor).Text = obj.Tsuki.ToString
                End If

                If obj.IsJugyoshaNull Then
                    CType(UIUtil.FindControl(Me, "txtShiteiJugyoshaSu" + (index + 1).ToString), JalnorexNumericEditor).Value = Nothing
                ElseIf obj.Jugyosha = 0 Then
                    ' A zero count is written as the text "0" and skips DecimalUtil.CutDecimal,
                    ' which only non-zero counts reach.
                    CType(UIUtil.FindControl(Me, "txtShiteiJugyoshaSu" + (index + 1).ToString), JalnorexNumericEditor).Text = "0"
                Else
                    CType(UIUtil.FindControl(Me, "txtShiteiJugyoshaSu" + (index + 1).ToString), JalnorexNumericEditor).Value = DecimalUtil.CutDecimal(obj.Jugyosha, 999999, -999999)
                End If

                If obj.IsKintowariGakuNull Then
                    CType(UIUtil.FindControl(Me, "txtShiteiKintoWarigaku" + (index + 1).ToString), JalnorexResultNumericEditor).Value = Nothing
                ElseIf obj.KintowariGaku = 0 Then
                    CType(UIUtil.FindControl(Me, "txtShiteiKintoWarigaku" + (index + 1).ToString), JalnorexResultNumericEditor).Text = "0"
                Else
                    ' The amount passes wider bounds, with seven nines, to DecimalUtil.CutDecimal
                    ' than the employee count does with six.
                    CType(UIUtil.FindControl(Me, "txtShiteiKintoWarigaku" + (index + 1).ToString), JalnorexResultNumericEditor).Value = DecimalUtil.CutDecimal(obj.KintowariGaku, 9999999, -9999999)
                End If
                Dim txtchk1 As JalnorexResultNumericEditor = CType(UIUtil.FindControl(Me, "txtShiteiKintoWarigaku" + (index + 1).ToString), JalnorexResultNumericEditor)
                ' The stored overwrite flag is applied only for rows that exist. A missing row
                ' clears the control's flag.
                txtchk1.IsOverWrite = obj.KintowariGakuKbn

            Next
        End If
    End Sub

#End Region
    ''' <summary>
    ''' 入力チェックと同時に保存処理を行うようにする
    ''' </summary>
    Protected Overrides Function PageBeforeSelect() As Boolean

        ' Returning True keeps the user on this page and False lets the page change. An
        ' exception shows a general error and returns True, so the user stays on this
        ' page.
        Try
            'データチェック
            '入力されたデータに誤りがあれば画面遷移せず
            If PageCheck() = False Then
                '遷移しない
                Return True
            End If

            '確認メッセージ無しに保存
            PageSave()

            ' The keys are disabled only after a passing check and a save attempt. A failed check
            ' or an exception returns before these lines and leaves the keys as they were.
            SetF7KeyDisable()
            SetF9KeyDisable()

            ' PageSave's result is not checked. When it returns False because there are no main
            ' rows or no municipality is selected, nothing is written, yet the page still changes.
            Return False

        Catch ex As Exception
            ' An exception from PageCheck, PageSave or the key updates ends here. The message is
            ' fixed text rather than one looked up through the message service as in PageCheck.
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Error, False)
            Return True

        End Try

    End Function

    ''' <summary>
    ''' 前タブからのコントロール情報を所得してから呼び出し
    ''' </summary>
    ''' <param name="isCancel">キャンセルかどうか</param>
    ''' <remarks>引数の内容によってはキャンセルする事ができる</remarks>
    Public Overrides Sub PageCloseAfter(ByVal isCancel As Boolean)

        'キャンセルだった場合F7を有効にする
        If isCancel = True Then
            SetF7KeyEnable()
            ' The base PageCloseAfter is called only on cancel. When isCancel is False this
            ' override does nothing at all.
            MyBase.PageCloseAfter(isCancel)
        End If

    End Sub
    Protected Overrides Function PageCheck() As Boolean

        'エラーチェック
        ' The base check returns True on an error, this page False: an error keeps the page.
        If MyBase.PageCheck() Then
            ' Base errors return False at once, before the date fields are cleared or any message
            ' is looked up.
            Return False
        End If

        ' メッセージクラス初期化
        Dim msgInfo As New MessageInfoData
        ' A message is fetched only when a check fails, and each GetMessageInfo call replaces
        ' msgInfo's initial instance.
        Dim msgLogic As New FwkMessageInfoLogicGW

        '全てのエラーをクリアする
        txtZenJigyoNendoTo.ClearError()
        ' Only the two date fields are cleared and later marked. The month fields are never marked
        ' with SetError when they fail; they only get focus.
        txtZenJigyoNendoFrom.ClearError()

        If Me.cboShikuTyoson.Items.Count = 0 Then
            ' With no municipalities in the combo the page passes at once, so the date range and
            ' every month check below are skipped.
            Return True
        Else
            If Me.cboShikuTyoson.SelectedIndex = -1 Then
                msgInfo = msgLogic.GetMessageInfo(Me.UserContext, "Hts_Err_ShichosonErr", "", "", "", "", "", "")
                UIUtil.ShowErrorMessage(msgInfo.MessageContents, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
                Return False
            End If
        End If

        'チェック対象日付が空欄ならば次の処理へ
        If txtZenJigyoNendoFrom.DBValue Is DBNull.Value Or txtZenJigyoNendoTo.DBValue Is DBNull.Value Then
            ' Both dates blank is allowed. Exactly one blank is an error that marks both fields
            ' and focuses the From field.
            If txtZenJigyoNendoFrom.DBValue Is DBNull.Value And txtZenJigyoNendoTo.DBValue Is DBNull.Value Then
            Else
                msgInfo = msgLogic.GetMessageInfo(Me.UserContext, "Hts_Err_Date", "", "", "", "", "", "")
                txtZenJigyoNendoFrom.SetError()
                txtZenJigyoNendoTo.SetError()
                UIUtil.ShowErrorMessage(msgInfo.MessageContents, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
                txtZenJigyoNendoFrom.Focus()
                Return False
            End If
            '入力されている場合はチェック
        Else
            ' Only a To value earlier than From fails, so equal values pass. The error marks both
            ' fields and focuses From, the same as the one-blank case.
            If txtZenJigyoNendoTo.Value < txtZenJigyoNendoFrom.Value Then
                txtZenJigyoNendoFrom.SetError()
                txtZenJigyoNendoTo.SetError()
                msgInfo = msgLogic.GetMessageInfo(Me.UserContext, "Hts_Err_Date", "", "", "", "", "", "")
                UIUtil.ShowErrorMessage(msgInfo.MessageContents, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
                txtZenJigyoNendoFrom.Focus()
                Return False
            End If
        End If

        If Me.cboShikuTyoson.Items.Count > 0 Then
            If Me.cboShikuTyoson.SelectedIndex = -1 Then
                msgInfo = msgLogic.GetMessageInfo(Me.UserContext, "Hts_Err_ShichosonErr", "", "", "", "", "", "")
                UIUtil.ShowErrorMessage(msgInfo.MessageContents, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
                Return False
            End If
        End If
        ' The month boxes are checked one at a time in screen order, and the first failure stops
        ' the check. Only an upper bound of 12 is enforced: 12 passes, 13 fails, and 0 is not
        ' rejected here. CInt rounds halves to even, so 12.5 becomes 12 and passes.
        If CInt(Me.txtZenJigyoNendoTsuki.Value) > 12 Then
            msgInfo = msgLogic.GetMessageInfo(Me.UserContext, "Hts_Err_MonthRangeErr", "", "", "", "", "", "")
            UIUtil.ShowErrorMessage(msgInfo.MessageContents, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
            Me.txtZenJigyoNendoTsuki.Focus()
            Return False
        End If
        If CInt(Me.txtJimushoTsukisu.Value) > 12 Then
            msgInfo = msgLogic.GetMessageInfo(Me.UserContext, "Hts_Err_MonthRangeErr", "", "", "", "", "", "")
            UIUtil.ShowErrorMessage(msgInfo.MessageContents, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
            Me.txtJimushoTsukisu.Focus()
            Return False
        End If
        If CInt(Me.txtShiteiTsukisu1.Value) > 12 Then
            msgInfo = msgLogic.GetMessageInfo(Me.UserContext, "Hts_Err_MonthRangeErr", "", "", "", "", "", "")
            UIUtil.ShowErrorMessage(msgInfo.MessageContents, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
            Me.txtShiteiTsukisu1.Focus()
            Return False
        End If
        If CInt(Me.txtShiteiTsukisu2.Value) > 12 Then
            msgInfo = msgLogic.GetMessageInfo(Me.UserContext, "Hts_Err_MonthRangeErr", "", "", "", "", "", "")
            UIUtil.ShowErrorMessage(msgInfo.MessageContents, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
            Me.txtShiteiTsukisu2.Focus()
            Return False
        End If
        If CInt(Me.txtShiteiTsukisu3.Value) > 12 Then
            msgInfo = msgLogic.GetMessageInfo(Me.UserContext, "Hts_Err_MonthRangeErr", "", "", "", "", "", "")
            UIUtil.ShowErrorMessage(msgInfo.MessageContents, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
            Me.txtShiteiTsukisu3.Focus()
            Return False
        End If
        If CInt(Me.txtShiteiTsukisu4.Value) > 12 Then
            msgInfo = msgLogic.GetMessageInfo(Me.UserContext, "Hts_Err_MonthRangeErr", "", "", "", "", "", "")
            UIUtil.ShowErrorMessage(msgInfo.MessageContents, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
            Me.txtShiteiTsukisu4.Focus()
            Return False
        End If
        If CInt(Me.txtShiteiTsukisu5.Value) > 12 Then
            msgInfo = msgLogic.GetMessageInfo(Me.UserContext, "Hts_Err_MonthRangeErr", "", "", "", "", "", "")
            UIUtil.ShowErrorMessage(msgInfo.MessageContents, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
            Me.txtShiteiTsukisu5.Focus()
            Return False
        End If
        If CInt(Me.txtShiteiTsukisu6.Value) > 12 Then
            msgInfo = msgLogic.GetMessageInfo(Me.UserContext, "Hts_Err_MonthRangeErr", "", "", "", "", "", "")
            UIUtil.ShowErrorMessage(msgInfo.MessageContents, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
            Me.txtShiteiTsukisu6.Focus()
            Return False
        End If
        If CInt(Me.txtShiteiTsukisu7.Value) > 12 Then
            msgInfo = msgLogic.GetMessageInfo(Me.UserContext, "Hts_Err_MonthRangeErr", "", "", "", "", "", "")
            UIUtil.ShowErrorMessage(msgInfo.MessageContents, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
            Me.txtShiteiTsukisu7.Focus()
            Return False
        End If
        If CInt(Me.txtShiteiTsukisu8.Value) > 12 Then
            msgInfo = msgLogic.GetMessageInfo(Me.UserContext, "Hts_Err_MonthRangeErr", "", "", "", "", "", "")
            UIUtil.ShowErrorMessage(msgInfo.MessageContents, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
            Me.txtShiteiTsukisu8.Focus()
            Return False
        End If
        If CInt(Me.txtShiteiTsukisu9.Value) > 12 Then
            msgInfo = msgLogic.GetMessageInfo(Me.UserContext, "Hts_Err_MonthRangeErr", "", "", "", "", "", "")
            UIUtil.ShowErrorMessage(msgInfo.MessageContents, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
            Me.txtShiteiTsukisu9.Focus()
            Return False
        End If
        ' True means every check passed, which lets PageBeforeSelect go on to PageSave.
        Return True


    End Function

#Region "DBへのデータの保存"

    ''' <summary>
    ''' DBへのデータの保存
    ''' </summary>
    Protected Overrides Function PageSave() As Boolean


        ' The main table is read from the same shared dataset that SetHtsC20x03Meisai reads its
        ' detail rows from.
        Dim dtMainData As HtsC20x03Data.M_HtsC20x03DataTable = _
            Me.HtsShinkokushoYoteiInputData.HtsC20x03Data.M_HtsC20x03

        'メインテーブルに１件も無い場合は保存しない
        If dtMainData.Rows.Count = 0 Then
            ' With no main row, nothing is written and CalcClass does not run.
            Return False
        End If


        ' 市区町村の選択
        If cboShikuTyoson.SelectedIndex = -1 Then
            ' Without a selected municipality the save is skipped as well, before either table is
            ' touched.
            Return False
        End If

        ' メインテーブルの更新
        UpdateData()

        ' 明細テーブルの更新
        UpdateMeisaiData()

        ' 計算処理
        CalcClass(False)

        ' True is returned once the main update, the detail update and CalcClass(False) have run
        ' in that order. The calculation therefore always runs after both tables have been
        ' updated.
        Return True

    End Function

#End Region
End Class

' Drives part of a tax form page: it opens a submission-destination guide, backs up data on the
' parent form, disables several labels, and shows or hides address controls by fiscal-year start
' and the address output kind. Two handlers move data between screen and data: the address
' correction button calls GetData, opens a modal dialog, and calls SetData(False) on OK. A change
' to cboYokukiTyukanShinkokuYohi calls CalcBeppyoHtsC20. The guide and visibility logic read
' ShinkokushoInputData, UserContext, TaxCategoryCode and selectedTodoufukenCode.
Imports Jalnorex.Pap05.Common.UI
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library.Context
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Hts.ServiceModels2025
Imports Jalnorex.Pap05.Common.ServiceModels
Imports Jalnorex.Pap05.Common2.ServiceModels
Imports Jalnorex.Pap05.Common2.Data

Partial Public Class frmHtsC20
    Inherits frmHtsTreePageBase

#Region " 定数フィールド "

    'ドロップダウンリスト_税目区分
#End Region

#Region " 構造体 "
    Private Structure nowShikutyousonCode

        Public EditRow As Int32
        Public Code As String
        Public Name As String
        Public KenName As String

    End Structure

    Private Structure teishutsusakiType
        Dim chihoKokyoCode As String
        Dim zeimuJimushoCode As String
    End Structure

    ''' <summary>
    ''' 都道府県情報を格納する為の型
    ''' </summary>
    ''' <remarks></remarks>
    Public Structure ToDoFuKenType
        ''' <summary>都道府県コード</summary>
        Public Code As String
        ''' <summary>都道府県名</summary>
        Public Name As String
        ''' <summary>都道府県が本社かを表すフラグ</summary>
        Public HonsyaFlg As Boolean
        ''' <summary>都道府県の所在地</summary>
        Public Address As String
        ''' <summary>都道府県の電話番号</summary>
        Public Tel As String
    End Structure

#End Region

    ''' <summary>
    ''' 提出先ガイドを表示する
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetEltaxTeishutsusakiGuideData()
        Dim guide As New GuideResultData
        ' The guide rows come from the eltax taxpayer tax-item info, the tax office data,
        ' TaxCategoryCode and the currently selected selectedTodoufukenCode.
        guide.GuideView = HtsGuideObserver.CreateEltaxTeishutsusakiGuideData(ShinkokushoInputData.DssELtaxNozeishaZeimokuInfo, _
                                                                             ShinkokushoInputData.DssELtaxZeimuJimushoData, _
                                                                             TaxCategoryCode, selectedTodoufukenCode)

        ' A non-blank RiyoshaID with exactly one guide row shows a message and returns focus to
        ' txtSeiriNo instead of opening the guide. Zero rows, several rows, or a blank ID all open
        ' the guide. M_CmmKomonsakiInfo must hold at least one entry, or indexing (0) throws.
        If Trim(ShinkokushoInputData.CmmKomonsakiInfoData.M_CmmKomonsakiInfo(0).RiyoshaID) <> "" AndAlso guide.GuideView.Tables(0).Rows.Count = 1 Then
            Call Jalnorex.Pap05.Framework.UI.UIUtil.ShowMessage(UserContext, "Hts_Inf_DenTeishutsusaki", "", "", "", "", "", "")
            With txtSeiriNo
                .Focus()
                .SelectAll()
            End With
        Else
            guiTeishutsusakiObserver.ShowGuide(guide)
        End If
    End Sub

    ''' <summary>
    ''' 登録時と税率変更チェック時の更新データを取得する
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub UpdateZeiritsuChangeCheckData()
        ' DirectCast throws InvalidCastException if this page is hosted by any form other than
        ' frmHtsShinkokushoInput.
        DirectCast(Me.ParentForm, frmHtsShinkokushoInput).BackupC20Data()  '税率変更チェック用のデータを取得
    End Sub

    Private Sub SetEnabled()
        ' Each of the four labels is disabled but keeps the Normal text state.
        Call UIUtil.SetEnable(lblTaishokuNenkinHojinzeigaku, False, UIUtil.TextState.Normal)
        Call UIUtil.SetEnable(lblNo4, False, UIUtil.TextState.Normal)
        Call UIUtil.SetEnable(lblZeigakuKojoCyokaGaku, False, UIUtil.TextState.Normal)
        Call UIUtil.SetEnable(lblZeigakuKojoCyokaGakuNo, False, UIUtil.TextState.Normal)
    End Sub

    ''' <summary>
    ''' 所在地表示項目の表示制御
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetVisible()

        ' The new layout applies when the fiscal year starts on or after 2025/04/01. A start of
        ' 2025/04/01 takes this branch, while a start of 2025/03/31 falls to the older layout
        ' below.
        If (DateValue("2025/04/01") <= UserContext.Komonsaki.FromJigyoNendo) Then
            ' AndAlso keeps index (0) from running on an empty list. An empty list falls through
            ' to the Else branch.
            If (0 < ShinkokushoInputData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo.Count) AndAlso _
                (ShinkokushoInputData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo(0).AddressOutputKbn = "0") Then
                btnShozichiTeisei.Visible = True                    '所在地訂正ボタン
                txtHojinNozeichiAddress2.Visible = True             '所在地フリガナ

                txtShozaiti1.Visible = False                        '所在地フリガナ(上段) ※令和7年度(2025年度)改修にて廃止
                txtShozaiti2.Visible = False                        '所在地フリガナ(下段) ※令和7年度(2025年度)改修にて廃止

                '所在地印字区分が入力の場合は連続印字設定にする（入力でも強制的に連続印字にする）
                txtTelNo1.ReadOnlyAll = True                        '納税義務者の事務所、事業所又は住所地の電話番号
                ' The phone field is fully read-only here, so overwrite input is turned off with
                ' it.
                txtTelNo1.UseOverWrite = False
            Else
                btnShozichiTeisei.Visible = False                   '所在地訂正ボタン
                txtHojinNozeichiAddress2.Visible = False           '所在地フリガナ

                txtShozaiti1.Visible = True                         '所在地フリガナ(上段) ※令和7年度(2025年度)改修にて廃止
                txtShozaiti2.Visible = True                         '所在地フリガナ(下段) ※令和7年度(2025年度)改修にて廃止

                '所在地印字区分が入力以外の場合は上書き入力にする
                txtTelNo1.ReadOnlyAll = False                       '納税義務者の事務所、事業所又は住所地の電話番号
                txtTelNo1.UseOverWrite = True
            End If

        Else                                                        '令和7年度(2025年度)より前の場合
            ' For years before the cutoff, the settings match the non-"0" branch above.
            btnShozichiTeisei.Visible = False                       '所在地訂正ボタン
            txtHojinNozeichiAddress2.Visible = False           '所在地フリガナ

            txtShozaiti1.Visible = True                             '所在地フリガナ(上段) ※令和7年度(2025年度)改修にて廃止
            txtShozaiti2.Visible = True                             '所在地フリガナ(下段) ※令和7年度(2025年度)改修にて廃止

            '所在地印字区分が入力以外の場合は上書き入力にする
            txtTelNo1.ReadOnlyAll = False                       '納税義務者の事務所、事業所又は住所地の電話番号
            txtTelNo1.UseOverWrite = True
        End If

    End Sub

    ''' <summary>
    ''' 所在地訂正ボタン押下
    ''' </summary>
    Private Sub btnShozichiTeisei_Click() Handles btnShozichiTeisei.Click
        ' Any failure while copying, showing the dialog or reloading is reported through
        ' HtsCommon.GetErrorMessage instead of propagating.
        Try

            'ヘッダ情報をデータにコピー
            Call Me.GetData()

            'モーダル表示
            Using frm As New frmHtsShozichiHenko2

                ' GetData runs first so the dialog works from the current screen values. On OK,
                ' SetData(False) refreshes the controls, and on Cancel the screen is left as it
                ' was. The Using block disposes the dialog afterwards.
                frm.CmmKomonsakiInfoData = Me.ShinkokushoInputData.CmmKomonsakiInfoData
                frm.HtsChihoBasicInfoData = Me.ShinkokushoInputData.HtsChihoBasicInfoData

                If FormController.Instance.ShowDialog(frm, TreeBase, Nothing) = Windows.Forms.DialogResult.OK Then
                    Call Me.SetData(False)
                End If

            End Using

        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub cboYokukiTyukanShinkokuYohi_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboYokukiTyukanShinkokuYohi.SelectedIndexChanged
        Try
            ' The recalculation is skipped while IsSettingData is True, so filling the screen
            ' programmatically does not trigger it.
            If Me.IsSettingData = False Then
                If Me.cboYokukiTyukanShinkokuYohi.Modified = True Then

                    CalcBeppyoHtsC20()

                    ' Modified is cleared after recalculating, so a later change event without a
                    ' new edit does not recalculate again.
                    Me.cboYokukiTyukanShinkokuYohi.Modified = False

                End If
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

End Class

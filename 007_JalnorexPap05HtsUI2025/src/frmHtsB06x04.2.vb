' Handles moving into and out of a page hosted in a tree-page form, for the 別表六(十四) input data.
' Before leaving, PageBeforeSelect calls PageSave, which reads the controls into the shared input
' data with GetData and then recalculates with CalcControl, in that order. On entry,
' PageAfterSelect calculates every item, rebuilds and refills the sheet, and resets scrolling and
' focus. Tab or Enter on either exchange-rate option button jumps straight to the detail sheet.
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.Utility
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Framework.UI.ServiceGateway
Imports Jalnorex.Pap05.Framework.Data.OrganizationSetting
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025
Imports Jalnorex.Pap05.Hts.UI2025.HtsCommon

''' <summary>画面処理クラス:別表六(十四)</summary>
Partial Public Class frmHtsB06x04
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase

    ''' <summary>別表六(十四)入力データアクセスオブジェクト</summary>
    Private ReadOnly Property ShinkokushoInputData() As HtsShinkokushoInputData
        Get
            ' CType returns Nothing when HtsData is Nothing, which PageAfterSelect checks for, but
            ' it throws if the object is of another type.
            Return CType(MyBase.HtsData, HtsShinkokushoInputData)
        End Get
    End Property

    ''' <summary>ページ移動前処理</summary>
    ''' <remarks>
    ''' 他のページが選択される前に呼び出されます
    ''' </remarks>
    Protected Overrides Function PageBeforeSelect() As Boolean
        Try

            ' ムーブしない判断
            If MyBase.PageCheck() Then
                ' A True from PageCheck keeps the current page and skips saving. Every other path
                ' ends without a Return, so it yields False by default, and an exception is
                ' reported rather than rethrown.
                Return True
            End If

            PageSave()
            ' 日付項目のエラー解除
            DateClearErrorBySheet(True, shtMeisai.ActivePosition)
            ' F9 stays disabled while leaving, and PageAfterSelect enables it again only after the
            ' page has been rebuilt.
            SetF9KeyDisable()
        Catch ex As Exception
            UIUtil.ShowErrorMessage(GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Function

    ''' <summary>画面再表示処理</summary>
    ''' <remarks>
    ''' PageBeforeEnter実行後に呼ばれます。
    ''' 内部のコントロールのデータ状態のみ更新が必要な場合は、
    ''' こちらのメソッドをオーバーライドしてください。
    ''' </remarks>
    Protected Overrides Sub PageAfterSelect()
        ' The calculation runs before InitializeSheet and SetData, so the sheet is built and
        ' filled from values that have already been computed.
        Try
            ' シート制御
            If ShinkokushoInputData IsNot Nothing Then

                '計算処理(計算可能項目を全て計算します。)
                HtsCommon.CalcHtsAllNoLimitCheck(UserContext, ShinkokushoInputData)

                '初期設定(シートの行制御と項目の保護をコントロールします)
                InitializeSheet()

                'データセット(データを1シートに展開しコントロールにセットします)
                SetData()
            End If

            ' スクロールバー中央値と最大値の取得
            If (m_ScrollMidValue = -1 And m_ScrollMaxValue = -1) Then
                ' スクロールバー中央値の取得
                m_ScrollMidValue = pnlMain.VerticalScroll.LargeChange
                ' スクロールバー最大値の取得
                m_ScrollMaxValue = pnlMain.VerticalScroll.Maximum + 1 - pnlMain.VerticalScroll.LargeChange
            End If

            '画面最上部にスクロール
            pnlMain.AutoScrollPosition = New Point(pnlMain.AutoScrollPosition.X, pnlMain.VerticalScroll.Minimum)
            shtMeisai.Select()
            ' This is the same cell (8, 1) that ProcessDialogKey targets, so both paths land on
            ' one detail cell.
            shtMeisai.ActivePosition = New GrapeCity.Win.ElTabelle.Position(8, 1)

            'フォーカスを設定
            If optYenExchangeRateKbn0.Checked Then
                ' Focus ends on whichever exchange-rate option is checked; the sheet selection
                ' above only presets its active cell.
                optYenExchangeRateKbn0.Select()
            Else
                optYenExchangeRateKbn1.Select()
            End If

            SetF9KeyEnable()
        Catch ex As Exception
            UIUtil.ShowErrorMessage(GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>画面保存処理</summary>
    ''' <remarks>
    ''' 画面保存時に呼ばれます
    ''' </remarks>
    Protected Overrides Function PageSave() As Boolean

        '画面データ取得
        GetData(True)

        '全体の計算処理
        CalcControl()

    End Function

    ''' <summary>為替換算方法でTab・Enterキー押下時に明細へ移動するため上書く</summary>
    Protected Overrides Function ProcessDialogKey(ByVal keyData As System.Windows.Forms.Keys) As Boolean

        ' keyData carries modifier bits, so Shift+Tab (Keys.Tab Or Keys.Shift) does not equal
        ' Keys.Tab and falls through to the base handler.
        If ActiveControl Is optYenExchangeRateKbn0 Or _
           ActiveControl Is optYenExchangeRateKbn1 Then
            '為替換算方法から明細へ移動
            If keyData = Keys.Tab Or _
               keyData = Keys.Enter Then

                shtMeisai.ActivePosition = New GrapeCity.Win.ElTabelle.Position(8, 1)

                shtMeisai.Focus()

                ' Returning True marks the key as handled, so the base class does not move focus a
                ' second time.
                Return True

            Else
                Return MyBase.ProcessDialogKey(keyData)
            End If
        End If

        Return MyBase.ProcessDialogKey(keyData)
    End Function


End Class

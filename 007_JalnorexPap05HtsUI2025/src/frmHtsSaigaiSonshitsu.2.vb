' When the page is selected, the input data is recalculated, the sheets are reset and filled
' (SaigaiSonshitsuMeisai first, then SaigaiSonshitsu), the detail sheet gets focus, and F9
' availability is set.
Imports GrapeCity.Win.ElTabelle
Imports Jalnorex.Pap05.Hts.UI2025.HtsCommon
Imports Jalnorex.Pap05.Framework.UI.UIUtil
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025


Partial Public Class frmHtsSaigaiSonshitsu
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase

#Region " 固有変数定義部 "

    'HTS申告書入力データを取得
    Private ReadOnly Property ShinkokushoInputData() As HtsShinkokushoInputData
        Get
            ' DirectCast throws if HtsData holds a different type, so this page needs
            ' HtsShinkokushoInputData.
            Return DirectCast(HtsData, HtsShinkokushoInputData)
        End Get
    End Property

#End Region

#Region " 共通処理部 "

    ''' <summary>
    ''' ページ選択後処理処理
    ''' </summary>
    Protected Overrides Sub PageAfterSelect()
        ' Any failure in these steps is reported as an error message instead of propagating.
        Try
            '全項目を再計算
            CalcHtsAllNoLimitCheck(UserContext, ShinkokushoInputData)

            '初期化処理
            InitializeSheet()

            '画面データ表示
            SetDataSaigaiSonshitsuMeisai()
            SetDataSaigaiSonshitsu()

            ' Scroll to the origin before setting the active cell so the detail sheet opens at its
            ' start.
            shtSaigaiSonshitsuMeisai.TopLeft = New Position(0, 0)
            shtSaigaiSonshitsuMeisai.ActivePosition = New Position(2, 0)
            shtSaigaiSonshitsuMeisai.Focus()

            'F9キーの使用可否制御
            SetF9KeyEnable()

        Catch ex As Exception
            ShowErrorMessage(GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

End Class

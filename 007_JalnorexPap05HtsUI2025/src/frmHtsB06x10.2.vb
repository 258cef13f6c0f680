' Page logic for the frmHtsB06x10 tree page, reading and writing sections of the shared input
' object exposed as HtsData. On selection, PageAfterSelect enables function buttons, runs the
' all-section calculation and fills the controls with SetData. On leaving, PageBeforeSelect checks
' the page, then saves through GetData and CalcControl and disables F9. Load disables eight
' controls for later fiscal years, and edits to four numeric editors trigger CalcBeppyo.
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.UI2025.HtsCommon
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025

Partial Public Class frmHtsB06x10
    Inherits frmHtsTreePageBase

    '-------------------------------------------------------------------------------
    '   DATA
    '-------------------------------------------------------------------------------

#Region "DATA"

    ''' <summary>
    ''' The section properties below all read through this one, so they throw a
    ''' NullReferenceException when HtsData is Nothing; PageSave and PageAfterSelect test for
    ''' Nothing first.
    ''' </summary>
    Private ReadOnly Property ShinkokushoInputData() As HtsShinkokushoInputData
        Get
            Return HtsData
        End Get
    End Property

    ''' <summary>
    ''' Setters replace the whole section object on the shared input data rather than copying fields
    ''' into it.
    ''' </summary>
    Private Property BasicInfoData() As HtsBasicInfoData
        Get
            Return ShinkokushoInputData.HtsBasicInfoData
        End Get
        Set(value As HtsBasicInfoData)
            ShinkokushoInputData.HtsBasicInfoData = value
        End Set
    End Property

    Private Property B06x09Data() As HtsB06x09Data
        Get
            Return ShinkokushoInputData.HtsB06x09Data
        End Get
        Set(value As HtsB06x09Data)
            ShinkokushoInputData.HtsB06x09Data = value
        End Set
    End Property

    Private Property B06x10Data() As HtsB06x10Data
        Get
            Return ShinkokushoInputData.HtsB06x10Data
        End Get
        Set(value As HtsB06x10Data)
            ShinkokushoInputData.HtsB06x10Data = value
        End Set
    End Property

#End Region

#Region "EVENT"

    'ページ更新
    Protected Overrides Function PageSave() As Boolean

        Try

            If ShinkokushoInputData Is Nothing = False Then

                '項目をセット
                GetData()

                'コントロールの計算
                CalcControl()

            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex))
        End Try

    End Function

    'ページチェック
    Protected Overrides Function PageCheck() As Boolean

        ' Returns True only when the base check does; otherwise the function ends without a Return
        ' and yields False, which lets PageBeforeSelect go on to save.
        If MyBase.PageCheck() = True Then
            Return True
        End If

    End Function

    'ページ遷移時
    Protected Overrides Function PageBeforeSelect() As Boolean

        Try
            'ページチェック
            If PageCheck() = True Then
                ' Returning here leaves the whole function, so the save, the F9 change and the
                ' m_SF12KeyDown handling below are all skipped.
                Return True
            End If

            'ページ情報確定
            PageSave()

            'PF9ボタン制御
            Me.SetF9KeyDisable()
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex))
        End Try

        ' This runs even if the save threw, since the catch falls through to it; a True flag is
        ' reset, so it affects only one page change.
        If m_SF12KeyDown = False Then
            'ファンクションボタンのキャンセル
            CancellationFunctionButtonKabunushi()
        Else
            m_SF12KeyDown = False
        End If

    End Function

    Protected Overrides Sub PageAfterSelect()

        Try
            '実行可能ボタン確立
            EstablishFunctionButtonKabunushi()

            If ShinkokushoInputData Is Nothing = False Then
                ' Runs before SetData, so SetData reads the input data as this call leaves it.
                HtsCommon.CalcHtsAllNoLimitCheck(UserContext, ShinkokushoInputData)

                SetData()
            End If

            'PF9ボタン制御
            Me.SetF9KeyEnable()

        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex))
        End Try

    End Sub

    'ロード処理
    Private Sub MyLoad(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '-------------------------------------------------------------------------------
        '   内部処理
        '-------------------------------------------------------------------------------
        Try
            ' Once FromJigyoNendo is on or after the parsed cutoff, the eight controls below are
            ' disabled; the test runs only at Load.
            If DateValue("2026/04/01") <= UserContext.Komonsaki.FromJigyoNendo Then
                UIUtil.SetEnable(lblKaishiJigyoNendo, False)
                UIUtil.SetEnable(lblKaishiJigyoNendo1, False)
                UIUtil.SetEnable(lblTokureiKasanRate, False)
                UIUtil.SetEnable(lblTokureiKasanRateNo, False)
                UIUtil.SetEnable(txtTokureiKasanRate, False)
                UIUtil.SetEnable(lblZeigakuKojoRateOver5Per1, False)
                UIUtil.SetEnable(lblZeigakuKojoRateOver5PerNo, False)
                UIUtil.SetEnable(lblZeigakuKojoRateOver5Per, False)
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex))
        End Try
    End Sub

    'Numeric編集の検証
    Private Sub CalcNumericEditor_Validated(sender As Object, e As EventArgs) Handles txtTokiHojinzeigaku.Validated, txtShikenKenkyuhi.Validated, txtKojoTaishoTokubetsuShikenKenkyuhiGaku.Validated, txtTokubetsuKenkyuhiIgai.Validated
        Try
            ' Only the editors listed in Handles reach this handler. Each of them must cast to
            ' JalnorexNumericEditor, or the catch shows the cast error.
            Dim numericEditor As JalnorexNumericEditor = CType(sender, JalnorexNumericEditor)

            ' Unchanged since the last calculation, so the recalculation is skipped.
            If numericEditor.Modified = False Then
                Return
            End If

            CalcBeppyo()

            ' Cleared only after CalcBeppyo succeeds; if it throws, Modified stays True and the
            ' next Validated event retries.
            numericEditor.Modified = False
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex))
        End Try
    End Sub

#End Region


End Class

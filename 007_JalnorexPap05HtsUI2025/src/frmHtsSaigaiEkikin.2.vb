' Checks and saves input when leaving this tree page, and recalculates and redisplays it when
' entering. Before leaving, a failed check keeps the user on the page; otherwise the input is
' saved and F9 is disabled. After entering, everything is recalculated without limit checks,
' shown, and F9 is enabled again with focus on txtTorikuzushiGaku.
Imports Jalnorex.Pap05.Framework.UI
Partial Public Class frmHtsSaigaiEkikin
    Inherits frmHtsTreePageBase

#Region "定数・変数"

    ''' <summary>
    ''' 申告書入力データ
    ''' </summary>
    Private ReadOnly Property ShinkokushoInputData As Jalnorex.Pap05.Hts.Data2025.HtsShinkokushoInputData
        Get
            ' DirectCast does no conversion, so if HtsData is another type this throws
            ' InvalidCastException.
            Return DirectCast(HtsData, Jalnorex.Pap05.Hts.Data2025.HtsShinkokushoInputData)
        End Get
    End Property

#End Region
    ''' <summary>
    ''' ページ遷移前に処理を実行します
    ''' </summary>
    ''' <returns>True:遷移中止 False:遷移続行</returns>
    Protected Overrides Function PageBeforeSelect() As Boolean
        Try
            '------------------------------------------------------------------------
            ' データエラーチェック
            '------------------------------------------------------------------------
            If PageCheck() = True Then
                ' Returning True stops the transition before PageSave runs, so invalid input is
                ' not saved.
                Return True
            End If

            '------------------------------------------------------------------------
            ' 入力データを取得して退避
            '------------------------------------------------------------------------
            PageSave()
            Me.SetF9KeyDisable()

        Catch ex As Exception
            ' The function then reaches its end without a Return, so it yields the default False
            ' and the transition continues.
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Function

    ''' <summary>
    ''' ページ遷移後に処理を実行します
    ''' </summary>
    Protected Overrides Sub PageAfterSelect()

        Try
            '------------------------------------------------------------------------
            ' 表示データ再計算
            '------------------------------------------------------------------------
            HtsCommon.CalcHtsAllNoLimitCheck(Me.UserContext, Me.ShinkokushoInputData)

            '------------------------------------------------------------------------
            ' データ設定
            '------------------------------------------------------------------------
            SetData(True)

            Me.SetF9KeyEnable()
            txtTorikuzushiGaku.Select()

        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try

    End Sub

End Class

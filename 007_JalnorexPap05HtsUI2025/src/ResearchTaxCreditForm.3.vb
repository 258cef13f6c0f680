' A tab page for one schedule of the in-progress return, hooked into the base tree page's select
' and leave cycle. On arrival, PageAfterSelect recalculates the whole return through HtsCommon and
' loads the controls with SetData. On leaving, PageBeforeSelect runs PageCheck, and only when that
' finds no error does PageSave read the controls back with GetData and recalculate with
' CalcControl. The typed properties read and write straight into the shared HtsData object, and
' each step shows errors in a message box.
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Hts.Data2025

Partial Public Class frmHtsB06x09
    Inherits frmHtsTreePageBase

#Region "クラス変数"

#End Region

#Region "プロパティ"

    ''' <summary>
    ''' 進行中の申告書データを取得する
    ''' </summary>
    Private ReadOnly Property ShinkokushoInputData() As HtsShinkokushoInputData
        Get
            ' CType passes Nothing through as Nothing, but raises InvalidCastException if HtsData
            ' holds another type.
            Return CType(HtsData, HtsShinkokushoInputData)
        End Get
    End Property

    ''' <summary>
    ''' 基本情報データを取得する
    ''' </summary>
    Private Property BasicInfoData() As HtsBasicInfoData
        Get
            ' Reached through ShinkokushoInputData, so this fails when HtsData is Nothing; callers
            ' check for Nothing before using these properties.
            Return ShinkokushoInputData.HtsBasicInfoData
        End Get
        Set(ByVal value As HtsBasicInfoData)
            ShinkokushoInputData.HtsBasicInfoData = value
        End Set
    End Property

    ''' <summary>
    ''' 進行中の別表データを取得する
    ''' </summary>
    Private Property BeppyoData() As HtsB06x09Data
        Get
            Return ShinkokushoInputData.HtsB06x09Data
        End Get
        Set(ByVal value As HtsB06x09Data)
            ShinkokushoInputData.HtsB06x09Data = value
        End Set
    End Property

#End Region

#Region "申告書固有のメソッドのオーバーライド"

    ''' <summary>
    ''' ページが変更されるときの処理
    ''' </summary>
    Protected Overrides Function PageSave() As Boolean
        Try

            'Nothing防止
            If ShinkokushoInputData Is Nothing Then
                ' Exit Try skips GetData and CalcControl, so an absent return is left untouched.
                Exit Try
            End If

            'データを一括取得
            GetData()
            '再計算
            CalcControl()


        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        End Try

    End Function

    ''' <summary>
    ''' ページチェック
    ''' </summary>
    Protected Overrides Function PageCheck() As Boolean
        ' True from the base check means an input error was found; this override adds no checks of
        ' its own.
        If MyBase.PageCheck() Then
            Return True
        End If
        Return False
    End Function

    ''' <summary>
    ''' タブが選択された時に呼ばれる関数
    ''' </summary>
    Protected Overrides Function PageBeforeSelect() As Boolean

        Try
            'ページインプットチェック
            If Me.PageCheck() Then
                'エラー有り
                Return True
            Else
                'エラーなし
                Me.PageSave()

                'F9ボタンを使用不可にする
                SetF9KeyDisable()
            End If


        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

        ' When the flag is not set, CancellationFunctionButtonKabunushi runs as the tab is left;
        ' when it is set, it is only cleared, so it affects just this one leave.
        If m_SF12KeyDown = False Then
            CancellationFunctionButtonKabunushi()
        Else
            m_SF12KeyDown = False
        End If

    End Function

    ''' <summary>
    ''' タブの処理が落ち着いた後に呼ばれる処理
    ''' </summary>
    Protected Overrides Sub PageAfterSelect()



        Try
            ' Runs before the Nothing check, so the buttons are set up even without return data.
            EstablishFunctionButtonKabunushi()

            'Nothing防止
            If ShinkokushoInputData IsNot Nothing Then

                '計算ロジックのコード対応元へ
                HtsCommon.CalcHtsAllNoLimitCheck(Me.UserContext, ShinkokushoInputData)

                ' SetData comes after the full recalculation, so the controls show the
                ' recalculated values.
                SetData()
            End If
            'F9ボタンを使用可にする
            SetF9KeyEnable()

        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try


    End Sub

#End Region

End Class

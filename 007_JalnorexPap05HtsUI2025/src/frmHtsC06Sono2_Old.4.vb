' Runs one page of a tree-based filing input form. On entry it fills the prefecture combo,
' recalculates every pattern, refreshes the tax-rate change data, and fills missing eLTAX codes
' from a guide lookup. On leaving, it checks the page, disables functions, saves screen values and
' then recalculates, and closes the parent form's tax-rate display. While the eLTAX guide's target
' control has focus, ProcessDialogKey passes Enter and Tab to the guide observer instead of moving
' focus.
#Region "Imports"

Option Explicit On


Imports GrapeCity.Win.BaseGrid
Imports GrapeCity.Win.Schedule
Imports Gsk.Report.Engine
Imports Jalnorex
Imports Jalnorex.Pap05.Framework
Imports Jalnorex.Pap05.Framework.Attribute
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Framework.Report

Imports ScreenIf.CellNames_C06Sono2

Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025

#End Region

Partial Public Class frmHtsC06Sono2_Old
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase


#Region "Properties"
    ''' <summary>
    ''' Exposes HtsData as filing input data; page methods test it for Nothing before using it.
    ''' </summary>
    Private ReadOnly Property ShinkokushoInputData() As HtsShinkokushoInputData
        Get
            Return Me.HtsData
        End Get
    End Property
#End Region


#Region "Page関連"

#Region "PageAfterSelect"

    Protected Overrides Sub PageAfterSelect()
        Try
            ' Marks that entry processing is running; it is cleared at the end of the Try block.
            Me.isPageAfterSelect = True
            '都道府県のセット
            SetcboToDoFuKen()

            '親フォームの税率表示を閉じる
            CType(Me.ParentForm, frmHtsShinkokushoInput).CloseChildZeiritsuHyoji(False)
            ' Recalculation and eLTAX code setup need both the input data and its C06Sono2 data;
            ' without them only the focus and F9 steps run.
            If ShinkokushoInputData IsNot Nothing AndAlso ShinkokushoInputData.HtsC06Sono2Data IsNot Nothing Then

                'すべてのパターンを再計算する。
                '計算前チェックと計算のみなので普通はエラーは起きないです。
                'エラーが起きた場合はシステムエラーになります。
                HtsCommon.CalcHtsAllNoLimitCheck(Me.UserContext, Me.ShinkokushoInputData)

                '税率変更チェック用データを更新する
                UpdateZeiritsuChangeCheckData()

                ' 明細変換コントローラのセット
                Me.EnabledFunction()

                'E-TAX地方公共団体コード・E-TAX事務所等コードの設定
                If Me.ShinkokushoInputData.HtsC06Sono2Data.M_HtsC06Sono2.Count > 0 Then
                    With Me.ShinkokushoInputData.HtsC06Sono2Data
                        '合計の1行のみ
                        For i As Integer = 0 To .M_HtsC06Sono2.Count - 1
                            '両方nullで来ることは保証する？？？
                            If .M_HtsC06Sono2(i).IsEltaxChihoKokyoCodeNull OrElse .M_HtsC06Sono2(i).IsEltaxZeimuJimushoCodeNull Then
                                '非表示ガイドを取得。
                                Dim guide As New GuideResultData()
                                ' The lookup uses the taxpayer tax-item info, the eLTAX office
                                ' data, the tax kind and the row's prefecture code.
                                guide.GuideView = HtsGuideObserver.CreateEltaxTeishutsusakiGuideData(Me.ShinkokushoInputData.DssELtaxNozeishaZeimokuInfo,
                                                                                                     Me.ShinkokushoInputData.DssELtaxZeimuJimushoData,
                                                                                                     Me.ZeimokuKbn,
                                                                                                     .M_HtsC06Sono2(i).TodofukenCode)

                                ' Both codes are taken from row index 1 only when exactly two rows
                                ' come back; with any other count the null codes stay as they are.
                                If guide.GuideView.Tables(0).Rows.Count = 2 Then
                                    '2行出た場合のみ。0または1行の時は紐づけてないので何もしない。
                                    .M_HtsC06Sono2(i).NEltaxChihoKokyoCode = guide.GuideView.Tables(0).Rows(1)("Code")
                                    .M_HtsC06Sono2(i).NEltaxZeimuJimushoCode = guide.GuideView.Tables(0).Rows(1)("NarrowCode")
                                End If
                            End If
                        Next
                    End With
                End If

                '地方公共団体をセットする
                If ShinkokushoInputData.HtsJigyoshoInfoData.M_HtsJigyoshoInfo.Count <> 0 AndAlso Me.cboToDoFuKen.Items.Count <> 0 Then
                    ' Index 0 is selected only when business-site rows and combo items both exist,
                    ' so the index is always valid.
                    Me.cboToDoFuKen.SelectedIndex = 0
                End If

            End If

            Me.txtHeadSeiri.Select()

            ' F9 is enabled on entry and disabled again when the page is left.
            SetF9KeyEnable()

            Me.isPageAfterSelect = False

        Catch ex As Exception
            Dim errMessage As String = ex.Message
            ' The error is shown and swallowed, so page entry does not rethrow.
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(errMessage, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

#End Region

#Region "PageBeforeSelect"

    ''' <summary>
    ''' Leaving the page checks, disables functions and saves in that order; a failed check keeps
    ''' the page, an exception is shown but does not stop the page change.
    ''' </summary>
    Protected Overrides Function PageBeforeSelect() As Boolean
        ' A True from PageCheck returns True at once, so no function disabling, saving or closing
        ' of the tax-rate display happens.
        Try

            'エラーリスト情報をセットする
            If PageCheck() Then Return True
            'ファンクション制御
            DisabledFunction()
            '画面→データ
            PageSave()
            SetF9KeyDisable()

            '親フォームの税率表示を閉じる
            CType(Me.ParentForm, frmHtsShinkokushoInput).CloseChildZeiritsuHyoji(True)

        Catch ex As Exception
            Dim errMessage As String = ex.Message
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(errMessage, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Function

#End Region

#Region "PageSave"

    ''' <summary>
    ''' GetData copies screen values into the data first, so CalcControlHtsC06Sono2 calculates from
    ''' what was just entered; with no Return statement the function yields False.
    ''' </summary>
    Protected Overrides Function PageSave() As Boolean

        'キーを保持し、データソースに値を設定
        If ShinkokushoInputData IsNot Nothing Then

            GetData()
            CalcControlHtsC06Sono2()

        End If
    End Function

#End Region

#Region "PageCheck"

    Protected Overrides Function PageCheck() As Boolean

        ' Base checks run first, and any error they report ends the check before the prefecture
        ' test.
        If MyBase.PageCheck() Then
            Return True
        End If

        Dim ret As Boolean = False

        '都道府県チェック
        If Me.cboToDoFuKen.Items.Count > 0 Then
            ' A blank or whitespace-only prefecture is an error only when the combo has items; an
            ' empty combo passes.
            If Trim(Me.cboToDoFuKen.Text) = "" Then
                HtsCommon.ShowGetErrorMessage(MyBase.UserContext, "Hts_Err_TodofukenErr")
                Return True
            End If
        End If

        ' No other check sets this, so reaching here always means no error.
        Return ret
    End Function

#End Region

    Public Overrides Sub PageCloseAfter(ByVal isCancel As Boolean)
        ' Functions are re-enabled and base handling runs only on cancel; a normal close does
        ' nothing here.
        If isCancel Then
            EnabledFunction()
            MyBase.PageCloseAfter(isCancel)
        End If
    End Sub

#End Region

#Region "オーバーライド"
    Protected Overrides Function ProcessDialogKey(ByVal keyData As System.Windows.Forms.Keys) As Boolean

        ' EnterキーまたはTabキーが押されたときは拡張Guideのフォーカスイン処理を行わない
        If guiEltaxTeishutsusaki IsNot Nothing AndAlso guiEltaxTeishutsusaki.TargetControl IsNot Nothing Then

            ' While the guide's target control is active, every key returns False without base
            ' processing; Enter or Tab, and their Shift forms, are first passed to the observer,
            ' which takes over the move.
            If guiEltaxTeishutsusaki.TargetControl Is Me.ActiveControl Then
                If keyData = Keys.Return OrElse keyData = Keys.Tab Then
                    Me.guiTeishutsusakiObserver.Notify(HtsGuideObserver.NotifyShurui.EnterOrTabKeyDown)
                ElseIf keyData = (Keys.Shift Or Keys.Enter) OrElse keyData = (Keys.Shift Or Keys.Tab) Then
                    Me.guiTeishutsusakiObserver.Notify(HtsGuideObserver.NotifyShurui.ShiftEnterOrTabKeyDown)
                End If
                Return False ' 移動を行わない
            End If
        End If

        ' Keys for any other control get the default dialog-key handling.
        Return MyBase.ProcessDialogKey(keyData)
    End Function
#End Region
End Class

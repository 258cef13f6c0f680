' Runs this form's tax calculations through an HtsB04CalcLogicGW gateway and sets the function-key
' captions and enabled states from the cell that has focus. CalcBeppyoHtsB04x01 does a full round
' trip. GetData(False) gathers screen values into ShinkokushoInputData, which goes to the gateway
' as a DataSet. The results are copied back with HtsCommon.SetCalcData, and SetData(False) redraws
' the screen. CalcControlHtsB04x01 does the same exchange but skips GetData and SetData, so only
' ShinkokushoInputData changes. The Enabled/Disabled pairs switch the same keys in opposite
' directions; EnabledFunction asks IsTenkiRow whether delete and copy may be offered.
Imports System.Windows.Forms
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports GrapeCity.Win.ElTabelle
Imports Infragistics.Win.UltraWinTree
Imports Jalnorex.Pap05.Framework.Library

Partial Public Class frmHtsB04
    Inherits frmHtsTreePageBase

#Region "Windows フォーム デザイナで必要です。"

#End Region

    '--------------------------------------------------------------------------------------------------
    '  計算処理        : 税額計算複数
    '------------------------------------------------- -------------------------------------------------
    Private Sub CalcBeppyoHtsB04x01()
        Dim logic As New Hts.UI.ServiceGateway2025.HtsB04CalcLogicGW

        ' Must run before the conversion below, so that the gateway receives the values currently
        ' on screen rather than older contents of ShinkokushoInputData.
        GetData(False)

        Dim dsRtn As New DataSet

        dsRtn = logic.CalcBeppyo(Me.UserContext, HtsCommon.ToDataSetShinkokushoData(ShinkokushoInputData))

        ' Merges the gateway's results into ShinkokushoInputData; SetData then shows them, so
        ' these two calls must stay in this order.
        HtsCommon.SetCalcData(dsRtn, ShinkokushoInputData)

        SetData(False)

        ' The returned DataSet is disposed only after SetCalcData has copied its values across.
        Call dsRtn.Dispose()
        dsRtn = Nothing
        logic = Nothing

    End Sub

    '--------------------------------------------------------------------------------------------------
    '  計算処理        : フィールドイベント
    '------------------------------------------------- -------------------------------------------------
    Private Sub CalcControlHtsB04x01()

        Dim logic As New Hts.UI.ServiceGateway2025.HtsB04CalcLogicGW
        Dim dsRtn As New DataSet

        ' No GetData or SetData here, so this works only on the values already held in
        ' ShinkokushoInputData and leaves the screen as it is.
        dsRtn = logic.CalcControl(Me.UserContext, HtsCommon.ToDataSetShinkokushoData(ShinkokushoInputData))

        HtsCommon.SetCalcData(dsRtn, ShinkokushoInputData)

        Call dsRtn.Dispose()
        dsRtn = Nothing
        logic = Nothing

    End Sub

    '========================================================================================
    '
    '               イベント処理
    '
    '========================================================================================

    ' 機能ボタン使用可能
    Private Sub EnabledFunction()
        Dim bWork As Boolean = False

        ' Only shtKasan and shtGensan are checked. With focus anywhere else, bWork stays False, so
        ' delete and copy are offered.
        If Me.ActiveControl.Name = shtKasan.Name Then
            ' The False/True flag chooses which sheet IsTenkiRow reads, matching the sheet that
            ' has focus.
            bWork = IsTenkiRow(shtKasan.ActivePosition.Row, False)
        ElseIf Me.ActiveControl.Name = shtGensan.Name Then
            bWork = IsTenkiRow(shtGensan.ActivePosition.Row, True)
        End If

        If IsNothing(UclBaseFunction) = False Then
            UclBaseFunction.F6KeyText = "行追加"
            UclBaseFunction.F6Enabled = True
            UclBaseFunction.F7KeyText = "行挿入"
            UclBaseFunction.F7Enabled = True
            UclBaseFunction.SF6KeyText = "明細前進"
            UclBaseFunction.SF6Enabled = True
            UclBaseFunction.SF7KeyText = "明細後退"
            UclBaseFunction.SF7Enabled = True
            ' For a row that IsTenkiRow flags, F8 and SF8 are not touched here, so they keep
            ' whatever caption and state they already had. F6, F7, SF6 and SF7 are set whatever
            ' the row.
            If bWork = False Then
                UclBaseFunction.F8KeyText = "行削除"
                UclBaseFunction.F8Enabled = True
                UclBaseFunction.SF8KeyText = "行複写"
                UclBaseFunction.SF8Enabled = True
            End If
        End If
    End Sub

    ' 案内用機能ボタン使用可能
    Private Sub EnabledFunctionGuide()
        If IsNothing(UclBaseFunction) = False Then
            UclBaseFunction.SF2KeyText = "案内前進"
            UclBaseFunction.SF2Enabled = True
            UclBaseFunction.SF3KeyText = "案内後退"
            UclBaseFunction.SF3Enabled = True
        End If
    End Sub

    ' 機能ボタン使用不可能
    Private Sub DisabledFunction()
        If IsNothing(UclBaseFunction) = False Then
            ' Clears both caption and enabled state for every key that EnabledFunction can set, F8
            ' and SF8 included.
            UclBaseFunction.F6KeyText = ""
            UclBaseFunction.F6Enabled = False
            UclBaseFunction.F7KeyText = ""
            UclBaseFunction.F7Enabled = False
            UclBaseFunction.F8KeyText = ""
            UclBaseFunction.F8Enabled = False
            UclBaseFunction.SF6KeyText = ""
            UclBaseFunction.SF6Enabled = False
            UclBaseFunction.SF7KeyText = ""
            UclBaseFunction.SF7Enabled = False
            UclBaseFunction.SF8KeyText = ""
            UclBaseFunction.SF8Enabled = False
        End If
    End Sub

    ' 案内用機能ボタン使用不可能
    Private Sub DisabledFunctionGuide()
        If IsNothing(UclBaseFunction) = False Then
            UclBaseFunction.SF2KeyText = ""
            UclBaseFunction.SF2Enabled = False
            UclBaseFunction.SF3KeyText = ""
            UclBaseFunction.SF3Enabled = False
        End If
    End Sub

    ' 機能ボタン使用可能
    Private Sub EnabledUwagakiFunction()
        If IsNothing(UclBaseFunction) = False Then
            UclBaseFunction.F5KeyText = "上書切替"
            UclBaseFunction.F5Enabled = True
        End If
    End Sub

    ' 機能ボタン使用不可能
    Private Sub DisabledUwagakiFunction()
        If IsNothing(UclBaseFunction) = False Then
            UclBaseFunction.F5KeyText = ""
            UclBaseFunction.F5Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' 指定行が転記行かどうかを求めます。
    ''' </summary>
    ''' <param name="row">行インデックス。</param>
    ''' <param name="KagenKbn">減算シートの場合True。</param>
    ''' <returns>転記行の場合Trueを返します。</returns>
    Private Function IsTenkiRow(ByVal row As Integer, ByVal KagenKbn As Boolean) As Boolean
        ' Column index 7 of the given row is read as a Boolean; KagenKbn only chooses between
        ' shtGensan and shtKasan. For example, row 3 on shtGensan reads Position(7, 3) of
        ' shtGensan.
        If KagenKbn Then
            Return NullReplace.NBool(HtsCommon.GetNValue(shtGensan, New Position(7, row)))
        End If

        Return NullReplace.NBool(HtsCommon.GetNValue(shtKasan, New Position(7, row)))
    End Function

    ''' <summary>
    ''' Passes each total-related label to UIUtil.SetEnable, grouped by the item each group belongs
    ''' to. The caption, number and asterisk labels of a group are handled together.
    ''' </summary>
    Private Sub SetEnabled()
        '「加算累積金額合計」関連項目 Enable属性変更
        UIUtil.SetEnable(lblTsusanKasanGaku)
        UIUtil.SetEnable(lblTsusanKasanGakuNo)
        UIUtil.SetEnable(lblTsusanKasanGakuAsterisk)
        '「減算累積金額合計」関連項目 Enable属性変更
        UIUtil.SetEnable(lblTsusanGensanGaku)
        UIUtil.SetEnable(lblTsusanGensanGakuNo)
        UIUtil.SetEnable(lblTsusanGensanGakuAsterisk)
        '「加算除外項目」関連項目 Enable属性変更
        UIUtil.SetEnable(lblTsusanKessonSonkin1)
        UIUtil.SetEnable(lblTsusanKessonSonkin2)
        UIUtil.SetEnable(lblTsusanKessonSonkinNo)
        UIUtil.SetEnable(lblTsusanKessonSonkinAsterisk)
        '「減算項目」関連項目 Enable属性変更
        UIUtil.SetEnable(lblToshoKessonKojoEkikin)
        UIUtil.SetEnable(lblToshoKessonKojoEkikinNo)
        UIUtil.SetEnable(lblToshoKessonKojoEkikinAsterisk)
    End Sub


End Class

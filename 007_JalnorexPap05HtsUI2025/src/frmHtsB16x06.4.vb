' Copies each column of the shtKintoShokyaku sheet into a pair of detail rows, one in the Kinto
' table and one in the Ichiji table of ShinkokushoInputData, and sends that data to the HtsB16x06
' calculation gateway. The two rows from one column share a MeisaiID. Sheet rows 1–17 feed the
' Kinto row and rows 19–24 feed the Ichiji row. Both calculation methods convert the input data to
' a DataSet, call the gateway and merge the result back through HtsCommon.SetCalcData;
' CalcBeppyoHtsB16x06 also reads the screen before the call and repaints it after.
' ChangeMeisaiSetting switches a column's editable and result cells by its input method, and the
' Enabled/Disabled pairs label and toggle the function keys.
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.UI.UIUtil
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025
Imports GrapeCity.Win.ElTabelle
Imports GrapeCity.Win.ElTabelle.Interop.Excel
Imports System.Runtime.InteropServices
Imports GrapeCity.Win.ElTabelle.Win32
Imports Infragistics.Win

Partial Public Class frmHtsB16x06
    Inherits frmHtsTreePageBase

#Region " 宣言 "
    '列挿入前フラグ

#End Region

#Region " ヘルパーメソッド "

    ''' <summary>
    ''' B16x06明細データ設定メソッド
    ''' </summary>
    ''' <history>
    ''' 2022.10.13 #27796：シート種類によって列数が異なることの対応修正漏れ
    ''' </history>
    Private Sub GetDataB16x06Meisai(ByVal isPageSelect As Boolean)

        ' Counter for MeisaiID. It advances only when a pair of rows is actually added, so the
        ' kept columns are numbered 0, 1, 2… with no gaps even when blank columns are skipped.
        Dim meisaiID As Integer = 0

        ' Both tables are rebuilt from scratch on every call and cleared together, so their
        ' MeisaiIDs stay aligned and nothing from an earlier call survives.
        ShinkokushoInputData.HtsB16x06KintoMeisaiData.M_HtsB16x06KintoMeisai.Clear()
        ShinkokushoInputData.HtsB16x06IchijiMeisaiData.M_HtsB16x06IchijiMeisai.Clear()

        '明細を設定 2022.10.05 シート種類によって列数が異なることの対応修正
        For i As Integer = 0 To shtKintoShokyaku.MaxColumns - 1

            ' Each sheet column i is one detail. The loop bound is the sheet's current MaxColumns,
            ' so the number of details follows the sheet type rather than a fixed count.
            Dim rowKintoMeisai As HtsB16x06KintoMeisaiData.M_HtsB16x06KintoMeisaiRow _
                = ShinkokushoInputData.HtsB16x06KintoMeisaiData.M_HtsB16x06KintoMeisai.NewM_HtsB16x06KintoMeisaiRow

            With rowKintoMeisai
                .JimushoID = UserContext.JimushoID
                .NaibuID = UserContext.Komonsaki.NaibuID
                .MeisaiID = meisaiID
                .NInputMethodKbn = HtsCommon.GetNValue(shtKintoShokyaku, New GrapeCity.Win.ElTabelle.Position(i, 1)) '入力方法区分
                ' Era, start month and period month are read only for the Meisai input method;
                ' otherwise they keep the new row's defaults. This matches ChangeMeisaiSetting,
                ' which clears and locks those cells in the other mode.
                If GetInputMethodKbn(i) = InputMethodKbn.Meisai Then
                    .NShishutsuGengo = HtsCommon.GetNValue(shtKintoShokyaku, New GrapeCity.Win.ElTabelle.Position(i, 4)) '支出月-元号
                    .NShokyakuTsuki = HtsCommon.GetNValue(shtKintoShokyaku, New GrapeCity.Win.ElTabelle.Position(i, 6)) '起算月
                    .NTokiTsuki = HtsCommon.GetNValue(shtKintoShokyaku, New GrapeCity.Win.ElTabelle.Position(i, 7)) '期月
                End If
                .NRoundKbn = HtsCommon.GetNValue(shtKintoShokyaku, New GrapeCity.Win.ElTabelle.Position(i, 2)) '丸囲み区分
                .NShisanShurui = HtsCommon.GetNValue(shtKintoShokyaku, New GrapeCity.Win.ElTabelle.Position(i, 3)) '資産種類選択
                .NShishutsuGaku = HtsCommon.GetNValue(shtKintoShokyaku, New GrapeCity.Win.ElTabelle.Position(i, 5)) '支出金額
                .NTokiShokyakuLimit = HtsCommon.GetNValue(shtKintoShokyaku, New GrapeCity.Win.ElTabelle.Position(i, 10)) '當期の償却限度額
                ' Stores whether row 10 is write-only in this column, not a value read from it.
                ' IsBlankMeisai does not check this flag.
                .TokiShokyakuLimitKbn = shtKintoShokyaku.Controller.IsCellWriteOnly(New GrapeCity.Win.ElTabelle.Position(i, 10)) '當期の償却限度額区分
                .NTokiShokyakuGaku = HtsCommon.GetNValue(shtKintoShokyaku, New GrapeCity.Win.ElTabelle.Position(i, 11)) '當期の償却額
                .NShokyakuFusokuGaku = HtsCommon.GetNValue(shtKintoShokyaku, New GrapeCity.Win.ElTabelle.Position(i, 12)) '償却不足額
                .NShokyakuChokaGaku = HtsCommon.GetNValue(shtKintoShokyaku, New GrapeCity.Win.ElTabelle.Position(i, 13)) '償却超過額
                .NZenkiKurikoshiGaku = HtsCommon.GetNValue(shtKintoShokyaku, New GrapeCity.Win.ElTabelle.Position(i, 15)) '前期繰越額
                .NZenkiKurikoshiGakuSoto = HtsCommon.GetNValue(shtKintoShokyaku, New GrapeCity.Win.ElTabelle.Position(i, 14)) '前期繰越額（枠外）
                .NTokiKurikoshiGaku = HtsCommon.GetNValue(shtKintoShokyaku, New GrapeCity.Win.ElTabelle.Position(i, 16)) '當期繰越額
                .NYokukiKurikoshiGaku = HtsCommon.GetNValue(shtKintoShokyaku, New GrapeCity.Win.ElTabelle.Position(i, 17)) '翌期繰越額
                .NZenkiShokyakuGaku = HtsCommon.GetNValue(shtKintoShokyaku, New GrapeCity.Win.ElTabelle.Position(i, 8)) '前期の償却額
                .NZenkiShokyakuTuki = HtsCommon.GetNValue(shtKintoShokyaku, New GrapeCity.Win.ElTabelle.Position(i, 9)) '前期の償却月
            End With

            ' The Ichiji row is filled from the same column i using rows 19–24; row 18 is read by
            ' neither row.
            Dim rowIchijiMeisai As HtsB16x06IchijiMeisaiData.M_HtsB16x06IchijiMeisaiRow _
                = ShinkokushoInputData.HtsB16x06IchijiMeisaiData.M_HtsB16x06IchijiMeisai.NewM_HtsB16x06IchijiMeisaiRow

            With rowIchijiMeisai
                .JimushoID = UserContext.JimushoID
                .NaibuID = UserContext.Komonsaki.NaibuID
                .MeisaiID = meisaiID
                .NShisanShurui = HtsCommon.GetNValue(shtKintoShokyaku, New GrapeCity.Win.ElTabelle.Position(i, 19)) '資産の種類
                .NShishutsuGaku = HtsCommon.GetNValue(shtKintoShokyaku, New GrapeCity.Win.ElTabelle.Position(i, 20)) '支出金額
                .NZenkiShokyakuGakuSoto = HtsCommon.GetNValue(shtKintoShokyaku, New GrapeCity.Win.ElTabelle.Position(i, 21)) '前期の償却額（枠外）
                .NZenkiShokyakuGaku = HtsCommon.GetNValue(shtKintoShokyaku, New GrapeCity.Win.ElTabelle.Position(i, 22)) '前期の償却額
                .NTokiShokyakuGaku = HtsCommon.GetNValue(shtKintoShokyaku, New GrapeCity.Win.ElTabelle.Position(i, 23)) '當期の償却額
                .NKimatsuChoboGaku = HtsCommon.GetNValue(shtKintoShokyaku, New GrapeCity.Win.ElTabelle.Position(i, 24)) '期末帳簿価額
            End With

            ' When isPageSelect is False every column is kept, even a blank one. When it is True,
            ' a column is dropped only if IsBlankMeisai finds both of its rows empty. Example:
            ' with 5 columns, isPageSelect True and only column 2 blank, columns 0, 1, 3 and 4 are
            ' kept with MeisaiIDs 0, 1, 2 and 3.
            If Not isPageSelect OrElse Not IsBlankMeisai(rowKintoMeisai, rowIchijiMeisai) Then
                ShinkokushoInputData.HtsB16x06KintoMeisaiData.M_HtsB16x06KintoMeisai.AddM_HtsB16x06KintoMeisaiRow(rowKintoMeisai)
                ShinkokushoInputData.HtsB16x06IchijiMeisaiData.M_HtsB16x06IchijiMeisai.AddM_HtsB16x06IchijiMeisaiRow(rowIchijiMeisai)

                ' Incremented only after both Add calls, so the Kinto and Ichiji rows of one
                ' column always carry the same ID.
                meisaiID += 1
            End If

        Next

    End Sub

    ''' <summary>
    ''' B16x06-1-1明細データ設定メソッド
    ''' </summary>
    ''' <param name="MeisaiID"></param>
    ''' <remarks></remarks>
    Private Sub AddDataB16x06KintoMeisai(ByVal MeisaiID As Integer)

        ' Appends a Kinto row that has only its keys and the given MeisaiID set, with every data
        ' field null. Call it together with AddDataB16x06IchijiMeisai under the same ID to keep
        ' the one-to-one pairing that GetDataB16x06Meisai builds.
        Dim rowB16x06KintoMeisai As HtsB16x06KintoMeisaiData.M_HtsB16x06KintoMeisaiRow = ShinkokushoInputData.HtsB16x06KintoMeisaiData.M_HtsB16x06KintoMeisai.NewM_HtsB16x06KintoMeisaiRow()
        rowB16x06KintoMeisai.JimushoID = UserContext.JimushoID
        rowB16x06KintoMeisai.NaibuID = UserContext.Komonsaki.NaibuID
        rowB16x06KintoMeisai.MeisaiID = MeisaiID
        rowB16x06KintoMeisai.SetInputMethodKbnNull()
        rowB16x06KintoMeisai.SetShishutsuGengoNull()
        rowB16x06KintoMeisai.SetShokyakuTsukiNull()
        rowB16x06KintoMeisai.SetTokiTsukiNull()
        rowB16x06KintoMeisai.SetRoundKbnNull()
        rowB16x06KintoMeisai.SetShisanShuruiNull()
        rowB16x06KintoMeisai.SetShishutsuGakuNull()
        rowB16x06KintoMeisai.SetZenkiShokyakuGakuNull()
        rowB16x06KintoMeisai.SetZenkiShokyakuTukiNull()
        rowB16x06KintoMeisai.SetTokiShokyakuLimitKbnNull()
        rowB16x06KintoMeisai.SetTokiShokyakuLimitNull()
        rowB16x06KintoMeisai.SetTokiShokyakuGakuNull()
        rowB16x06KintoMeisai.SetShokyakuFusokuGakuNull()
        rowB16x06KintoMeisai.SetShokyakuChokaGakuNull()
        rowB16x06KintoMeisai.SetZenkiKurikoshiGakuSotoNull()
        rowB16x06KintoMeisai.SetZenkiKurikoshiGakuNull()
        rowB16x06KintoMeisai.SetTokiKurikoshiGakuNull()
        rowB16x06KintoMeisai.SetYokukiKurikoshiGakuNull()
        ShinkokushoInputData.HtsB16x06KintoMeisaiData.M_HtsB16x06KintoMeisai.AddM_HtsB16x06KintoMeisaiRow(rowB16x06KintoMeisai)

    End Sub

    ''' <summary>
    ''' B16x06-1-2明細データ設定メソッド
    ''' </summary>
    ''' <param name="MeisaiID"></param>
    ''' <remarks></remarks>
    Private Sub AddDataB16x06IchijiMeisai(ByVal MeisaiID As Integer)

        ' Ichiji counterpart of AddDataB16x06KintoMeisai: sets the keys and MeisaiID and nulls the
        ' six data fields before appending.
        Dim rowB16x06IchijiMeisai As HtsB16x06IchijiMeisaiData.M_HtsB16x06IchijiMeisaiRow = ShinkokushoInputData.HtsB16x06IchijiMeisaiData.M_HtsB16x06IchijiMeisai.NewM_HtsB16x06IchijiMeisaiRow()
        rowB16x06IchijiMeisai.JimushoID = UserContext.JimushoID
        rowB16x06IchijiMeisai.NaibuID = UserContext.Komonsaki.NaibuID
        rowB16x06IchijiMeisai.MeisaiID = MeisaiID
        rowB16x06IchijiMeisai.SetShisanShuruiNull()
        rowB16x06IchijiMeisai.SetShishutsuGakuNull()
        rowB16x06IchijiMeisai.SetZenkiShokyakuGakuSotoNull()
        rowB16x06IchijiMeisai.SetZenkiShokyakuGakuNull()
        rowB16x06IchijiMeisai.SetTokiShokyakuGakuNull()
        rowB16x06IchijiMeisai.SetKimatsuChoboGakuNull()
        ShinkokushoInputData.HtsB16x06IchijiMeisaiData.M_HtsB16x06IchijiMeisai.AddM_HtsB16x06IchijiMeisaiRow(rowB16x06IchijiMeisai)

    End Sub

    ''' <summary>
    ''' 全ての欄が未入力の行は削除対象にする
    ''' </summary>
    ''' <param name="rowB16x06KintoMeisai">対象となる均等償却明細の行</param>
    ''' <param name="rowB16x06IchijiMeisai">対象となる一時償却明細の行</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function IsBlankMeisai(ByVal rowB16x06KintoMeisai As HtsB16x06KintoMeisaiData.M_HtsB16x06KintoMeisaiRow, _
                                  ByVal rowB16x06IchijiMeisai As HtsB16x06IchijiMeisaiData.M_HtsB16x06IchijiMeisaiRow) As Boolean

        ' Returns False at the first field that holds something. True therefore means every
        ' checked field is an empty string, DBNull or zero. Input method, round marker and the
        ' limit flag are not checked, so a column with only those set still counts as blank.
        If Not (rowB16x06KintoMeisai.ShisanShurui.Equals(String.Empty)) Then Return False
        ' The era is the only field tested against DBNull, through its N accessor; all other
        ' fields compare typed values with String.Empty or 0.
        If Not (rowB16x06KintoMeisai.NShishutsuGengo Is DBNull.Value) Then Return False
        If Not (rowB16x06KintoMeisai.ShishutsuGaku = 0D) Then Return False
        If Not (rowB16x06KintoMeisai.ShokyakuTsuki = 0) Then Return False
        If Not (rowB16x06KintoMeisai.TokiTsuki = 0) Then Return False
        If Not (rowB16x06KintoMeisai.TokiShokyakuLimit = 0D) Then Return False
        If Not (rowB16x06KintoMeisai.TokiShokyakuGaku = 0D) Then Return False
        If Not (rowB16x06KintoMeisai.ShokyakuFusokuGaku = 0D) Then Return False
        If Not (rowB16x06KintoMeisai.ShokyakuChokaGaku = 0D) Then Return False
        If Not (rowB16x06KintoMeisai.ZenkiKurikoshiGaku = 0D) Then Return False
        If Not (rowB16x06KintoMeisai.ZenkiKurikoshiGakuSoto = 0D) Then Return False
        If Not (rowB16x06KintoMeisai.TokiKurikoshiGaku = 0D) Then Return False
        If Not (rowB16x06KintoMeisai.YokukiKurikoshiGaku = 0D) Then Return False
        If Not (rowB16x06KintoMeisai.ZenkiShokyakuGaku = 0D) Then Return False
        If Not (rowB16x06KintoMeisai.ZenkiShokyakuTuki = 0) Then Return False
        ' A column is blank only when both halves are empty; any value in sheet rows 19–24 keeps
        ' it.
        If Not (rowB16x06IchijiMeisai.ShisanShurui.Equals(String.Empty)) Then Return False
        If Not (rowB16x06IchijiMeisai.ShishutsuGaku = 0D) Then Return False
        If Not (rowB16x06IchijiMeisai.ZenkiShokyakuGakuSoto = 0D) Then Return False
        If Not (rowB16x06IchijiMeisai.ZenkiShokyakuGaku = 0D) Then Return False
        If Not (rowB16x06IchijiMeisai.TokiShokyakuGaku = 0D) Then Return False
        If Not (rowB16x06IchijiMeisai.KimatsuChoboGaku = 0D) Then Return False

        Return True

    End Function

#End Region

#Region " DB関連 "

    ''' <summary>
    ''' B16x06計算制御
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub CalcControlHtsB16x06()

        Dim dtsResult As DataSet
        Dim calc As New HtsB16x06CalcLogicGW
        dtsResult = New DataSet

        ' The whole input data is converted for the gateway. Unlike CalcBeppyoHtsB16x06, this
        ' method neither reads the screen first nor repaints it, so the caller decides when the
        ' screen and data are synchronised.
        dtsResult = calc.CalcControl(UserContext, HtsCommon.ToDataSetShinkokushoData(ShinkokushoInputData))

        ' The calculated values are merged back into ShinkokushoInputData, the same object later
        ' shown by SetData.
        HtsCommon.SetCalcData(dtsResult, ShinkokushoInputData)

        ' The result DataSet is only needed until the merge, so it is disposed here.
        dtsResult.Dispose()
        dtsResult = Nothing
        calc = Nothing

    End Sub

    ''' <summary>
    ''' B16x06別表計算
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub CalcBeppyoHtsB16x06()

        ' While IsInsertColumn is set, no recalculation runs and neither the data nor the screen
        ' is touched.
        If IsInsertColumn Then Exit Sub

        ' Order matters. GetData(False) copies the screen into ShinkokushoInputData so the
        ' calculation sees the current edits, and SetData(False) at the end shows the merged
        ' result. Reversing the steps would calculate stale input or overwrite the user's entries.
        Dim dtsResult As DataSet
        Dim calc As New HtsB16x06CalcLogicGW
        dtsResult = New DataSet

        ' 画面からデータセットにコピー
        GetData(False)

        '計算ロジックの呼び出し
        dtsResult = calc.CalcBeppyo(UserContext, HtsCommon.ToDataSetShinkokushoData(ShinkokushoInputData))

        '計算結果をデータセットにコピー
        HtsCommon.SetCalcData(dtsResult, ShinkokushoInputData)

        ' データセットから画面にデータ更新
        SetData(False)

        dtsResult.Dispose()
        dtsResult = Nothing
        calc = Nothing

    End Sub

#End Region

#Region " コントロールの状態(Enabled)設定 "

    ''' <summary>
    ''' 機能するファンクションの設定を行う
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub EnabledFunction()

        ' Does nothing when no function bar is attached. Otherwise it labels and enables F6–F8 for
        ' add, insert and delete column, and Shift+F6/F7 for moving forward and back through
        ' details; DisabledFunction undoes the same five keys.
        If Not IsNothing(UclBaseFunction) Then
            '列追加
            UclBaseFunction.F6KeyText = "列追加"
            UclBaseFunction.F6Enabled = True
            '列挿入
            UclBaseFunction.F7KeyText = "列挿入"
            UclBaseFunction.F7Enabled = True
            '列削除
            UclBaseFunction.F8KeyText = "列削除"
            UclBaseFunction.F8Enabled = True
            '明細前進
            UclBaseFunction.SF6KeyText = "明細前進"
            UclBaseFunction.SF6Enabled = True
            '明細後退
            UclBaseFunction.SF7KeyText = "明細後退"
            UclBaseFunction.SF7Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' 機能するファンクションの設定を行う
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub EnabledFunctionResult()

        ' Handles only F5, the overwrite toggle, kept apart from the column keys so it can be on
        ' while they are off.
        If Not IsNothing(UclBaseFunction) Then

            '上書切替
            UclBaseFunction.F5KeyText = "上書切替"
            UclBaseFunction.F5Enabled = True

        End If

    End Sub

    ''' <summary>
    ''' 機能しないファンクションの設定を行う
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub DisabledFunction()

        ' Blanks the labels and disables exactly the five keys that EnabledFunction turns on,
        ' under the same Nothing guard.
        If Not IsNothing(UclBaseFunction) Then
            '列追加
            UclBaseFunction.F6KeyText = ""
            UclBaseFunction.F6Enabled = False
            '列挿入
            UclBaseFunction.F7KeyText = ""
            UclBaseFunction.F7Enabled = False
            '列削除
            UclBaseFunction.F8KeyText = ""
            UclBaseFunction.F8Enabled = False
            '明細前進
            UclBaseFunction.SF6KeyText = ""
            UclBaseFunction.SF6Enabled = False
            '明細後退
            UclBaseFunction.SF7KeyText = ""
            UclBaseFunction.SF7Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' 機能しないファンクションの設定を行う
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub DisabledFunctionResult()

        ' Counterpart of EnabledFunctionResult: clears the F5 label and disables it.
        If Not IsNothing(UclBaseFunction) Then
            '上書切替
            UclBaseFunction.F5KeyText = ""
            UclBaseFunction.F5Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' 入力方法区分と選択された名称欄ごとのコントロールの設定を行う
    ''' </summary>
    ''' <param name="col">変更する列</param>
    ''' <param name="kbn">変更する列の入力方法区分</param>
    ''' <remarks></remarks>
    Private Sub ChangeMeisaiSetting(ByVal col As Integer, ByVal kbn As Object)

        Dim isMeisai As Boolean

        ' A DBNull input method counts as Meisai, as does 0; any other integer selects the
        ' name-column mode. Example: kbn = 1 gives isMeisai = False.
        If TypeOf kbn Is DBNull Then
            isMeisai = True
        Else
            isMeisai = CType(kbn, Integer) = 0
        End If

        ' In name-column mode, rows 2, 4, 6 and 7 are emptied before being disabled, so no stale
        ' value stays in a locked cell.
        If Not isMeisai Then
            '名称欄
            shtKintoShokyaku(col, 2).Value = Nothing                   ' 丸囲み区分
            shtKintoShokyaku(col, 4).Value = Nothing                   ' 支出月-元号
            shtKintoShokyaku(col, 6).Value = Nothing                   ' 起算月
            shtKintoShokyaku(col, 7).Value = Nothing                   ' 月
        End If

        ' Enabled state is set in both directions, so switching back to Meisai reopens these
        ' cells, though values cleared earlier stay empty.
        HtsCommon.SetEnable(shtKintoShokyaku, New Position(col, 2), isMeisai, TextState.Normal)      ' 丸囲み区分
        HtsCommon.SetEnable(shtKintoShokyaku, New Position(col, 4), isMeisai, TextState.Normal)      ' 支出月-元号
        HtsCommon.SetEnable(shtKintoShokyaku, New Position(col, 6), isMeisai, TextState.Normal)      ' 起算月
        HtsCommon.SetEnable(shtKintoShokyaku, New Position(col, 7), isMeisai, TextState.Normal)      ' 月

        If isMeisai Then

            ' Meisai mode uses a pattern ending in 0 for rows 12, 13 and 16, which keeps one
            ' required digit so a zero amount shows as 0. The all-# pattern in the other branch
            ' has no required digit.
            SetResultStateKbn(shtKintoShokyaku, New Position(col, 12), False, False, True)  ' 償却不足額
            SetDisplayFormat(shtKintoShokyaku, col, 12, "###,###,###,##0")
            SetResultStateKbn(shtKintoShokyaku, New Position(col, 13), False, False, True)  ' 償却超過額
            SetDisplayFormat(shtKintoShokyaku, col, 13, "###,###,###,##0")
            SetResultStateKbn(shtKintoShokyaku, New Position(col, 16), False, False, True)  ' 当期繰越額
            SetDisplayFormat(shtKintoShokyaku, col, 16, "###,###,###,##0")
            ' Row 10 is made a result cell only in Meisai mode; the IsResultCell check skips the
            ' call when it is already one. The other branch reverses this.
            If Not shtKintoShokyaku.Controller.IsResultCell(New Position(col, 10)) Then
                shtKintoShokyaku.Controller.SetResultCell(New Position(col, 10), True)
            End If
            SetResultStateKbn(shtKintoShokyaku, New Position(col, 24), False, False, True)  ' 期末帳簿価額

        Else

            ' In name-column mode, rows 3, 5, 10, 11, 14, 15 and 19–23 also get the (True, True,
            ' False) state. The Meisai branch sets only rows 12, 13, 16 and 24, so those other
            ' rows keep whatever state they already had.
            SetResultStateKbn(shtKintoShokyaku, New Position(col, 12), False, True, False)  ' 償却不足額
            SetDisplayFormat(shtKintoShokyaku, col, 12, "###,###,###,###")
            SetResultStateKbn(shtKintoShokyaku, New Position(col, 13), False, True, False)  ' 償却超過額
            SetDisplayFormat(shtKintoShokyaku, col, 13, "###,###,###,###")
            SetResultStateKbn(shtKintoShokyaku, New Position(col, 16), False, True, False)  ' 当期繰越額
            SetDisplayFormat(shtKintoShokyaku, col, 16, "###,###,###,###")
            SetResultStateKbn(shtKintoShokyaku, New Position(col, 3), True, True, False)    ' 資産種類
            SetResultStateKbn(shtKintoShokyaku, New Position(col, 5), True, True, False)    ' 支出金額
            SetResultStateKbn(shtKintoShokyaku, New Position(col, 11), True, True, False)   ' 當期の償却額
            SetResultStateKbn(shtKintoShokyaku, New Position(col, 14), True, True, False)   ' 前期繰越額（枠外）
            SetResultStateKbn(shtKintoShokyaku, New Position(col, 15), True, True, False)   ' 前期繰越額
            ' Row 10 loses its result-cell flag before its state is set, mirroring the check in
            ' the Meisai branch.
            If shtKintoShokyaku.Controller.IsResultCell(New Position(col, 10)) Then
                shtKintoShokyaku.Controller.SetResultCell(New Position(col, 10), False)
            End If
            SetResultStateKbn(shtKintoShokyaku, New Position(col, 10), True, True, False)   ' 當期の償却限度額
            SetResultStateKbn(shtKintoShokyaku, New Position(col, 19), True, True, False)   ' 資産の種類
            SetResultStateKbn(shtKintoShokyaku, New Position(col, 20), True, True, False)   ' 支出金額
            SetResultStateKbn(shtKintoShokyaku, New Position(col, 21), True, True, False)   ' 前期の償却額（枠外）
            SetResultStateKbn(shtKintoShokyaku, New Position(col, 22), True, True, False)   ' 前期の償却額
            SetResultStateKbn(shtKintoShokyaku, New Position(col, 23), True, True, False)   ' 當期の償却額
        End If

    End Sub

#End Region

End Class

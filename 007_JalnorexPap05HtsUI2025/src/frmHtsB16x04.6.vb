' Code-behind for the form's depreciation detail sheet shtGenkaShokyaku. Each detail record
' occupies one block of MeisaiColumnCount adjacent columns, and each sheet row index is one field
' of that record. GetDataB16x04Meisai rebuilds the M_HtsB16x04Meisai table from these blocks. The
' calculation methods send ShinkokushoInputData through HtsB16x04CalcLogicGW and merge the result
' back. The remaining methods set function-key labels, per-block input layouts, block numbers, and
' the row-35 overwrite state, and realign that state with the stored rows after a block is
' inserted or deleted.
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.UI.Common
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025

Partial Public Class frmHtsB16x04
    Inherits frmHtsTreePageBase
#Region "内部変数"

#End Region

#Region "データ取得"

    ''' <summary>
    ''' Rebuilds M_HtsB16x04Meisai from scratch, adding one row per column block. When isPageSelect
    ''' is True, blocks with no input are dropped.
    ''' </summary>
    Private Sub GetDataB16x04Meisai(ByVal isPageSelect As Boolean)

        ' Ends any cell edit still in progress, so the value being typed is in the cell before the
        ' sheet is read.
        shtGenkaShokyaku.KeyAction(GrapeCity.Win.ElTabelle.KeyAction.ExitCellEdit)

        'DB更新用行Index
        Dim iDbRowIns As Integer = 0

        '現在の明細のDB登録数
        Dim iNowDbMeisaiCount As Integer = 0
        '明細の開始行
        Dim iSheetStartRow As Integer = 0
        ' Walks the old state list and counts how many entries map to stored rows. Delete entries
        ' always count, while Exist entries count only while the total is below the table's
        ' current row count.
        For i As Integer = iSheetStartRow To sheetMeisaiStateList.Count - 1
            Select Case DirectCast(sheetMeisaiStateList.Item(i), MeisaiState)
                Case MeisaiState.Exist
                    If iNowDbMeisaiCount >= ShinkokushoInputData.HtsB16x04MeisaiData.M_HtsB16x04Meisai.Count Then
                        Continue For
                    End If
                    iNowDbMeisaiCount += 1

                Case MeisaiState.Delete
                    iNowDbMeisaiCount += 1
            End Select
        Next

        'SheetStateList初期化（off by 1 が起きないため）
        sheetMeisaiStateList = New ArrayList()
        '明細部全クリア
        ShinkokushoInputData.HtsB16x04MeisaiData.M_HtsB16x04Meisai.Clear()


        Dim rowIns As HtsB16x04MeisaiData.M_HtsB16x04MeisaiRow


        ' iCol is always the first column of a block, so GetInputMethodKbn and GetLeaseKbn read
        ' the block's own settings. Fields are taken from this column by row index.
        For iCol As Integer = 0 To shtGenkaShokyaku.MaxColumns - 1 Step MeisaiColumnCount

            ' NewM_HtsB16x04MeisaiRow only creates a detached row, so a skipped blank block never
            ' enters the table.
            rowIns = ShinkokushoInputData.HtsB16x04MeisaiData.M_HtsB16x04Meisai.NewM_HtsB16x04MeisaiRow()

            '事務所ID
            rowIns.JimushoID = UserContext.JimushoID
            '内部ID
            rowIns.NaibuID = UserContext.Komonsaki.NaibuID
            'ID
            rowIns.MeisaiID = iDbRowIns

            'リース区分で特例と一般・総額を判定
            If GetInputMethodKbn(iCol) = InputMethodKbn.Meisai Then
                ' In detail mode the lease kind picks which amount group is read: rows 9–14, rows
                ' 15–22 plus 32, or rows 23–26. If no kind matches, no group is read.
                Dim kbnLease As LeaseKbn = GetLeaseKbn(iCol)

                If kbnLease = LeaseKbn.KyuKokugaiLease Then
                    rowIns.NKyuKokugaiLeaseShutokuGakuSoto = GetSheetDBValue(iCol, 9)
                    rowIns.NKyuKokugaiLeaseShutokuGaku = GetSheetDBValue(iCol, 10)
                    rowIns.NKyuKokugaiLeaseAsshukuTsumitateGaku = GetSheetDBValue(iCol, 11)
                    rowIns.NKyuKokugaiLeaseSashihikiShutokuGaku = GetSheetDBValue(iCol, 12)
                    rowIns.NKyuKokugaiLeaseMitumoriZanzonGaku = GetSheetDBValue(iCol, 13)
                    rowIns.NKyuKokugaiLeaseCalcBaseGaku = GetSheetDBValue(iCol, 14)
                ElseIf kbnLease = LeaseKbn.KyuLeaseData Then
                    rowIns.NKyuLeaseJigyoNendoFrom = GetSheetDBValue(iCol, 15)
                    rowIns.NKyuLeaseJigyoNendoTo = GetSheetDBValue(iCol, 16)
                    rowIns.NKyuLeaseShutokuGakuSoto = GetSheetDBValue(iCol, 17)
                    rowIns.NKyuLeaseShutokuGaku = GetSheetDBValue(iCol, 18)
                    rowIns.NKyuLeaseJigyoNendoSonkinGaku = GetSheetDBValue(iCol, 19)
                    rowIns.NKyuLeaseSashihikiShutokuGaku = GetSheetDBValue(iCol, 20)
                    rowIns.NKyuLeaseZankaHoshoGaku = GetSheetDBValue(iCol, 21)
                    rowIns.NKyuLeaseCalcBaseGaku = GetSheetDBValue(iCol, 22)
                    rowIns.NLeasePeriod1 = GetSheetDBValue(iCol, 32)
                ElseIf kbnLease = LeaseKbn.LeaseDataTeigakuhou Then
                    rowIns.NLeaseShutokuGakuSoto = GetSheetDBValue(iCol, 23)
                    rowIns.NLeaseShutokuGaku = GetSheetDBValue(iCol, 24)
                    rowIns.NLeaseZankaHoshoGaku = GetSheetDBValue(iCol, 25)
                    rowIns.NLeaseCalcBaseGaku = GetSheetDBValue(iCol, 26)
                End If
                ' These detail-only fields are read whatever the lease kind is.
                rowIns.NSanshutsuGakuRoundKbn = GetSheetDBValue(iCol, 2)
                rowIns.NLeaseKbn = GetSheetDBValue(iCol, 3)
                ' The asset structure value comes from row 5 of the block's second column (iCol +
                ' 1), not its first.
                rowIns.NShisanKouzou = GetSheetDBValue(iCol + 1, 5)
                rowIns.NShisanSaimoku = GetSheetDBValue(iCol, 6)
                rowIns.NKeiyakuDate = GetSheetDBValue(iCol, 7)
                rowIns.NTaishakuJyogyoDate = GetSheetDBValue(iCol, 8)
                rowIns.NChoboKimatsuChobo = GetSheetDBValue(iCol, 27)
                rowIns.NChoboKimatsuTsumitate = GetSheetDBValue(iCol, 28)
                rowIns.NChoboTsumitateTorikuzushi = GetSheetDBValue(iCol, 29)
                rowIns.NLeasePeriod2 = GetSheetDBValue(iCol, 33)
                rowIns.NTokiLeasePeriod = GetSheetDBValue(iCol, 34)
                ' Stores whether cell (iCol, 35) is write-only. SetResultRow later passes this
                ' flag back to SetOverWriteCell, so the row-35 state survives a rebuild.
                rowIns.NTokiNormalShokyakuLimitKbn = shtGenkaShokyaku.Controller.IsCellWriteOnly(New GrapeCity.Win.ElTabelle.Position(iCol, 35))
            Else
                ' In total mode only the amount rows are read. Rows 13, 21 and 25 are not among
                ' them, and neither is row 32 or the date rows.
                rowIns.NKyuKokugaiLeaseShutokuGakuSoto = GetSheetDBValue(iCol, 9)
                rowIns.NKyuKokugaiLeaseShutokuGaku = GetSheetDBValue(iCol, 10)
                rowIns.NKyuKokugaiLeaseAsshukuTsumitateGaku = GetSheetDBValue(iCol, 11)
                rowIns.NKyuKokugaiLeaseSashihikiShutokuGaku = GetSheetDBValue(iCol, 12)
                rowIns.NKyuKokugaiLeaseCalcBaseGaku = GetSheetDBValue(iCol, 14)
                rowIns.NKyuLeaseJigyoNendoFrom = GetSheetDBValue(iCol, 15)
                rowIns.NKyuLeaseJigyoNendoTo = GetSheetDBValue(iCol, 16)
                rowIns.NKyuLeaseShutokuGakuSoto = GetSheetDBValue(iCol, 17)
                rowIns.NKyuLeaseShutokuGaku = GetSheetDBValue(iCol, 18)
                rowIns.NKyuLeaseJigyoNendoSonkinGaku = GetSheetDBValue(iCol, 19)
                rowIns.NKyuLeaseSashihikiShutokuGaku = GetSheetDBValue(iCol, 20)
                rowIns.NKyuLeaseCalcBaseGaku = GetSheetDBValue(iCol, 22)
                rowIns.NLeaseShutokuGakuSoto = GetSheetDBValue(iCol, 23)
                rowIns.NLeaseShutokuGaku = GetSheetDBValue(iCol, 24)
                rowIns.NLeaseCalcBaseGaku = GetSheetDBValue(iCol, 26)
            End If
            ' Fields from here down are read in both input modes. Row 4 is again taken from the
            ' block's second column.
            rowIns.NInputMethodKbn = GetSheetDBValue(iCol, 1)
            rowIns.NShisanShurui = GetSheetDBValue(iCol + 1, 4)
            rowIns.NChoboSashihikiChoboSoto = GetSheetDBValue(iCol, 30)
            rowIns.NChoboSashihikiChobo = GetSheetDBValue(iCol, 31)
            rowIns.NTokiNormalShokyakuLimit = GetSheetDBValue(iCol, 35)
            rowIns.NTokiShokyakuGaku = GetSheetDBValue(iCol, 36)
            rowIns.NSashihikiShokyakuGakuFusoku = GetSheetDBValue(iCol, 37)
            rowIns.NSashihikiShokyakuGakuChoka = GetSheetDBValue(iCol, 38)
            rowIns.NChokaZenkiKurikoshiGakuSoto = GetSheetDBValue(iCol, 39)
            rowIns.NChokaZenkiKurikoshiGaku = GetSheetDBValue(iCol, 40)
            rowIns.NChokaTokiNinyoFusokuGaku = GetSheetDBValue(iCol, 41)
            rowIns.NChokaTokiNinyoTsumitateGaku = GetSheetDBValue(iCol, 42)
            rowIns.NChokaYokukiKurikoshiGaku = GetSheetDBValue(iCol, 43)
            rowIns.NTekiyo = GetSheetDBValue(iCol, 44)

            ' Blank blocks are skipped only on page selection. Because iDbRowIns advances only for
            ' added rows, MeisaiID stays consecutive from 0. For example, if block 0 is blank and
            ' block 1 is filled, block 1 is stored with ID 0.
            If isPageSelect Then
                If IsBlankMeisai(rowIns) Then
                    Continue For
                End If
            End If

            ShinkokushoInputData.HtsB16x04MeisaiData.M_HtsB16x04Meisai.AddM_HtsB16x04MeisaiRow(rowIns)

            ' Each added row also adds one Exist entry. After the loop, the state list therefore
            ' has exactly as many entries as M_HtsB16x04Meisai has rows.
            iDbRowIns += 1
            'データ入力がある場合、LogicClass.vb側に印影情報を渡すために登録処理実行後に更新される sheetMeisaiStateList に情報を追加
            sheetMeisaiStateList.Add(MeisaiState.Exist)
        Next

        rowIns = Nothing

    End Sub

    ''' <summary>
    ''' Returns True only when every listed field is empty: empty strings, DBNull dates or periods,
    ''' and zero amounts. The first non-empty field returns False, so the order of checks does not
    ''' change the result.
    ''' </summary>
    Private Function IsBlankMeisai(ByVal rowB16x04Meisai As HtsB16x04MeisaiData.M_HtsB16x04MeisaiRow) As Boolean

        If Not rowB16x04Meisai.ShisanShurui.Equals(String.Empty) Then Return False
        If Not rowB16x04Meisai.ShisanKouzou.Equals(String.Empty) Then Return False
        If Not rowB16x04Meisai.ShisanSaimoku.Equals(String.Empty) Then Return False
        If Not rowB16x04Meisai.NKeiyakuDate Is DBNull.Value Then Return False
        If Not rowB16x04Meisai.NTaishakuJyogyoDate Is DBNull.Value Then Return False
        If Not rowB16x04Meisai.KyuKokugaiLeaseShutokuGakuSoto = 0 Then Return False
        If Not rowB16x04Meisai.KyuKokugaiLeaseShutokuGaku = 0 Then Return False
        If Not rowB16x04Meisai.KyuKokugaiLeaseAsshukuTsumitateGaku = 0 Then Return False
        If Not rowB16x04Meisai.KyuKokugaiLeaseSashihikiShutokuGaku = 0 Then Return False
        If Not rowB16x04Meisai.KyuKokugaiLeaseMitumoriZanzonGaku = 0 Then Return False
        If Not rowB16x04Meisai.KyuKokugaiLeaseCalcBaseGaku = 0 Then Return False
        If Not rowB16x04Meisai.NKyuLeaseJigyoNendoFrom Is DBNull.Value Then Return False
        If Not rowB16x04Meisai.NKyuLeaseJigyoNendoTo Is DBNull.Value Then Return False
        If Not rowB16x04Meisai.KyuLeaseShutokuGakuSoto = 0 Then Return False
        If Not rowB16x04Meisai.KyuLeaseShutokuGaku = 0 Then Return False
        If Not rowB16x04Meisai.KyuLeaseJigyoNendoSonkinGaku = 0 Then Return False
        If Not rowB16x04Meisai.KyuLeaseSashihikiShutokuGaku = 0 Then Return False
        If Not rowB16x04Meisai.KyuLeaseZankaHoshoGaku = 0 Then Return False
        If Not rowB16x04Meisai.KyuLeaseCalcBaseGaku = 0 Then Return False
        If Not rowB16x04Meisai.LeaseShutokuGakuSoto = 0 Then Return False
        If Not rowB16x04Meisai.LeaseShutokuGaku = 0 Then Return False
        If Not rowB16x04Meisai.LeaseZankaHoshoGaku = 0 Then Return False
        If Not rowB16x04Meisai.LeaseCalcBaseGaku = 0 Then Return False
        If Not rowB16x04Meisai.ChoboKimatsuChobo = 0 Then Return False
        If Not rowB16x04Meisai.ChoboKimatsuTsumitate = 0 Then Return False
        If Not rowB16x04Meisai.ChoboTsumitateTorikuzushi = 0 Then Return False
        If Not rowB16x04Meisai.ChoboSashihikiChoboSoto = 0 Then Return False
        If Not rowB16x04Meisai.ChoboSashihikiChobo = 0 Then Return False
        If Not rowB16x04Meisai.LeasePeriod1 = 0 Then Return False
        If Not rowB16x04Meisai.LeasePeriod2 = 0 Then Return False
        If Not rowB16x04Meisai.TokiLeasePeriod = 0 Then Return False
        If Not rowB16x04Meisai.TokiNormalShokyakuLimit = 0 Then Return False
        If Not rowB16x04Meisai.TokiShokyakuGaku = 0 Then Return False
        If Not rowB16x04Meisai.SashihikiShokyakuGakuFusoku = 0 Then Return False
        If Not rowB16x04Meisai.SashihikiShokyakuGakuChoka = 0 Then Return False
        If Not rowB16x04Meisai.ChokaZenkiKurikoshiGakuSoto = 0 Then Return False
        If Not rowB16x04Meisai.ChokaZenkiKurikoshiGaku = 0 Then Return False
        If Not rowB16x04Meisai.ChokaTokiNinyoFusokuGaku = 0 Then Return False
        If Not rowB16x04Meisai.ChokaTokiNinyoTsumitateGaku = 0 Then Return False
        If Not rowB16x04Meisai.ChokaYokukiKurikoshiGaku = 0 Then Return False
        If Not rowB16x04Meisai.Tekiyo.Equals(String.Empty) Then Return False

        Return True
    End Function
#End Region
#Region "計算"
    ''' <summary>
    ''' Converts ShinkokushoInputData to a DataSet and runs the gateway's CalcControl on it.
    ''' SetCalcData then merges the returned DataSet back into ShinkokushoInputData.
    ''' </summary>
    Private Sub CalcControlHtsB16x04()
        Dim gw As New HtsB16x04CalcLogicGW
        Dim ret As New DataSet
        ret = gw.CalcControl(UserContext, HtsCommon.ToDataSetShinkokushoData(ShinkokushoInputData))
        HtsCommon.SetCalcData(ret, ShinkokushoInputData)
        ret.Dispose()
        ret = Nothing
        gw = Nothing
    End Sub

    ''' <summary>
    ''' The order of steps matters. GetData(False) first pulls the sheet into ShinkokushoInputData,
    ''' CalcBeppyo then runs on that data, SetCalcData merges the result, and SetData(False) redraws
    ''' the sheet from it.
    ''' </summary>
    Private Sub CalcBeppyoHtsB16x04()

        '別表計算は行(列)追加中は計算しない
        If IsInsertColumn Then
            ' While a column is being inserted the calculation is skipped, so a half-built block
            ' is never read into the data.
            Exit Sub
        End If

        Dim gw As New HtsB16x04CalcLogicGW
        Dim ret As New DataSet

        'ファンクション処理の場合中もあり保存処理を行う
        GetData(False)

        '計算処理
        ret = gw.CalcBeppyo(UserContext, HtsCommon.ToDataSetShinkokushoData(ShinkokushoInputData))
        HtsCommon.SetCalcData(ret, ShinkokushoInputData)

        SetData(False)

        ret.Dispose()
        ret = Nothing
        gw = Nothing
    End Sub
#End Region
#Region "UIイベント"
    ''' <summary>
    ''' Labels and enables the column add, insert and delete keys (F6–F8) and the detail
    ''' forward/back keys (Shift+F6 and Shift+F7). DisabledFunction clears the same five keys.
    ''' </summary>
    Private Sub EnabledFunction()
        '非表示で抜ける
        If IsNothing(UclBaseFunction) Then
            Exit Sub
        End If


        UclBaseFunction.F6KeyText = "列追加"
        UclBaseFunction.F6Enabled = True

        UclBaseFunction.F7KeyText = "列挿入"
        UclBaseFunction.F7Enabled = True

        UclBaseFunction.F8KeyText = "列削除"
        UclBaseFunction.F8Enabled = True

        UclBaseFunction.SF6KeyText = "明細前進"
        UclBaseFunction.SF6Enabled = True

        UclBaseFunction.SF7KeyText = "明細後退"
        UclBaseFunction.SF7Enabled = True

    End Sub

    ''' <summary>
    ''' Labels and enables the guide forward/back keys Shift+F2 and Shift+F3. DisabledFunctionGuide
    ''' reverses this.
    ''' </summary>
    Private Sub EnabledFunctionGuide()
        '非表示で抜ける
        If IsNothing(UclBaseFunction) Then
            Exit Sub
        End If


        UclBaseFunction.SF2KeyText = "案内前進"
        UclBaseFunction.SF2Enabled = True

        UclBaseFunction.SF3KeyText = "案内後退"
        UclBaseFunction.SF3Enabled = True

    End Sub

    ''' <summary>
    ''' Labels and enables F5 as the overwrite toggle. DisabledFunctionResult reverses this.
    ''' </summary>
    Private Sub EnabledFunctionResult()
        '非表示で抜ける
        If IsNothing(UclBaseFunction) Then
            Exit Sub
        End If


        UclBaseFunction.F5KeyText = "上書切替"
        UclBaseFunction.F5Enabled = True

    End Sub

    ''' <summary>
    ''' Blanks the labels and disables exactly the keys that EnabledFunction turned on.
    ''' </summary>
    Private Sub DisabledFunction()
        '非表示で抜ける
        If IsNothing(UclBaseFunction) Then
            Exit Sub
        End If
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

    End Sub

    ''' <summary>
    ''' Blanks and disables Shift+F2 and Shift+F3.
    ''' </summary>
    Private Sub DisabledFunctionGuide()
        '非表示で抜ける
        If IsNothing(UclBaseFunction) Then
            Exit Sub
        End If

        UclBaseFunction.SF2KeyText = ""
        UclBaseFunction.SF2Enabled = False

        UclBaseFunction.SF3KeyText = ""
        UclBaseFunction.SF3Enabled = False

    End Sub

    ''' <summary>
    ''' Blanks and disables F5.
    ''' </summary>
    Private Sub DisabledFunctionResult()
        '非表示で抜ける
        If IsNothing(UclBaseFunction) Then
            Exit Sub
        End If
        UclBaseFunction.F5KeyText = ""
        UclBaseFunction.F5Enabled = False

    End Sub
    ''' <summary>
    ''' shtGenkaShokyaku_Changingのリース区分変更時処理で区分に応じて列の入力状態を変更します
    ''' </summary>
    ''' <param name="col">列Index</param>
    ''' <param name="kbn">区分の値</param>
    ''' <remarks></remarks>
    Private Sub ChangeMeisaiSetting(ByVal col As Integer, ByVal kbn As Object)
        ' DBNull and 0 both select the detail-input layout, and any other value selects the total
        ' layout. CInt throws if kbn is not numeric.
        If kbn Is DBNull.Value Then
            SetColumnStateInputKbnMeisai(col)
        ElseIf CInt(kbn) = 0 Then
            SetColumnStateInputKbnMeisai(col)
        Else
            SetColumnStateInputKbnTotal(col)
        End If
    End Sub

#End Region
#Region "プライベートメソッド"

    ''' <summary>
    ''' 現在のマスタに保持している数字が計算対象のものか判定する
    '''（明細入力/総額入力の）
    ''' </summary>
    ''' <param name="col">列Index</param>
    ''' <param name="row">行Index</param>
    ''' <returns>True:計算対象,False:計算対象外</returns>
    ''' <remarks></remarks>
    Private Function IsCalcCallNeed(ByVal col As Integer, ByVal row As Integer) As Boolean
        ' Only a change in one of the listed rows counts as calculation input. Which rows are
        ' listed depends on the block's input mode: for example, row 14 is listed only in total
        ' mode and row 13 only in detail mode.
        If (GetInputMethodKbn(col) = InputMethodKbn.Meisai) Then
            Select Case row
                Case 1, 2, 3, 4, 5, 6, 9, 10, 11, 13, 15, 16, 17, 18, 19, 21, 23, 24, 25, 27, 28, 29, 30, 32, 33, 34, 35, 36, 39, 40, 41, 42, 7, 8
                    Return True
                Case Else
                    Return False
            End Select
        Else
            Select Case row
                Case 1, 4, 9, 10, 11, 14, 15, 16, 17, 18, 19, 22, 23, 24, 25, 26, 30, 35, 36, 37, 38, 39, 40, 41, 42, 43, 31
                    Return True
                Case Else
                    Return False
            End Select
        End If
    End Function

#End Region
#Region "シートセル操作"

    ''' <summary>
    ''' 　列に設定されている値により列の状態（総額/明細）の値を取得します
    ''' </summary>
    ''' <param name="col"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GetInputMethodKbn(col As Integer) As InputMethodKbn
        ' Moves col back to the first column of its block. For example, with a block width of 5,
        ' column 7 becomes 5.
        col -= col Mod MeisaiColumnCount

        ' An empty cell or 0 in row 1 means detail input, and 1 means total input. Any other value
        ' falls through to End Function, which returns the enum's default value.
        If (shtGenkaShokyaku(col, 1).Text.Length = 0 OrElse CInt(shtGenkaShokyaku(col, 1).Value) = 0) Then
            Return InputMethodKbn.Meisai
        ElseIf (CInt(shtGenkaShokyaku(col, 1).Value) = 1) Then
            Return InputMethodKbn.Total
        End If
    End Function

    ''' <summary>
    ''' 　列に設定されている値によりリース区分の値を取得します
    ''' </summary>
    ''' <param name="col"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GetLeaseKbn(col As Integer) As LeaseKbn
        ' Moves col back to its block's first column, the same way GetInputMethodKbn does.
        col -= col Mod MeisaiColumnCount

        ' In row 3, an empty cell and the value 2 both give LeaseDataTeigakuhou, 0 gives
        ' KyuKokugaiLease, and 1 gives KyuLeaseData. Any other value returns the enum's default
        ' value.
        If (shtGenkaShokyaku(col, 3).Text.Length.Equals(0)) Then
            Return LeaseKbn.LeaseDataTeigakuhou
        ElseIf (CInt(shtGenkaShokyaku(col, 3).Value).Equals(0)) Then
            Return LeaseKbn.KyuKokugaiLease
        ElseIf (CInt(shtGenkaShokyaku(col, 3).Value).Equals(1)) Then
            Return LeaseKbn.KyuLeaseData
        ElseIf (CInt(shtGenkaShokyaku(col, 3).Value).Equals(2)) Then
            Return LeaseKbn.LeaseDataTeigakuhou
        End If
    End Function


    ''' <summary>
    ''' '列Noの振り直し
    ''' </summary>
    ''' <param name="col"></param>
    ''' <remarks></remarks>
    Private Sub ReWriteColNumber(ByVal col As Integer)
        'シート再描画停止中なら再描画OFF
        Dim redrow As Boolean = shtGenkaShokyaku.Redraw
        ' Renumbering starts at the block that contains col, because blocks in front of it keep
        ' their numbers.
        col -= col Mod MeisaiColumnCount
        ' Redraw is turned off only if it was on. The saved value then lets the method restore the
        ' caller's setting at the end.
        If (redrow) Then
            shtGenkaShokyaku.Redraw = False
        End If
        '列番号「'1」「'2」のセット
        For iCol As Integer = col To shtGenkaShokyaku.MaxColumns - 1 Step MeisaiColumnCount

            ' Row 0 of each block receives its 1-based block number. For example, with a width of
            ' 5, column 10 gets 10 \ 5 + 1 = 3.
            shtGenkaShokyaku(iCol, 0).Value = iCol \ MeisaiColumnCount + 1
        Next
        '再描画OFF後であれば再描画ON
        If redrow <> shtGenkaShokyaku.Redraw Then
            ' Runs only if this method itself turned Redraw off. A sheet that was already paused
            ' stays paused.
            shtGenkaShokyaku.Redraw = True
        End If


    End Sub

    ''' <summary>
    ''' Applies the input layout for the block at col. In detail mode it also restores the overwrite
    ''' state of row 35 from stored row meisaiid. IsSettingData is True for the whole call.
    ''' </summary>
    Private Sub SetResultRow(ByVal col As Integer, ByVal meisaiid As Integer)
        IsSettingData = True


        '項目制御
        If (GetInputMethodKbn(col) = InputMethodKbn.Meisai) Then

            SetColumnStateInputKbnMeisai(col)

            Dim i As Integer
            i = ShinkokushoInputData.HtsB16x04MeisaiData.M_HtsB16x04Meisai.Count - 1


            ' A meisaiid of -1, or one past the last table row, means the block has no stored row,
            ' so row 35 is set to non-overwrite.
            If -1 = meisaiid OrElse i < meisaiid Then

                SetOverWriteCell(col, 35, False)

            Else

                Dim rowB16x04Meisai As HtsB16x04MeisaiData.M_HtsB16x04MeisaiRow
                rowB16x04Meisai = ShinkokushoInputData.HtsB16x04MeisaiData.M_HtsB16x04Meisai(meisaiid)

                ' Restores the write-only flag that GetDataB16x04Meisai saved from this cell.
                SetOverWriteCell(col, 35, rowB16x04Meisai.TokiNormalShokyakuLimitKbn)

            End If

        Else
            SetColumnStateInputKbnTotal(col)

        End If

        IsSettingData = False
    End Sub

    ''' <summary>
    ''' 列挿入/列削除後再設定処理
    ''' </summary>
    ''' <param name="insertcol">挿入された列</param>
    ''' <remarks></remarks>
    Private Sub ReSetResultInsertRow(ByVal insertcol As Integer)

        Dim meisaiid As Integer

        ' Visits the first column of each block. While a column insert is in progress, the table
        ' still has its rows in the order from before the insert.
        For col As Integer = 0 To shtGenkaShokyaku.MaxColumns - MeisaiColumnCount Step MeisaiColumnCount
            '列に紐付くmeisaiid
            meisaiid = col \ MeisaiColumnCount

            ' With a width of 5, inserting at column 5 maps column 0 to row 0, column 5 to -1 (no
            ' stored row), and column 10 to row 1.
            If insertcol = col Then
                'マスタに対応行が無く設定する情報もない
                SetResultRow(col, -1)

            ElseIf insertcol < col Then
                '行を挿入した場合は挿入した列より後の列は列番号が大きいため
                '設定すべき行は手前にくる（meisaiidは列/5）
                SetResultRow(col, meisaiid - 1)

            Else
                '行を挿入した場合は挿入した列より手前の列は列番号が等しい
                'meisaiidは列/5
                SetResultRow(col, meisaiid)
            End If

        Next
    End Sub

    ''' <summary>
    ''' Realigns blocks with stored rows after a deletion. Blocks from the deleted position onward
    ''' shifted one block to the left, so each reads the row one index higher.
    ''' </summary>
    Private Sub ReSetResultDeleteRow(ByVal deletecol As Integer)

        Dim meisaiid As Integer

        For col As Integer = 0 To shtGenkaShokyaku.MaxColumns - MeisaiColumnCount Step MeisaiColumnCount
            '列に紐付くmeisaiid
            meisaiid = col \ MeisaiColumnCount

            ' With a width of 5, deleting at column 5 maps column 0 to row 0, column 5 to row 2,
            ' and column 10 to row 3. An index past the end is treated as having no stored row.
            If deletecol = col Then
                '行を削除した場合は削除した列より後に全ての列がおちてくるため得る情報は後方の列の情報となる
                'meisaiidは列/5
                SetResultRow(col, meisaiid + 1)

            ElseIf deletecol < col Then
                '行を削除した場合は削除した列より後に全ての列がおちてくるため得る情報は後方の列の情報となる
                'meisaiidは列/5
                SetResultRow(col, meisaiid + 1)

            Else
                'meisaiidは列/5
                SetResultRow(col, meisaiid)


            End If

        Next

    End Sub

    ''' <summary>
    ''' Calls SetResultCell on row 35 of every block, from the first column of each.
    ''' </summary>
    Private Sub InitResultCell()
        For i As Integer = 0 To shtGenkaShokyaku.MaxColumns - 1 Step MeisaiColumnCount
            SetResultCell(i, 35)

        Next
    End Sub

#End Region


End Class

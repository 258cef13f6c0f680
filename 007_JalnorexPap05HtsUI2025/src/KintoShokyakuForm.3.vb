' Reads the sheet shtKintoShokyaku block by block into two paired detail tables in
' ShinkokushoInputData: one Kinto row and one Ichiji row per block, sharing a MeisaiID, with blank
' pairs optionally dropped. It can also append empty paired rows on request. Calculation goes
' through HtsB16x06CalcLogicGW: the input data is converted to a DataSet, sent to CalcControl or
' CalcBeppyo, and the returned DataSet is merged back with HtsCommon.SetCalcData.
' CalcBeppyoHtsB16x06 wraps that round trip in GetData and SetData, so the sheet is read before
' the call and redrawn after it. The remaining methods set labels and enable or disable function
' keys on UclBaseFunction in matching on/off pairs.
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025
Imports GrapeCity.Win.ElTabelle
Partial Public Class frmHtsB16x06_2
    Inherits frmHtsTreePageBase

#Region "共通変数の宣言"

#End Region

#Region " 長期画面 "
#Region "明細データ取得"
    ''' <summary>
    ''' Rebuilds both detail tables from the sheet, one block of MeisaiColumnCount columns at a
    ''' time, and gives each block's Kinto and Ichiji rows the same MeisaiID. When isPageSelect is
    ''' True, pairs that IsBlankMeisai judges empty are left out; otherwise every block is kept.
    ''' </summary>
    Private Sub GetDataB16x06Meisai(ByVal isPageSelect As Boolean)

        Dim maxMeisaiCol As Integer

        ' Advances only when a pair is actually added, so IDs run 0, 1, 2… without gaps even when
        ' blank blocks are skipped. With isPageSelect False it equals the block index.
        Dim iMeisaiID As Integer = 0

        ' Both tables are emptied first, so a repeated call replaces the rows instead of appending
        ' to them. If the loop then adds nothing, the tables stay empty.
        Me.ShinkokushoInputData.HtsB16x06KintoMeisaiData.M_HtsB16x06KintoMeisai.Clear()
        Me.ShinkokushoInputData.HtsB16x06IchijiMeisaiData.M_HtsB16x06IchijiMeisai.Clear()

        Dim firstCol As Integer = 0
        Dim rowB16x06KintoMeisai As Hts.Data2025.HtsB16x06KintoMeisaiData.M_HtsB16x06KintoMeisaiRow

        Dim rowB16x06IchijiMeisai As Hts.Data2025.HtsB16x06IchijiMeisaiData.M_HtsB16x06IchijiMeisaiRow

        ' Last zero-based column index; col is the first column of each block. Example: 12 columns
        ' and a step of 4 give block starts 0, 4 and 8.
        maxMeisaiCol = Me.shtKintoShokyaku.MaxColumns - 1

        For col As Integer = firstCol To maxMeisaiCol Step MeisaiColumnCount

            rowB16x06KintoMeisai = Me.ShinkokushoInputData.HtsB16x06KintoMeisaiData.M_HtsB16x06KintoMeisai.NewM_HtsB16x06KintoMeisaiRow
            rowB16x06KintoMeisai.JimushoID = UserContext.JimushoID
            rowB16x06KintoMeisai.NaibuID = UserContext.Komonsaki.NaibuID
            rowB16x06KintoMeisai.MeisaiID = iMeisaiID

            ' The input method from sheet row 1 is stored for every block. GetInputMethodKbn(col)
            ' then decides whether the Meisai-only rows are read.
            rowB16x06KintoMeisai.NInputMethodKbn = HtsCommon.GetNValue(Me.shtKintoShokyaku, New Position(col, 1))

            ' Rows 4, 6, 7, 28 and 29 are read only in Meisai input mode. In any other mode those
            ' fields keep the new row's defaults.
            If Me.GetInputMethodKbn(col) = InputMethodKbn.Meisai Then
                rowB16x06KintoMeisai.NShishutsuGengo = HtsCommon.GetNValue(Me.shtKintoShokyaku, New Position(col, 4))

                rowB16x06KintoMeisai.NShokyakuTsuki = HtsCommon.GetNValue(Me.shtKintoShokyaku, New Position(col, 6))

                rowB16x06KintoMeisai.NTokiTsuki = HtsCommon.GetNValue(Me.shtKintoShokyaku, New Position(col, 7))

                rowB16x06KintoMeisai.NYokukiKurikoshiFusokuGakuZenki = HtsCommon.GetNValue(Me.shtKintoShokyaku, New Position(col, 28))

                rowB16x06KintoMeisai.NYokukiKurikoshiFusokuGakuToki = HtsCommon.GetNValue(Me.shtKintoShokyaku, New Position(col, 29))
            End If

            rowB16x06KintoMeisai.NRoundKbn = HtsCommon.GetNValue(Me.shtKintoShokyaku, New Position(col, 2))

            rowB16x06KintoMeisai.NShisanShurui = HtsCommon.GetNValue(Me.shtKintoShokyaku, New Position(col, 3))

            rowB16x06KintoMeisai.NShishutsuGaku = HtsCommon.GetNValue(Me.shtKintoShokyaku, New Position(col, 5))

            rowB16x06KintoMeisai.NTokiShokyakuLimit = HtsCommon.GetNValue(Me.shtKintoShokyaku, New Position(col, 10))

            ' Stores whether the row-10 cell is write-only in the sheet rather than a value, so
            ' the cell's lock state is carried with the data.
            rowB16x06KintoMeisai.TokiShokyakuLimitKbn = Me.shtKintoShokyaku.Controller.IsCellWriteOnly(New Position(col, 10))

            ' This value is read from col+1, and the two Tekiyo values below are read from col+2
            ' and col+3 on row 12. These reads therefore reach into later columns of the same
            ' block, not only its first column.
            rowB16x06KintoMeisai.NKubunNumber = HtsCommon.GetNValue(Me.shtKintoShokyaku, New Position(col + 1, 11))

            ' Not read from the sheet: it is looked up in KubunNumberSub by block number. For
            ' example, col 8 with a step of 4 gives index 2.
            rowB16x06KintoMeisai.NKubunNumberSub = KubunNumberSub(col \ MeisaiColumnCount)

            rowB16x06KintoMeisai.NTekiyoJo = HtsCommon.GetNValue(Me.shtKintoShokyaku, New Position(col, 12))

            rowB16x06KintoMeisai.NTekiyoJo2 = HtsCommon.GetNValue(Me.shtKintoShokyaku, New Position(col + 2, 12))

            rowB16x06KintoMeisai.NTekiyoKo = HtsCommon.GetNValue(Me.shtKintoShokyaku, New Position(col + 3, 12))

            rowB16x06KintoMeisai.NTekiyoJoKoShokyakuRitsu = HtsCommon.GetNValue(Me.shtKintoShokyaku, New Position(col, 13))

            rowB16x06KintoMeisai.NSpecialShokyakuLimitGakuSoto = HtsCommon.GetNValue(Me.shtKintoShokyaku, New Position(col, 14))

            rowB16x06KintoMeisai.NSpecialShokyakuLimitGaku = HtsCommon.GetNValue(Me.shtKintoShokyaku, New Position(col, 15))

            rowB16x06KintoMeisai.NZenkiKurikoshiFusokuGaku = HtsCommon.GetNValue(Me.shtKintoShokyaku, New Position(col, 16))

            rowB16x06KintoMeisai.NTokiShokyakuGaku = HtsCommon.GetNValue(Me.shtKintoShokyaku, New Position(col, 18))

            rowB16x06KintoMeisai.NShokyakuFusokuGaku = HtsCommon.GetNValue(Me.shtKintoShokyaku, New Position(col, 19))

            rowB16x06KintoMeisai.NShokyakuChokaGaku = HtsCommon.GetNValue(Me.shtKintoShokyaku, New Position(col, 20))

            rowB16x06KintoMeisai.NZenkiKurikoshiGakuSoto = HtsCommon.GetNValue(Me.shtKintoShokyaku, New Position(col, 21))

            rowB16x06KintoMeisai.NZenkiKurikoshiGaku = HtsCommon.GetNValue(Me.shtKintoShokyaku, New Position(col, 22))

            rowB16x06KintoMeisai.NTokiKurikoshiGaku = HtsCommon.GetNValue(Me.shtKintoShokyaku, New Position(col, 23))

            rowB16x06KintoMeisai.NYokukiKurikoshiGaku = HtsCommon.GetNValue(Me.shtKintoShokyaku, New Position(col, 24))

            rowB16x06KintoMeisai.NYokukiKurikoshiFusokuGaku = HtsCommon.GetNValue(Me.shtKintoShokyaku, New Position(col, 25))

            rowB16x06KintoMeisai.NTokiKirisuteFusokuGaku = HtsCommon.GetNValue(Me.shtKintoShokyaku, New Position(col, 26))

            rowB16x06KintoMeisai.NTokiShokyakuLimitGakuTotal = HtsCommon.GetNValue(Me.shtKintoShokyaku, New Position(col, 17))

            rowB16x06KintoMeisai.NSashihikiYokukiKurikoshiGaku = HtsCommon.GetNValue(Me.shtKintoShokyaku, New Position(col, 29))

            rowB16x06KintoMeisai.NGappeiShokyakuFusokuGaku = HtsCommon.GetNValue(Me.shtKintoShokyaku, New Position(col, 30))

            rowB16x06KintoMeisai.NZenkiShokyakuGaku = HtsCommon.GetNValue(Me.shtKintoShokyaku, New Position(col, 8))

            rowB16x06KintoMeisai.NZenkiShokyakuTuki = HtsCommon.GetNValue(Me.shtKintoShokyaku, New Position(col, 9))

            '２表も作成する
            rowB16x06IchijiMeisai = Me.ShinkokushoInputData.HtsB16x06IchijiMeisaiData.M_HtsB16x06IchijiMeisai.NewM_HtsB16x06IchijiMeisaiRow
            ' The paired Ichiji row takes the same keys and MeisaiID so the two tables line up row
            ' for row. Its values come from rows 32 to 37 of the block's first column.
            rowB16x06IchijiMeisai.JimushoID = UserContext.JimushoID
            rowB16x06IchijiMeisai.NaibuID = UserContext.Komonsaki.NaibuID
            rowB16x06IchijiMeisai.MeisaiID = iMeisaiID

            rowB16x06IchijiMeisai.NShisanShurui = HtsCommon.GetNValue(Me.shtKintoShokyaku, New Position(col, 32))

            rowB16x06IchijiMeisai.NShishutsuGaku = HtsCommon.GetNValue(Me.shtKintoShokyaku, New Position(col, 33))

            rowB16x06IchijiMeisai.NZenkiShokyakuGakuSoto = HtsCommon.GetNValue(Me.shtKintoShokyaku, New Position(col, 34))

            rowB16x06IchijiMeisai.NZenkiShokyakuGaku = HtsCommon.GetNValue(Me.shtKintoShokyaku, New Position(col, 35))

            rowB16x06IchijiMeisai.NTokiShokyakuGaku = HtsCommon.GetNValue(Me.shtKintoShokyaku, New Position(col, 36))

            rowB16x06IchijiMeisai.NKimatsuChoboGaku = HtsCommon.GetNValue(Me.shtKintoShokyaku, New Position(col, 37))

            ' The blank check runs only for page selection. A blank pair is discarded by Continue
            ' For before either row is added, and iMeisaiID is not advanced.
            If isPageSelect Then
                If Me.IsBlankMeisai(rowB16x06KintoMeisai, rowB16x06IchijiMeisai) Then
                    Continue For
                End If
            End If

            ' Both rows are added together, so the two tables always grow by the same count.
            Me.ShinkokushoInputData.HtsB16x06KintoMeisaiData.M_HtsB16x06KintoMeisai.AddM_HtsB16x06KintoMeisaiRow(rowB16x06KintoMeisai)
            Me.ShinkokushoInputData.HtsB16x06IchijiMeisaiData.M_HtsB16x06IchijiMeisai.AddM_HtsB16x06IchijiMeisaiRow(rowB16x06IchijiMeisai)

            iMeisaiID += 1
        Next

        rowB16x06KintoMeisai = Nothing
        rowB16x06IchijiMeisai = Nothing

    End Sub
#End Region

#Region "明細データ追加"
    ''' <summary>
    ''' B16x06_1 明細データ追加
    ''' </summary>
    Private Sub AddDataB16x06KintoMeisai(ByVal MeisaiID As Integer)

        ' Appends one Kinto row with only the keys and TokiShokyakuLimitKbn set; every other field
        ' stays at the row default. The caller supplies MeisaiID, and nothing here checks it
        ' against rows already present.
        Dim rowB16x06KintoMeisai As Hts.Data2025.HtsB16x06KintoMeisaiData.M_HtsB16x06KintoMeisaiRow

        rowB16x06KintoMeisai = Me.ShinkokushoInputData.HtsB16x06KintoMeisaiData.M_HtsB16x06KintoMeisai.NewM_HtsB16x06KintoMeisaiRow
        rowB16x06KintoMeisai.JimushoID = UserContext.JimushoID
        rowB16x06KintoMeisai.NaibuID = UserContext.Komonsaki.NaibuID
        rowB16x06KintoMeisai.MeisaiID = MeisaiID


        ' A fresh row is marked as not write-only, the same flag that GetDataB16x06Meisai records
        ' from IsCellWriteOnly on row 10.
        rowB16x06KintoMeisai.TokiShokyakuLimitKbn = False

        Me.ShinkokushoInputData.HtsB16x06KintoMeisaiData.M_HtsB16x06KintoMeisai.AddM_HtsB16x06KintoMeisaiRow(rowB16x06KintoMeisai)

        rowB16x06KintoMeisai = Nothing

    End Sub

    ''' <summary>
    ''' Ichiji counterpart: adds a row with keys only. Calling it with the same MeisaiID as
    ''' AddDataB16x06KintoMeisai keeps the two tables paired.
    ''' </summary>
    Private Sub AddDataB16x06IchijiMeisai(ByVal MeisaiID As Integer)

        Dim rowB16x06IchijiMeisai As Hts.Data2025.HtsB16x06IchijiMeisaiData.M_HtsB16x06IchijiMeisaiRow

        rowB16x06IchijiMeisai = Me.ShinkokushoInputData.HtsB16x06IchijiMeisaiData.M_HtsB16x06IchijiMeisai.NewM_HtsB16x06IchijiMeisaiRow
        rowB16x06IchijiMeisai.JimushoID = UserContext.JimushoID
        rowB16x06IchijiMeisai.NaibuID = UserContext.Komonsaki.NaibuID
        rowB16x06IchijiMeisai.MeisaiID = MeisaiID

        Me.ShinkokushoInputData.HtsB16x06IchijiMeisaiData.M_HtsB16x06IchijiMeisai.AddM_HtsB16x06IchijiMeisaiRow(rowB16x06IchijiMeisai)

        rowB16x06IchijiMeisai = Nothing

    End Sub
#End Region

#Region "明細が空かどうかをチェックする"
    ''' <summary>
    ''' Returns False at the first check that finds content and True only if every check on both
    ''' rows passes. Text fields count as empty when equal to String.Empty, and amounts, months and
    ''' rates count as empty when zero.
    ''' </summary>
    Private Function IsBlankMeisai(ByVal rowB16x06KintoMeisai As Hts.Data2025.HtsB16x06KintoMeisaiData.M_HtsB16x06KintoMeisaiRow,
                                    ByVal rowB16x06IchijiMeisai As Hts.Data2025.HtsB16x06IchijiMeisaiData.M_HtsB16x06IchijiMeisaiRow) As Boolean

        If rowB16x06KintoMeisai.ShisanShurui.Equals(String.Empty) = False Then
            Return False
        End If

        ' The era is tested on its raw N value, so any value other than DBNull counts as input.
        If rowB16x06KintoMeisai.NShishutsuGengo IsNot DBNull.Value Then
            Return False
        End If

        If rowB16x06KintoMeisai.ShishutsuGaku <> 0 Then
            Return False
        End If

        If rowB16x06KintoMeisai.ShokyakuTsuki <> 0 Then
            Return False
        End If

        If rowB16x06KintoMeisai.TokiTsuki <> 0 Then
            Return False
        End If

        If rowB16x06KintoMeisai.TokiShokyakuLimit <> 0 Then
            Return False
        End If

        If rowB16x06KintoMeisai.KubunNumber Is DBNull.Value Then
            Return False
        End If

        If rowB16x06KintoMeisai.TekiyoJo Is DBNull.Value Then
            Return False
        End If

        If rowB16x06KintoMeisai.TekiyoJo2 Is DBNull.Value Then
            Return False
        End If

        If rowB16x06KintoMeisai.TekiyoKo Is DBNull.Value Then
            Return False
        End If

        If rowB16x06KintoMeisai.TekiyoJoKoShokyakuRitsu <> 0D Then
            Return False
        End If

        If rowB16x06KintoMeisai.SpecialShokyakuLimitGakuSoto <> 0 Then
            Return False
        End If

        If rowB16x06KintoMeisai.SpecialShokyakuLimitGaku <> 0 Then
            Return False
        End If

        If rowB16x06KintoMeisai.ZenkiKurikoshiFusokuGaku <> 0 Then
            Return False
        End If

        If rowB16x06KintoMeisai.TokiShokyakuLimitGakuTotal <> 0 Then
            Return False
        End If

        If rowB16x06KintoMeisai.TokiShokyakuGaku <> 0 Then
            Return False
        End If

        If rowB16x06KintoMeisai.ShokyakuFusokuGaku <> 0 Then
            Return False
        End If

        If rowB16x06KintoMeisai.ShokyakuChokaGaku <> 0 Then
            Return False
        End If

        If rowB16x06KintoMeisai.ZenkiKurikoshiGaku <> 0 Then
            Return False
        End If

        If rowB16x06KintoMeisai.ZenkiKurikoshiGakuSoto <> 0 Then
            Return False
        End If

        If rowB16x06KintoMeisai.TokiKurikoshiGaku <> 0 Then
            Return False
        End If

        If rowB16x06KintoMeisai.YokukiKurikoshiGaku <> 0 Then
            Return False
        End If

        If rowB16x06KintoMeisai.YokukiKurikoshiFusokuGaku <> 0 Then
            Return False
        End If

        If rowB16x06KintoMeisai.TokiKirisuteFusokuGaku <> 0 Then
            Return False
        End If

        If rowB16x06KintoMeisai.SashihikiYokukiKurikoshiGaku <> 0 Then
            Return False
        End If

        If rowB16x06KintoMeisai.YokukiKurikoshiFusokuGakuZenki <> 0 Then
            Return False
        End If

        If rowB16x06KintoMeisai.YokukiKurikoshiFusokuGakuToki <> 0 Then
            Return False
        End If

        If rowB16x06KintoMeisai.GappeiShokyakuFusokuGaku <> 0 Then
            Return False
        End If

        If rowB16x06KintoMeisai.ZenkiShokyakuGaku <> 0 Then
            Return False
        End If

        If rowB16x06KintoMeisai.ZenkiShokyakuTuki <> 0D Then
            Return False
        End If

        '２表の明細空チェック
        If rowB16x06IchijiMeisai.ShisanShurui.Equals(String.Empty) = False Then
            Return False
        End If

        ' The Ichiji checks are reached only after the Kinto row has passed all of its checks. Any
        ' nonzero Ichiji amount still keeps the pair.
        If rowB16x06IchijiMeisai.ShishutsuGaku <> 0 Then
            Return False
        End If

        If rowB16x06IchijiMeisai.ZenkiShokyakuGakuSoto <> 0 Then
            Return False
        End If

        If rowB16x06IchijiMeisai.ZenkiShokyakuGaku <> 0 Then
            Return False
        End If

        If rowB16x06IchijiMeisai.TokiShokyakuGaku <> 0 Then
            Return False
        End If

        If rowB16x06IchijiMeisai.KimatsuChoboGaku <> 0 Then
            Return False
        End If

        ' Reached only when both rows passed every check, so GetDataB16x06Meisai drops this pair
        ' when isPageSelect is True.
        Return True

    End Function
#End Region

#Region "計算制御"
    ''' <summary>
    ''' B16x06_1 計算制御
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub CalcControlHtsB16x06()

        ' Sends all input data, converted to a DataSet, to the gateway's CalcControl and merges
        ' the returned DataSet back into ShinkokushoInputData. The sheet is neither read nor
        ' redrawn here.
        Dim calcClass As HtsB16x06CalcLogicGW

        Dim dsCalcRequest As DataSet

        calcClass = New HtsB16x06CalcLogicGW()

        dsCalcRequest = New DataSet()

        dsCalcRequest = calcClass.CalcControl(Me.UserContext, HtsCommon.ToDataSetShinkokushoData(Me.ShinkokushoInputData))

        ' SetCalcData writes the gateway's results into ShinkokushoInputData, so the calculated
        ' values replace the ones that were sent.
        HtsCommon.SetCalcData(dsCalcRequest, Me.ShinkokushoInputData)

        ' The returned DataSet is disposed only after its contents have been merged.
        dsCalcRequest.Dispose()

        dsCalcRequest = Nothing
        calcClass = Nothing

    End Sub
#End Region

#Region "表・別表計算"
    ''' <summary>
    ''' B16x06_1 別表計算
    ''' </summary>
    Private Sub CalcBeppyoHtsB16x06()

        ' Returns at once while IsInsertColumn is True, so nothing is read, calculated or redrawn
        ' in that state.
        If Me.IsInsertColumn = True Then Exit Sub

        Dim calcClass As HtsB16x06CalcLogicGW

        Dim dsCalcRequest As DataSet

        calcClass = New HtsB16x06CalcLogicGW()

        dsCalcRequest = New DataSet()

        ' Order matters: GetData first copies the current sheet into ShinkokushoInputData. Without
        ' it, CalcBeppyo would work on whatever the data held before the latest edits.
        Me.GetData(False)

        dsCalcRequest = calcClass.CalcBeppyo(Me.UserContext, HtsCommon.ToDataSetShinkokushoData(Me.ShinkokushoInputData))

        HtsCommon.SetCalcData(dsCalcRequest, Me.ShinkokushoInputData)

        ' Writes the recalculated data back to the sheet. Without this step the results would stay
        ' in ShinkokushoInputData and the screen would show old figures.
        Me.SetData(False)

        dsCalcRequest.Dispose()

        dsCalcRequest = Nothing
        calcClass = Nothing

    End Sub
#End Region

#Region "ファンクション制御"
    ''' <summary>
    ''' ファンクション制御
    ''' </summary>
    Private Sub EnabledFunction()

        ' When UclBaseFunction is Nothing, no key is changed. Otherwise F6 to F8 get the add,
        ' insert and delete column labels and Shift+F6 and Shift+F7 get detail forward and back,
        ' all enabled. DisabledFunction clears exactly these five keys.
        If Not IsNothing(Me.UclBaseFunction) Then
            '表示・入力状態単位で制御する項目を定義

            Me.UclBaseFunction.F6KeyText = "列追加"
            Me.UclBaseFunction.F6Enabled = True

            Me.UclBaseFunction.F7KeyText = "列挿入"
            Me.UclBaseFunction.F7Enabled = True

            Me.UclBaseFunction.F8KeyText = "列削除"
            Me.UclBaseFunction.F8Enabled = True


            Me.UclBaseFunction.SF6KeyText = "明細前進"
            Me.UclBaseFunction.SF6Enabled = True

            Me.UclBaseFunction.SF7KeyText = "明細後退"
            Me.UclBaseFunction.SF7Enabled = True

        End If

    End Sub

    ''' <summary>
    ''' The F5 overwrite toggle is handled apart from the column keys, so it can be switched on or
    ''' off independently. DisabledFunctionResult clears it.
    ''' </summary>
    Private Sub EnabledFunctionResult()

        If Not IsNothing(Me.UclBaseFunction) Then
            '表示・入力状態単位で制御する項目を定義

            Me.UclBaseFunction.F5KeyText = "上書切替"
            Me.UclBaseFunction.F5Enabled = True

        End If

    End Sub

    ''' <summary>
    ''' Blanks the labels of and disables the same five keys that EnabledFunction sets, leaving F5
    ''' as it is. This method also does nothing when UclBaseFunction is Nothing.
    ''' </summary>
    Private Sub DisabledFunction()

        If Not IsNothing(Me.UclBaseFunction) Then
            '表示・入力状態単位で制御する項目を定義

            Me.UclBaseFunction.F6KeyText = ""
            Me.UclBaseFunction.F6Enabled = False

            Me.UclBaseFunction.F7KeyText = ""
            Me.UclBaseFunction.F7Enabled = False

            Me.UclBaseFunction.F8KeyText = ""
            Me.UclBaseFunction.F8Enabled = False

            Me.UclBaseFunction.SF6KeyText = ""
            Me.UclBaseFunction.SF6Enabled = False

            Me.UclBaseFunction.SF7KeyText = ""
            Me.UclBaseFunction.SF7Enabled = False

        End If

    End Sub

    ''' <summary>
    ''' Mirror of EnabledFunctionResult: blanks and disables F5 only.
    ''' </summary>
    Private Sub DisabledFunctionResult()

        If Not IsNothing(Me.UclBaseFunction) Then
            '表示・入力状態単位で制御する項目を定義

            Me.UclBaseFunction.F5KeyText = ""
            Me.UclBaseFunction.F5Enabled = False

        End If

    End Sub

#End Region
#End Region
End Class

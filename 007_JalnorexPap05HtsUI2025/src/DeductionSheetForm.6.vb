' Drives one page of the filing data: entering the page recalculates the whole filing, sets which
' amount boxes can be edited from two flags on the first relation row, and loads values into the
' controls. Leaving the page checks the input, reads the controls back, and removes blank rows
' from the addition and deduction grids before renumbering them. Validated handlers rerun the page
' calculation after an edit, and KeyExit handlers move focus into the two grids. Every handler
' reaches the data through the ShinkokushoInputData cast. The KeyExit handlers rely on the flags
' that PageAfterSelect has already set from null to False.
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports GrapeCity.Win.ElTabelle
Imports GrapeCity.Win.ElTabelle.SpreadExtension
Imports GrapeCity.Win.Input
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.UI2025.HtsConstants

Partial Public Class frmHtsB04
    Inherits frmHtsTreePageBase

#Region "メンバー"

    ''' <summary>申告書データオブジェクトを取得します。</summary>
    Private ReadOnly Property ShinkokushoInputData() As HtsShinkokushoInputData
        Get
            ' If HtsData holds another type, CType throws InvalidCastException. If it is Nothing,
            ' the property returns Nothing, which PageAfterSelect checks for.
            Return CType(HtsData, HtsShinkokushoInputData)
        End Get
    End Property

#End Region

#Region "初期化処理"

#End Region

#Region "入力チェック処理"

    ''' <summary>
    ''' ■□■ 依頼情報番号 □■□
    ''' ページ表示時に入力チェックが必要なコントロールもしくはプログラムを記述します。
    ''' Trueを返すと入力チェックは正常、Falseを返すと入力チェックに失敗したとしてページを移動しません。
    ''' </summary>
    Protected Overrides Function PageBeforeSelect() As Boolean
        Try
            ' When PageCheck returns True, the method returns True at once, without saving or
            ' disabling F9.
            If PageCheck() Then
                Return True
            End If
            ' This path runs only when PageCheck returns False. It saves the page and disables F9,
            ' then falls through to return False. An exception in any step shows an error message
            ' and also ends in False.
            PageSave()
            SetF9KeyDisable() ''個人戻り対応
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex))
        End Try
        Return False
    End Function

#End Region

#Region "データセット処理"

    Protected Overrides Sub PageAfterSelect()
        Try

            ' When the input data or its B04 data is missing, every step up to SetData is skipped,
            ' but F9 and SetEnabled below still run.
            If ShinkokushoInputData IsNot Nothing AndAlso _
                ShinkokushoInputData.HtsB04Data IsNot Nothing Then

                'FISCAL_SERVICE_CLASS 2015/06/02 複数税目対応 Start
                HtsCommon.CalcHtsAllNoLimitCheck(Me.UserContext, Me.ShinkokushoInputData)
                'FISCAL_SERVICE_CLASS 2015/06/02 複数税目対応 End

                ' 20120827 Add Start >>>
                ' 所得計算控除税額：計算区分に従い、コントロールを制御する
                If Me.ShinkokushoInputData.HtsBeppyoRelationData.M_HtsBeppyoRelation.Count > 0 Then

                    ' 20121218 Mod Start >>>
                    ' 所得計算控除税額：計算区分 IsNull の場合にエラーとならないよう修正
                    ' 所得計算控除税額：控除計算区分がTrueの場合、計算区分：消費税及び地方消費税の額を活性化する

                    If Me.ShinkokushoInputData.HtsBeppyoRelationData.M_HtsBeppyoRelation(0).IsShotokuCalcNozeiJutoKbnNull Then
                        ' A null flag is written back into the row as False rather than only
                        ' treated as False. Reading a null column from a typed row would throw on
                        ' the comparison below.
                        Me.ShinkokushoInputData.HtsBeppyoRelationData.M_HtsBeppyoRelation(0).ShotokuCalcNozeiJutoKbn = False
                    End If

                    ' True makes the tax amount box editable and turns the first profit/loss box
                    ' into a read-only, lavender field that Tab skips.
                    If Me.ShinkokushoInputData.HtsBeppyoRelationData.M_HtsBeppyoRelation(0).ShotokuCalcNozeiJutoKbn = True Then
                        UIUtil.SetEnable(Me.txtNozeiJutoKin, True) ' コントロールを100%不活性にすることは不可能なので、ここは強制的にTRUE設定
                        Me.txtTokiRiekiKessonGaku1.ReadOnly = True
                        ' This lavender shade is the read-only colour used throughout this file.
                        ' The same RGB value (220, 210, 255) appears on the gross-flag boxes
                        ' below.
                        Me.txtTokiRiekiKessonGaku1.BackColor = System.Drawing.Color.FromArgb(CType(220, Byte), CType(210, Byte), CType(255, Byte))
                        ' The trailing 0 in this pattern keeps a zero amount visible as 0 in a
                        ' read-only box. The editable boxes use a pattern ending in ### and no
                        ' zero text, so they do not force a 0.
                        Me.txtTokiRiekiKessonGaku1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
                        Me.txtTokiRiekiKessonGaku1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
                        Me.txtTokiRiekiKessonGaku1.TabStop = False
                    Else
                        ' This branch changes only the tax amount box and its two labels.
                        ' txtTokiRiekiKessonGaku1 keeps whatever state it already had.
                        UIUtil.SetEnable(Me.txtNozeiJutoKin, False)
                        UIUtil.SetEnable(Me.lblNozeiJutoKin1, False)
                        UIUtil.SetEnable(Me.lblNozeiJutoKin2, False)
                    End If
                    ' 20121218 Mod End <<<

                    ' 所得計算×グロス区分に応じた制御
                    If Me.ShinkokushoInputData.HtsBeppyoRelationData.M_HtsBeppyoRelation(0).IsShotokuCalcGskKbnNull Then
                        ' Defaulted and stored as False for the same reason as the flag above. The
                        ' KeyExit handlers for txtGensanNinyoGaku2 and txtGensanForeign3 read this
                        ' value directly.
                        Me.ShinkokushoInputData.HtsBeppyoRelationData.M_HtsBeppyoRelation(0).ShotokuCalcGskKbn = False
                    End If

                    ' False opens both amount boxes for input: white background, blank-zero format
                    ' and a tab stop. True makes both read-only, lavender, show zero, and skipped
                    ' by Tab.
                    If Me.ShinkokushoInputData.HtsBeppyoRelationData.M_HtsBeppyoRelation(0).ShotokuCalcGskKbn = False Then
                        Me.txtKasanShokyakuChokagaku2.ReadOnly = False
                        Me.txtKasanShokyakuChokagaku2.BackColor = System.Drawing.Color.White
                        Me.txtKasanShokyakuChokagaku2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
                        Me.txtKasanShokyakuChokagaku2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
                        Me.txtKasanShokyakuChokagaku2.TabStop = True

                        Me.txtGensanNinyoGaku2.ReadOnly = False
                        Me.txtGensanNinyoGaku2.BackColor = System.Drawing.Color.White
                        Me.txtGensanNinyoGaku2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
                        Me.txtGensanNinyoGaku2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
                        Me.txtGensanNinyoGaku2.TabStop = True

                    Else
                        ' With the gross flag on, txtGensanNinyoGaku2 has no tab stop, so the jump
                        ' into the addition grid is handled from txtGensanForeign3 instead.
                        Me.txtKasanShokyakuChokagaku2.ReadOnly = True
                        Me.txtKasanShokyakuChokagaku2.BackColor = System.Drawing.Color.FromArgb(CType(220, Byte), CType(210, Byte), CType(255, Byte))
                        Me.txtKasanShokyakuChokagaku2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
                        Me.txtKasanShokyakuChokagaku2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
                        Me.txtKasanShokyakuChokagaku2.TabStop = False

                        Me.txtGensanNinyoGaku2.ReadOnly = True
                        Me.txtGensanNinyoGaku2.BackColor = System.Drawing.Color.FromArgb(CType(220, Byte), CType(210, Byte), CType(255, Byte))
                        Me.txtGensanNinyoGaku2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
                        Me.txtGensanNinyoGaku2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
                        Me.txtGensanNinyoGaku2.TabStop = False
                    End If

                End If
                ' 20120827 Add End <<<

                SetData(True)
            End If
            ' This runs whether or not data was loaded, and re-enables the F9 key that
            ' PageBeforeSelect disables on its save path.
            SetF9KeyEnable() ''個人戻り対応

            '▼介護対応 06/03/06 
            SetEnabled()
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex))
        End Try
    End Sub

#End Region

#Region "データ取得処理"

    ''' <summary>
    ''' Reads the controls into the data set and recalculates. It then drops every grid row whose
    ''' category column is null and renumbers the rest, so the stored IDs stay in sequence from 0.
    ''' </summary>
    Protected Overrides Function PageSave() As Boolean
        GetData(True)
        CalcControlHtsB04x01()
        'FISCAL_SERVICE_CLASS 2015/06/02 複数税目対応 Start
        'DataSetの整合性を担保するため空行のデータは削除する(追加計算表・控除計算表)
        Dim rowKasan As HtsB04KasanMeisaiData.M_HtsB04KasanMeisaiRow
        Dim rowGenzan As HtsB04GenzanMeisaiData.M_HtsB04GenzanMeisaiRow
        Dim intLoop1 As Integer
        Dim intLoop2 As Integer
        Dim i As Integer
        Dim j As Integer
        '下段から消去し、整合性が取れなくなるのを防ぐ
        For intLoop1 = Me.ShinkokushoInputData.HtsB04KasanMeisaiData.M_HtsB04KasanMeisai.Count - 1 To 0 Step -1
            ' Worked case: four rows where rows 1 and 2 are blank. The loop keeps 3, removes 2,
            ' removes 1 and keeps 0. A forward loop would skip the row that slides into a removed
            ' slot.
            rowKasan = Me.ShinkokushoInputData.HtsB04KasanMeisaiData.M_HtsB04KasanMeisai(intLoop1)
            ' A row counts as blank only by its category column. Any amounts it holds are
            ' discarded with it.
            If rowKasan.IsKasanMeisaiKbnNull Then
                Me.ShinkokushoInputData.HtsB04KasanMeisaiData.M_HtsB04KasanMeisai.RemoveM_HtsB04KasanMeisaiRow(rowKasan)
            End If
        Next intLoop1
        '消去された行の番号を敬意得るため上段から再採番
        For i = 0 To Me.ShinkokushoInputData.HtsB04KasanMeisaiData.M_HtsB04KasanMeisai.Count - 1
            ' IDs become i, so three remaining rows get 0, 1 and 2, as GetData numbers them. An
            ' empty table leaves both loops idle.
            Me.ShinkokushoInputData.HtsB04KasanMeisaiData.M_HtsB04KasanMeisai(i).KasanMeisaiID = i
        Next i
        '下段から消去し、整合性が取れなくなるのを防ぐ
        For intLoop2 = Me.ShinkokushoInputData.HtsB04GenzanMeisaiData.M_HtsB04GenzanMeisai.Count - 1 To 0 Step -1
            ' Same bottom-up removal as the addition grid, keyed on the deduction category column.
            rowGenzan = Me.ShinkokushoInputData.HtsB04GenzanMeisaiData.M_HtsB04GenzanMeisai(intLoop2)
            If rowGenzan.IsGenzanMeisaiKbnNull Then
                Me.ShinkokushoInputData.HtsB04GenzanMeisaiData.M_HtsB04GenzanMeisai.RemoveM_HtsB04GenzanMeisaiRow(rowGenzan)
            End If
        Next intLoop2
        '消去された行の番号を敬意得るため上段から再採番
        For j = 0 To Me.ShinkokushoInputData.HtsB04GenzanMeisaiData.M_HtsB04GenzanMeisai.Count - 1
            ' Same numbering as the addition grid: four remaining rows get 0, 1, 2, 3.
            Me.ShinkokushoInputData.HtsB04GenzanMeisaiData.M_HtsB04GenzanMeisai(j).GenzanMeisaiID = j
        Next j
        'FISCAL_SERVICE_CLASS 2015/06/02 複数税目対応 End
    End Function

#End Region

#Region "フォームイベント処理"

    Private Sub frmHtsB04_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' In both grids, Enter does not leave the grid, and Tab moves between cells instead of
            ' leaving the grid. InitCell runs after these settings.
            shtKasan.Controller.IsFocusMoveOnEnter = False
            shtKasan.Controller.IsCellMoveOnTab = True
            shtKasan.Controller.IsMoveOnTab = False
            shtKasan.Controller.InitCell()

            shtGensan.Controller.IsFocusMoveOnEnter = False
            shtGensan.Controller.IsCellMoveOnTab = True
            shtGensan.Controller.IsMoveOnTab = False
            shtGensan.Controller.InitCell()

            'ADD start 20110511
            '項目ガイドタイトルの取得
            KasanItemGuide.GuideTitle = HtsGuideObserver.GetKomokuGuideTitle(UserContext, ShinkokushoInputData.CmmKomokuGuideData, HtsGuideObserver.KomokuGuideShurui.KbnAddB04)
            ' If the input data is Nothing at load time, these lines throw, and the catch below
            ' shows an error. In that case the guide titles and observers are not set.
            GensanItemGuide.GuideTitle = HtsGuideObserver.GetKomokuGuideTitle(UserContext, ShinkokushoInputData.CmmKomokuGuideData, HtsGuideObserver.KomokuGuideShurui.KbnDiffB04)

            '項目ガイドの表示"追加計算表"
            guiKomoku9Observer = New HtsGuideObserver(Me, KasanItemGuide)
            ' Each observer is given the guide control whose title was just set. The addition and
            ' deduction guides stay in separate fields.
            guiKomoku10Observer = New HtsGuideObserver(Me, GensanItemGuide)
            'ADD end 20110511
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex))
        End Try
    End Sub

#End Region

#Region "計算処理"

#End Region

#Region "独自計算処理"

#End Region

#Region "外部（子）ウィンドウ起動処理"

#End Region

#Region "外部（子）ウィンドウコールバック処理"

#End Region

#Region "コントロールイベントハンドラ"

#Region "テキストボックス"
    'FISCAL_SERVICE_CLASS 2015/06/02 複数税目対応 Start
    Private Sub txtGensanNinyoGaku2_KeyExit(ByVal sender As System.Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles txtGensanNinyoGaku2.KeyExit
        Try
            ' Indexes row 0 directly. An empty relation table throws here, and the catch shows the
            ' error. The jump applies only while this box is editable, which is when the gross
            ' flag is False.
            If Me.ShinkokushoInputData.HtsBeppyoRelationData.M_HtsBeppyoRelation(0).ShotokuCalcGskKbn = False Then
                If e.Key = ExitKeys.Enter OrElse e.Key = ExitKeys.Right Then
                    ' Target is the second-to-last column of the last row. For a grid of 5 columns
                    ' and 10 rows, that is column 3, row 9.
                    Me.shtKasan.ActivePosition = New Position(Me.shtKasan.MaxColumns - 2, Me.shtKasan.MaxRows - 1)
                    Me.shtKasan.Focus()
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex))
        End Try
    End Sub

    Private Sub txtGensanKurimodoshiKanpuKin3_KeyExit(ByVal sender As System.Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles txtGensanKurimodoshiKanpuKin3.KeyExit
        Try
            ' Tab or Down from this last refund box enters the deduction grid at its first cell
            ' (0, 0).
            If e.Key = ExitKeys.Tab OrElse e.Key = ExitKeys.Down Then
                Me.shtGensan.ActivePosition = New Position(0, 0)
                Me.shtGensan.Focus()
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex))
        End Try
    End Sub

    Private Sub txtKanrenshaShiharaiRishiSonkinFusannyu3_KeyExit(ByVal sender As System.Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles txtKanrenshaShiharaiRishiSonkinFusannyu3.KeyExit
        Try
            If e.Key = ExitKeys.Enter OrElse e.Key = ExitKeys.Right Then
                ' If the deduction grid's active cell is already the second-to-last column of the
                ' last row, the handler leaves without moving focus.
                If Me.shtGensan.ActivePosition.Column = shtGensan.MaxColumns - 2 Then

                    If Me.shtGensan.ActivePosition.Row = shtGensan.MaxRows - 1 Then
                        'ActiveCellが制御対象外の時
                        Exit Sub
                    End If
                End If
                ' Otherwise the active cell is set to that cell and the grid takes focus. For 6
                ' columns and 8 rows, that is column 4, row 7.
                Me.shtGensan.ActivePosition = New Position(Me.shtGensan.MaxColumns - 2, Me.shtGensan.MaxRows - 1)
                Me.shtGensan.Focus()
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex))
        End Try
    End Sub

    Private Sub txtYakuinKyuyoFusannyugaku3_KeyExit(ByVal sender As System.Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles txtYakuinKyuyoFusannyugaku3.KeyExit
        Try
            ' Tab or Down from this box enters the addition grid at its first cell (0, 0).
            If e.Key = ExitKeys.Tab OrElse e.Key = ExitKeys.Down Then
                Me.shtKasan.ActivePosition = New Position(0, 0)
                Me.shtKasan.Focus()
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex))
        End Try
    End Sub

    Private Sub txtGensanForeign3_KeyExit(ByVal sender As System.Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles txtGensanForeign3.KeyExit
        Try
            ' This is the counterpart of the txtGensanNinyoGaku2 handler. It jumps to the same
            ' addition-grid cell only when the gross flag is True, which is when that box is
            ' read-only.
            If Me.ShinkokushoInputData.HtsBeppyoRelationData.M_HtsBeppyoRelation(0).ShotokuCalcGskKbn Then
                If e.Key = ExitKeys.Enter OrElse e.Key = ExitKeys.Right Then
                    Me.shtKasan.ActivePosition = New Position(Me.shtKasan.MaxColumns - 2, Me.shtKasan.MaxRows - 1)
                    Me.shtKasan.Focus()
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex))
        End Try
    End Sub

    Private Sub txtTokiRiekiKessonHaito_Validated(sender As System.Object, e As System.EventArgs) Handles txtTokiRiekiKessonHaito.Validated
        Try
            ' Modified is True only after the user changes the text. Clearing it after
            ' CalcBeppyoHtsB04x01 keeps a second Validated event without a new edit from
            ' recalculating again. The same pattern repeats in every handler below.
            If Me.txtTokiRiekiKessonHaito.Modified = True Then
                Me.CalcBeppyoHtsB04x01()
                Me.txtTokiRiekiKessonHaito.Modified = False
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex))
        End Try
    End Sub

    Private Sub txtTokiRiekiKessonGaku1_Validated(sender As System.Object, e As System.EventArgs) Handles txtTokiRiekiKessonGaku1.Validated
        Try
            If Me.txtTokiRiekiKessonGaku1.Modified = True Then
                ' This box may be read-only when the tax flag is True, so in that state the
                ' recalculation follows only from changes the user can still make there.
                Me.CalcBeppyoHtsB04x01()
                Me.txtTokiRiekiKessonGaku1.Modified = False
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex))
        End Try
    End Sub

    Private Sub txtNozeiJutoKin_Validated(sender As System.Object, e As System.EventArgs) Handles txtNozeiJutoKin.Validated
        Try
            If Me.txtNozeiJutoKin.Modified = True Then
                ' The tax amount box reaches this handler with an edit only while
                ' ShotokuCalcNozeiJutoKbn is True, because PageAfterSelect disables it otherwise.
                Me.CalcBeppyoHtsB04x01()
                Me.txtNozeiJutoKin.Modified = False
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex))
        End Try
    End Sub

    Private Sub txtTokiRiekiKessonOther_Validated(sender As System.Object, e As System.EventArgs) Handles txtTokiRiekiKessonOther.Validated
        Try
            If Me.txtTokiRiekiKessonOther.Modified = True Then
                Me.CalcBeppyoHtsB04x01()
                Me.txtTokiRiekiKessonOther.Modified = False
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex))
        End Try
    End Sub

    Private Sub txtKasanShokyakuChokagaku2_Validated(sender As System.Object, e As System.EventArgs) Handles txtKasanShokyakuChokagaku2.Validated
        Try
            If Me.txtKasanShokyakuChokagaku2.Modified = True Then
                ' Editable only while the gross flag is False, so in practice edits here trigger
                ' recalculation only in that state.
                Me.CalcBeppyoHtsB04x01()
                Me.txtKasanShokyakuChokagaku2.Modified = False
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex))
        End Try
    End Sub

    Private Sub txtGensanNinyoGaku2_Validated(sender As System.Object, e As System.EventArgs) Handles txtGensanNinyoGaku2.Validated
        Try
            If Me.txtGensanNinyoGaku2.Modified = True Then
                ' Subject to the same gross-flag rule as the box above. It also has its own
                ' KeyExit handler, which moves focus into the addition grid.
                Me.CalcBeppyoHtsB04x01()
                Me.txtGensanNinyoGaku2.Modified = False
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex))
        End Try
    End Sub

    Private Sub txtGensanForeign3_Validated(sender As System.Object, e As System.EventArgs) Handles txtGensanForeign3.Validated
        Try
            If Me.txtGensanForeign3.Modified = True Then
                ' Besides this recalculation, txtGensanForeign3 moves focus into the addition grid
                ' on Enter or Right when the gross flag is True.
                Me.CalcBeppyoHtsB04x01()
                Me.txtGensanForeign3.Modified = False
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex))
        End Try
    End Sub

    Private Sub txtGensanJuzo3_Validated(sender As System.Object, e As System.EventArgs) Handles txtGensanJuzo3.Validated
        Try
            If Me.txtGensanJuzo3.Modified = True Then
                Me.CalcBeppyoHtsB04x01()
                Me.txtGensanJuzo3.Modified = False
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex))
        End Try
    End Sub

    Private Sub txtGensanTekikakuGenbutsu3_Validated(sender As System.Object, e As System.EventArgs) Handles txtGensanTekikakuGenbutsu3.Validated
        Try
            If Me.txtGensanTekikakuGenbutsu3.Modified = True Then
                ' If the calculation throws, the error is shown and Modified stays True, so the
                ' next validation tries again.
                Me.CalcBeppyoHtsB04x01()
                Me.txtGensanTekikakuGenbutsu3.Modified = False
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex))
        End Try
    End Sub

    Private Sub txtGensanKagonoKanpuKin2_Validated(sender As System.Object, e As System.EventArgs) Handles txtGensanKagonoKanpuKin2.Validated
        Try
            If Me.txtGensanKagonoKanpuKin2.Modified = True Then
                Me.CalcBeppyoHtsB04x01()
                Me.txtGensanKagonoKanpuKin2.Modified = False
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex))
        End Try
    End Sub

    Private Sub txtGensanKurimodoshiKanpuKin3_Validated(sender As System.Object, e As System.EventArgs) Handles txtGensanKurimodoshiKanpuKin3.Validated
        Try
            If Me.txtGensanKurimodoshiKanpuKin3.Modified = True Then
                ' Validated may fire after KeyExit has already moved focus into the deduction
                ' grid. The recalculation still runs from the saved edit.
                Me.CalcBeppyoHtsB04x01()
                Me.txtGensanKurimodoshiKanpuKin3.Modified = False
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex))
        End Try
    End Sub

    Private Sub txtKumiaiSonshitsuGaku2_Validated(sender As System.Object, e As System.EventArgs) Handles txtKumiaiSonshitsuGaku2.Validated
        Try
            If Me.txtKumiaiSonshitsuGaku2.Modified = True Then
                Me.CalcBeppyoHtsB04x01()
                Me.txtKumiaiSonshitsuGaku2.Modified = False
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex))
        End Try
    End Sub

    Private Sub txtNewKoshoTankohiKojo2_Validated(sender As System.Object, e As System.EventArgs) Handles txtNewKoshoTankohiKojo2.Validated
        Try
            If Me.txtNewKoshoTankohiKojo2.Modified = True Then
                Me.CalcBeppyoHtsB04x01()
                Me.txtNewKoshoTankohiKojo2.Modified = False
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex))
        End Try
    End Sub

    'FISCAL_SERVICE_CLASS 2015/06/02 複数税目対応 End
    Private Sub txtTaigaisenpaku3_Validated(sender As System.Object, e As System.EventArgs) Handles txtTaigaisenpaku3.Validated
        Try
            ' Same recalculate-then-clear step as the other amount boxes. Any edit to this box
            ' reruns the full page calculation.
            If Me.txtTaigaisenpaku3.Modified = True Then
                Me.CalcBeppyoHtsB04x01()
                Me.txtTaigaisenpaku3.Modified = False
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex))
        End Try
    End Sub
#End Region

#Region "スプレッド"

#End Region

#End Region

End Class

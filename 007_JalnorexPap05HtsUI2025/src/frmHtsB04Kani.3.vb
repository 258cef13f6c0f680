' Runs one page of a tree-page form: it recalculates the return data when the page is entered,
' saves it and removes empty rows when the page is left, and keeps derived fields up to date while
' the user types. PageAfterSelect reads two flags from the first relation row and uses them to
' decide which numeric inputs are editable, read-only or disabled. It then loads the data into the
' controls. PageBeforeSelect runs PageCheck, then PageSave, which reads the controls back,
' recalculates, drops detail rows with no category and renumbers the rest. KeyExit handlers move
' focus between text boxes and the two grid sheets, and Validated handlers recalculate only when a
' box was actually edited.
Option Strict On
Option Explicit On

Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Framework.UI.UIUtil
Imports Jalnorex.Pap05.Framework.Data

Partial Public Class frmHtsB04Kani
    Inherits frmHtsTreePageBase

    ''' <summary>
    ''' Casts the base page's HtsData to the concrete input-data type used by every method here. It
    ''' yields Nothing when HtsData is Nothing and throws when HtsData holds another type.
    ''' </summary>
    Private ReadOnly Property ShinkokushoInputData() As HtsShinkokushoInputData
        Get
            Return CType(Me.HtsData, HtsShinkokushoInputData)
        End Get
    End Property

#Region "ページの基本動作"

    ''' <summary>
    ''' ページ遷移前に行う処理
    ''' </summary>
    ''' <returns>処理継続可能であればFalse</returns>
    ''' <remarks></remarks>
    Protected Overrides Function PageBeforeSelect() As Boolean
        ' The function has no Return on the success path, so once the save and the F9 change
        ' finish it returns the default False, which the summary treats as "may continue".
        Try
            'データの保存チェック
            If Me.PageCheck Then
                ' Returning True here skips both the save and the F9 key change.
                Return True
            End If
            'データを保存する
            Me.PageSave()

            'ファンクションキー制御
            Me.SetF9KeyDisable()

        Catch ex As Exception
            ' The exception is only shown, and the function then returns the default False.
            ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex))
        End Try
    End Function

    ''' <summary>
    ''' ページ遷移時に行う処理
    ''' </summary>
    ''' <remarks></remarks>
    Protected Overrides Sub PageAfterSelect()
        Try
            ' Both the input data and its B04 part must exist. Otherwise the page skips
            ' recalculation, the editability setup and SetData, and only re-enables F9.
            If Me.ShinkokushoInputData IsNot Nothing AndAlso Me.ShinkokushoInputData.HtsB04Data IsNot Nothing Then
                ' The whole return is recalculated before the flags are read, so the controls
                ' filled by SetData below show current totals.
                HtsCommon.CalcHtsAllNoLimitCheck(Me.UserContext, Me.ShinkokushoInputData)

                ' Only row 0 of the relation table is consulted. When the table is empty, the
                ' editability block is skipped but SetData still runs.
                If 0 < Me.ShinkokushoInputData.HtsBeppyoRelationData.M_HtsBeppyoRelation.Count Then

                    '所得税額控除制度　課税所得金額の計算の特例の適用を受ける
                    If Me.ShinkokushoInputData.HtsBeppyoRelationData.M_HtsBeppyoRelation(0).IsShotokuCalcNozeiJutoKbnNull Then
                        ' A null flag is stored as False, so the comparisons below read a value
                        ' instead of hitting a typed-DataSet null column, which throws.
                        Me.ShinkokushoInputData.HtsBeppyoRelationData.M_HtsBeppyoRelation(0).ShotokuCalcNozeiJutoKbn = False
                    End If

                    ' When this flag is True, txtNozeiJutoKin becomes enterable and
                    ' txtTokiRiekiKessonGaku1 is locked. When it is False, txtNozeiJutoKin and its
                    ' two labels are disabled, and txtTokiRiekiKessonGaku1 is left as it is.
                    If Me.ShinkokushoInputData.HtsBeppyoRelationData.M_HtsBeppyoRelation(0).ShotokuCalcNozeiJutoKbn = True Then
                        SetEnable(Me.txtNozeiJutoKin)
                        Me.txtTokiRiekiKessonGaku1.ReadOnly = True
                        Me.txtTokiRiekiKessonGaku1.BackColor = Color.FromArgb(220, 210, 255)
                        ' The locked style uses a pattern ending in 0, which forces a digit, so a
                        ' zero amount shows as 0. The editable pattern ends in ### and has no
                        ' forced digit.
                        Me.txtTokiRiekiKessonGaku1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
                        Me.txtTokiRiekiKessonGaku1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
                        Me.txtTokiRiekiKessonGaku1.TabStop = False
                    Else
                        SetEnable(Me.txtNozeiJutoKin, False)
                        SetEnable(Me.lblNozeiJutoKin1, False)
                        SetEnable(Me.lblNozeiJutoKin2, False)
                    End If

                    '特定の金額を課税留保金額に算入する場合の控除をする金額の計算の特例の適用を受ける
                    If Me.ShinkokushoInputData.HtsBeppyoRelationData.M_HtsBeppyoRelation(0).IsShotokuCalcGskKbnNull Then
                        Me.ShinkokushoInputData.HtsBeppyoRelationData.M_HtsBeppyoRelation(0).ShotokuCalcGskKbn = False
                    End If

                    ' With the second flag False, both amount boxes become white, writable tab
                    ' stops. With True, they get the same lavender, read-only, non-tab-stop style
                    ' as the locked box above.
                    If Me.ShinkokushoInputData.HtsBeppyoRelationData.M_HtsBeppyoRelation(0).ShotokuCalcGskKbn = False Then
                        Me.txtKasanShokyakuChokagaku2.ReadOnly = False
                        Me.txtKasanShokyakuChokagaku2.BackColor = Color.White
                        Me.txtKasanShokyakuChokagaku2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
                        Me.txtKasanShokyakuChokagaku2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
                        Me.txtKasanShokyakuChokagaku2.TabStop = True
                        Me.txtGensanNinyoGaku2.ReadOnly = False
                        Me.txtGensanNinyoGaku2.BackColor = Color.White
                        Me.txtGensanNinyoGaku2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
                        Me.txtGensanNinyoGaku2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
                        Me.txtGensanNinyoGaku2.TabStop = True
                    Else
                        '特例（０以外）のときは、入力させない 
                        Me.txtKasanShokyakuChokagaku2.ReadOnly = True
                        Me.txtKasanShokyakuChokagaku2.BackColor = Color.FromArgb(220, 210, 255)
                        Me.txtKasanShokyakuChokagaku2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
                        Me.txtKasanShokyakuChokagaku2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
                        Me.txtKasanShokyakuChokagaku2.TabStop = False
                        Me.txtGensanNinyoGaku2.ReadOnly = True
                        Me.txtGensanNinyoGaku2.BackColor = Color.FromArgb(220, 210, 255)
                        Me.txtGensanNinyoGaku2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
                        Me.txtGensanNinyoGaku2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
                        Me.txtGensanNinyoGaku2.TabStop = False
                    End If
                End If

                'データセット
                Me.SetData(True)
            End If

            'ファンクションキー制御
            Me.SetF9KeyEnable()

        Catch ex As Exception
            ' Any failure during recalculation or control setup is shown, and the F9 enable is
            ' skipped.
            ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex))
        End Try
    End Sub

    ''' <summary>
    ''' データ保存処理
    ''' </summary>
    ''' <remarks></remarks>
    Protected Overrides Function PageSave() As Boolean
        ' Control values are copied into the data first, so the recalculation works on what the
        ' user entered rather than on stale data.
        Me.GetData(True)

        ' The calculation runs before empty rows are removed and renumbered.
        Me.CalcControlHtsB04x01()

        '空行削除
        For i As Integer = ShinkokushoInputData.HtsB04KasanMeisaiData.M_HtsB04KasanMeisai.Count - 1 To 0 Step -1
            ' The loop walks from the last index to 0, so removing a row never shifts a row that
            ' has not yet been visited.
            Dim kasanRow As HtsB04KasanMeisaiData.M_HtsB04KasanMeisaiRow = ShinkokushoInputData.HtsB04KasanMeisaiData.M_HtsB04KasanMeisai(i)
            ' A row whose category is null counts as empty and is removed, whatever its other
            ' columns hold.
            If kasanRow.IsKasanMeisaiKbnNull Then
                ShinkokushoInputData.HtsB04KasanMeisaiData.M_HtsB04KasanMeisai.RemoveM_HtsB04KasanMeisaiRow(kasanRow)
            End If
        Next
        For i As Integer = 0 To ShinkokushoInputData.HtsB04KasanMeisaiData.M_HtsB04KasanMeisai.Count - 1
            ' IDs are rewritten as 0 to Count-1. For example, if rows 0, 1 and 2 exist and row 1
            ' was removed, the survivors get IDs 0 and 1.
            ShinkokushoInputData.HtsB04KasanMeisaiData.M_HtsB04KasanMeisai(i).KasanMeisaiID = i
        Next

        '空行削除
        For i As Integer = ShinkokushoInputData.HtsB04GenzanMeisaiData.M_HtsB04GenzanMeisai.Count - 1 To 0 Step -1
            ' The same reverse-order removal is applied to the deduction detail table, using its
            ' own category column.
            Dim GenzanRow As HtsB04GenzanMeisaiData.M_HtsB04GenzanMeisaiRow = ShinkokushoInputData.HtsB04GenzanMeisaiData.M_HtsB04GenzanMeisai(i)
            If GenzanRow.IsGenzanMeisaiKbnNull Then
                ShinkokushoInputData.HtsB04GenzanMeisaiData.M_HtsB04GenzanMeisai.RemoveM_HtsB04GenzanMeisaiRow(GenzanRow)
            End If
        Next
        For i As Integer = 0 To ShinkokushoInputData.HtsB04GenzanMeisaiData.M_HtsB04GenzanMeisai.Count - 1
            ' The deduction rows are renumbered in the same contiguous way. PageSave has no Return
            ' and no Try, so it yields False and passes exceptions up to PageBeforeSelect.
            ShinkokushoInputData.HtsB04GenzanMeisaiData.M_HtsB04GenzanMeisai(i).GenzanMeisaiID = i
        Next
    End Function

#End Region


    Private Sub frmHtsB04Kani_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Both sheets get identical Enter and Tab navigation settings before InitCell is
            ' called.
            Me.shtKasan.Controller.IsFocusMoveOnEnter = False
            Me.shtKasan.Controller.IsCellMoveOnTab = True
            Me.shtKasan.Controller.IsMoveOnTab = False
            Me.shtKasan.Controller.InitCell()
            Me.shtGensan.Controller.IsFocusMoveOnEnter = False
            Me.shtGensan.Controller.IsCellMoveOnTab = True
            Me.shtGensan.Controller.IsMoveOnTab = False
            Me.shtGensan.Controller.InitCell()

            ' The two guide titles are looked up from the item-guide data, one for the addition
            ' list and one for the deduction list.
            guiKomoku9.GuideTitle = HtsGuideObserver.GetKomokuGuideTitle(Me.UserContext, ShinkokushoInputData.CmmKomokuGuideData, HtsGuideObserver.KomokuGuideShurui.KbnAddB04)
            guiKomoku10.GuideTitle = HtsGuideObserver.GetKomokuGuideTitle(Me.UserContext, ShinkokushoInputData.CmmKomokuGuideData, HtsGuideObserver.KomokuGuideShurui.KbnDiffB04)

            'ガイド監視クラスの設定
            guiKomoku9Observer = New HtsGuideObserver(Me, guiKomoku9)
            ' The observers are created after the titles are assigned and are kept in this form's
            ' fields.
            guiKomoku10Observer = New HtsGuideObserver(Me, guiKomoku10)

            '連動項目を更新
            SetEnable(lblTsusanKasangaku1, False)
            ' These labels start disabled whatever values the data holds.
            SetEnable(lblTsusanKasangaku2, False)
            SetEnable(lblTsusankasanAsterisk, False)
            SetEnable(lblTsusanGensangaku1, False)
            SetEnable(lblTsusanGensangaku2, False)
            SetEnable(lblTsusangensanAsterisk, False)
            SetEnable(lblTusanEkikin1, False)
            SetEnable(lblTusanEkikin2, False)
            SetEnable(lblTusanEkikin3, False)
            SetEnable(lblTusanEkikinAsterisk, False)

        Catch ex As Exception
            ' A failure here is only shown, and the rest of the load setup is skipped.
            ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex))
        End Try

    End Sub

    ''' <summary>
    ''' When the second flag is False, Up or Shift+Tab from this box jumps to the addition sheet's
    ''' last row and second-to-last column. For example, with 5 columns and 10 rows the target is
    ''' Position(3, 9), given as column then row. If the relation table is empty, the row 0 access
    ''' throws and the error is shown.
    ''' </summary>
    Private Sub txtGensanNinyoGaku2_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles txtGensanNinyoGaku2.KeyExit
        Try
            'セル移動処理
            If Me.ShinkokushoInputData.HtsBeppyoRelationData.M_HtsBeppyoRelation(0).ShotokuCalcGskKbn = False Then

                If e.Key = GrapeCity.Win.Input.ExitKeys.Up OrElse e.Key = GrapeCity.Win.Input.ExitKeys.ShiftTab Then
                    Dim lastrow As Integer = Me.shtKasan.MaxRows - 1
                    Dim lastcolumn As Integer = Me.shtKasan.MaxColumns - 2
                    Me.shtKasan.ActivePosition = New GrapeCity.Win.ElTabelle.Position(lastcolumn, lastrow)
                    Me.shtKasan.Focus()
                End If
            End If

        Catch ex As Exception
            ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex))
        End Try

    End Sub
    ''' <summary>
    ''' Down or Tab leaving this box lands on the top-left cell of the deduction sheet.
    ''' </summary>
    Private Sub txtGensanKurimodoshiKanpuKin3_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles txtGensanKurimodoshiKanpuKin3.KeyExit
        Try
            'セル移動処理
            If e.Key = GrapeCity.Win.Input.ExitKeys.Down OrElse e.Key = GrapeCity.Win.Input.ExitKeys.Tab Then
                Me.shtGensan.ActivePosition = New GrapeCity.Win.ElTabelle.Position(0, 0)
                Me.shtGensan.Focus()
            End If

        Catch ex As Exception
            ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex))
        End Try

    End Sub
    ''' <summary>
    ''' Up or Shift+Tab sends focus to the deduction sheet's last row and second-to-last column,
    ''' unless that cell is already the active position.
    ''' </summary>
    Private Sub txtKanrenshaShiharaiRishiSonkinFusannyu3_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles txtKanrenshaShiharaiRishiSonkinFusannyu3.KeyExit
        Try
            'セル移動処理
            If e.Key = GrapeCity.Win.Input.ExitKeys.Up OrElse e.Key = GrapeCity.Win.Input.ExitKeys.ShiftTab Then
                If Me.shtGensan.ActivePosition.Column <> Me.shtGensan.MaxColumns - 2 OrElse Me.shtGensan.ActivePosition.Row <> Me.shtGensan.MaxRows - 1 Then
                    Dim lastrow As Integer = Me.shtGensan.MaxRows - 1
                    Dim lastcolumn As Integer = Me.shtGensan.MaxColumns - 2
                    Me.shtGensan.ActivePosition = New GrapeCity.Win.ElTabelle.Position(lastcolumn, lastrow)
                    Me.shtGensan.Focus()
                End If
            End If

        Catch ex As Exception
            ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex))
        End Try

    End Sub
    ''' <summary>
    ''' Down or Tab leaving this box lands on the top-left cell of the addition sheet.
    ''' </summary>
    Private Sub txtYakuinKyuyoFusannyugaku3_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles txtYakuinKyuyoFusannyugaku3.KeyExit
        Try
            'セル移動処理
            If e.Key = GrapeCity.Win.Input.ExitKeys.Down OrElse e.Key = GrapeCity.Win.Input.ExitKeys.Tab Then
                Me.shtKasan.ActivePosition = New GrapeCity.Win.ElTabelle.Position(0, 0)
                Me.shtKasan.Focus()
            End If

        Catch ex As Exception
            ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex))
        End Try

    End Sub
    ''' <summary>
    ''' This mirrors the txtGensanNinyoGaku2 handler with the flag reversed. When the flag is True,
    ''' txtGensanNinyoGaku2 is read-only and not a tab stop, so the backward jump into the addition
    ''' sheet starts from this box instead.
    ''' </summary>
    Private Sub txtGensanForeign3_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles txtGensanForeign3.KeyExit
        Try
            'セル移動処理
            If Me.ShinkokushoInputData.HtsBeppyoRelationData.M_HtsBeppyoRelation(0).ShotokuCalcGskKbn = True Then
                If e.Key = GrapeCity.Win.Input.ExitKeys.Up OrElse e.Key = GrapeCity.Win.Input.ExitKeys.ShiftTab Then
                    Dim lastrow As Integer = Me.shtKasan.MaxRows - 1
                    Dim lastcolumn As Integer = Me.shtKasan.MaxColumns - 2
                    Me.shtKasan.ActivePosition = New GrapeCity.Win.ElTabelle.Position(lastcolumn, lastrow)
                    Me.shtKasan.Focus()
                End If
            End If

        Catch ex As Exception
            ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex))
        End Try

    End Sub
    ''' <summary>
    ''' Modified is checked so that focus merely passing through the box does not trigger a
    ''' recalculation. It is cleared afterwards so the next Validated event without an edit also
    ''' does nothing.
    ''' </summary>
    Private Sub txtTokiRiekiKessonHaito_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTokiRiekiKessonHaito.Validated
        Try

            If Me.txtTokiRiekiKessonHaito.Modified Then
                '帳票項目の変更で計算されるフィールドも再計算
                Me.CalcBeppyoHtsB04x01()

                Me.txtTokiRiekiKessonHaito.Modified = False
            End If
        Catch ex As Exception
            ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex))
        End Try
    End Sub

    ''' <summary>
    ''' This box is locked when the first flag is True, so typed edits reach this recalculation only
    ''' in the other case.
    ''' </summary>
    Private Sub txtTokiRiekiKessonGaku1_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTokiRiekiKessonGaku1.Validated
        Try
            If Me.txtTokiRiekiKessonGaku1.Modified Then
                '帳票項目の変更で計算されるフィールドも再計算
                Me.CalcBeppyoHtsB04x01()

                Me.txtTokiRiekiKessonGaku1.Modified = False
            End If
        Catch ex As Exception
            ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex))
        End Try
    End Sub

    ''' <summary>
    ''' This box is enterable only when the first flag is True; otherwise it is disabled in
    ''' PageAfterSelect.
    ''' </summary>
    Private Sub txtNozeiJutoKin_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtNozeiJutoKin.Validated
        Try
            If Me.txtNozeiJutoKin.Modified Then
                '帳票項目の変更で計算されるフィールドも再計算
                Me.CalcBeppyoHtsB04x01()

                Me.txtNozeiJutoKin.Modified = False
            End If
        Catch ex As Exception
            ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex))
        End Try
    End Sub

    ''' <summary>
    ''' This box follows the same recalculate-then-clear-Modified pattern.
    ''' </summary>
    Private Sub txtTokiRiekiKessonOther_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTokiRiekiKessonOther.Validated
        Try
            If Me.txtTokiRiekiKessonOther.Modified Then
                '帳票項目の変更で計算されるフィールドも再計算
                Me.CalcBeppyoHtsB04x01()

                Me.txtTokiRiekiKessonOther.Modified = False
            End If
        Catch ex As Exception
            ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex))
        End Try
    End Sub

    ''' <summary>
    ''' This box is writable only when the second flag is False.
    ''' </summary>
    Private Sub txtKasanShokyakuChokagaku2_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtKasanShokyakuChokagaku2.Validated
        Try
            If Me.txtKasanShokyakuChokagaku2.Modified Then
                '帳票項目の変更で計算されるフィールドも再計算
                Me.CalcBeppyoHtsB04x01()

                Me.txtKasanShokyakuChokagaku2.Modified = False
            End If
        Catch ex As Exception
            ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex))
        End Try
    End Sub

    ''' <summary>
    ''' This box shares the editability rule of the addition box above and is also a KeyExit source
    ''' for moving back into the addition sheet.
    ''' </summary>
    Private Sub txtGensanNinyoGaku2_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtGensanNinyoGaku2.Validated
        Try
            If Me.txtGensanNinyoGaku2.Modified Then
                '帳票項目の変更で計算されるフィールドも再計算
                Me.CalcBeppyoHtsB04x01()

                Me.txtGensanNinyoGaku2.Modified = False
            End If
        Catch ex As Exception
            ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex))
        End Try

    End Sub

    ''' <summary>
    ''' This box recalculates on edit and is also the backward exit into the addition sheet when the
    ''' second flag is True.
    ''' </summary>
    Private Sub txtGensanForeign3_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtGensanForeign3.Validated
        Try
            If Me.txtGensanForeign3.Modified Then
                '帳票項目の変更で計算されるフィールドも再計算
                Me.CalcBeppyoHtsB04x01()

                Me.txtGensanForeign3.Modified = False
            End If
        Catch ex As Exception
            ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex))
        End Try

    End Sub

    ''' <summary>
    ''' This box uses the same Modified guard, so its recalculation runs once for each actual edit.
    ''' </summary>
    Private Sub txtGensanJuzo3_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtGensanJuzo3.Validated
        Try
            If Me.txtGensanJuzo3.Modified Then
                '帳票項目の変更で計算されるフィールドも再計算
                Me.CalcBeppyoHtsB04x01()

                Me.txtGensanJuzo3.Modified = False
            End If
        Catch ex As Exception
            ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex))
        End Try

    End Sub

    ''' <summary>
    ''' This box uses the same recalculation pattern.
    ''' </summary>
    Private Sub txtGensanTekikakuGenbutsu3_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtGensanTekikakuGenbutsu3.Validated
        Try
            If Me.txtGensanTekikakuGenbutsu3.Modified Then
                '帳票項目の変更で計算されるフィールドも再計算
                Me.CalcBeppyoHtsB04x01()

                Me.txtGensanTekikakuGenbutsu3.Modified = False
            End If
        Catch ex As Exception
            ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex))
        End Try

    End Sub

    ''' <summary>
    ''' This box uses the same recalculation pattern.
    ''' </summary>
    Private Sub txtGensanKagonoKanpuKin2_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtGensanKagonoKanpuKin2.Validated
        Try
            If Me.txtGensanKagonoKanpuKin2.Modified Then
                '帳票項目の変更で計算されるフィールドも再計算
                Me.CalcBeppyoHtsB04x01()

                Me.txtGensanKagonoKanpuKin2.Modified = False
            End If
        Catch ex As Exception
            ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex))
        End Try

    End Sub

    ''' <summary>
    ''' This box also has a KeyExit handler that moves focus into the deduction sheet. That handler
    ''' is separate from this recalculation.
    ''' </summary>
    Private Sub txtGensanKurimodoshiKanpuKin3_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtGensanKurimodoshiKanpuKin3.Validated
        Try
            If Me.txtGensanKurimodoshiKanpuKin3.Modified Then
                '帳票項目の変更で計算されるフィールドも再計算
                Me.CalcBeppyoHtsB04x01()

                Me.txtGensanKurimodoshiKanpuKin3.Modified = False
            End If
        Catch ex As Exception
            ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex))
        End Try

    End Sub

End Class

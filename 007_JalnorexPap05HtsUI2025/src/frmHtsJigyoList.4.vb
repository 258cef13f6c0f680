' Runs one list page that shows a totals panel and a per-item multi-row grid, and keeps both in
' sync with the underlying tables. Page entry, editor validation and switching override off on the
' four editable editors all go through the same order: GetData to read the screen, then
' HtsJigyoListCalculation, then SetData to redraw the grid and totals and reload the selected
' detail. The grid's column 0 holds each row's MeisaiID, which is what clicks, Shift+F6/F7 paging
' and SetData read back. F5 toggles override on the focused editor, and F9 saves the page and
' sends the merged page tables to an Excel preview report.
Option Strict Off
Option Explicit On

Imports Jalnorex.Pap05.Framework.Report.Engine
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports System.Data
Imports Jalnorex.Pap05.Common.Data
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025
Imports Jalnorex.Pap05.Common.UI.ServiceGateway

Partial Public Class frmHtsJigyoList
    Inherits frmHtsNoufuListTreePageBase

    ''' <summary>
    ''' 初期処理
    ''' </summary>
    ''' <param name="userContext">ユーザコンテキストデータ</param>
    ''' <param name="resData">引数データ</param>
    ''' <remarks></remarks>
    Public Overrides Sub Initialize(ByVal userContext As Jalnorex.Pap05.Framework.Data.UserContextData, ByVal resData As Jalnorex.Pap05.Framework.Data.ResultData)


        Try

            MyBase.Initialize(userContext, resData)

            '画面に初期値をセット
            Me.dgdJigyozeiTodofukenminzeiUtiwake.MaxMRows = JigyoListMeisaiData.M_HtsJigyoListMeisai.Count
            '如何に行列が追加された場合用に行列の初期化
            Me.dgdJigyozeiTodofukenminzeiUtiwake.Controller.InitCell()

            ' The flag gates txtResultNumeric_OverWriteCheckedChanged, so that handler can
            ' recalculate only after this point in Initialize is reached.
            Me.OverWriteCheckedChangedFlag = True

            ' Compares the client's starting fiscal year with the fixed cutoff in the code; on or
            ' after it, only the label caption changes, not the data behind it.
            If DateValue("2019/10/01") <= Me.UserContext.Komonsaki.FromJigyoNendo Then
                Me.lblChihohojintokubetsuzei.Text = "特別法人事業税"
            End If

        Catch ex As Exception

            UIUtil.ShowErrorMessage("画面を開く時の処理でエラーが発生しました。", ex)

        End Try

    End Sub

    ''' <summary>
    ''' ページデータの保存
    ''' </summary>
    ''' <returns>True：処理失敗、False：処理成功</returns>
    ''' <remarks></remarks>
    Protected Overrides Function PageSave() As Boolean

        ' The Boolean result is never assigned, so the function returns its default False
        ' ("success" per the summary), whether or not GetData threw.
        Try
            Call GetData()

        Catch ex As Exception

            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex)

        End Try

    End Function

    ''' <summary>
    ''' If PageCheck returns True, page selection is reported as failed and nothing is saved or
    ''' recalculated. Otherwise the screen is saved and recalculated, and the default False result
    ''' is returned.
    ''' </summary>
    Protected Overrides Function PageBeforeSelect() As Boolean
        Try
            If PageCheck() Then
                Return True
            Else
                PageSave()
                ' 計算
                HtsJigyoListCalculation()
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex)
        End Try
    End Function

    ''' <summary>
    ''' 反映
    ''' </summary>
    ''' <remarks></remarks>
    Protected Overrides Sub PageAfterSelect()

        ' Runs on entering the page: it resets the function keys, shows the fixed guide for this
        ' form's Name, then recalculates and redraws, so the screen reflects current data.
        Try

            Call InitFunctionButton()

            '固定ガイドを反映
            Dim controllerHtsFixGuideLogicGW As New HtsFixGuideLogicGW

            Dim data As HtsFixGuideData = controllerHtsFixGuideLogicGW.GetGuideData(UserContext, Me.Name)

            Me.lblKoteiGuide.Text = data.GetGuideinfo(Me.Name)
            Me.lblKoteiGuide.Font = New Font(HtsCommon.GetKoteiGuideFontFamily(), HtsCommon.GetKoteiGuideFontSize())

            '事業税額一覧計算
            HtsJigyoListCalculation()

            '保存処理
            SetData()

        Catch ex As Exception

            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex)

        End Try

    End Sub

    ''' <summary>
    ''' 各事業税額情報のクリック
    ''' </summary>
    ''' <param name="sender">イベント発生オブジェクト</param>
    ''' <param name="e">イベント引数</param>
    ''' <remarks></remarks>
    Private Sub dgdJigyozeiTodofukenminzeiUtiwake_CellClick(sender As Object, e As GrapeCity.Win.ElTabelle.MClickEventArgs) Handles dgdJigyozeiTodofukenminzeiUtiwake.CellClick

        ' Column 0 of each grid row holds MeisaiID (see SetGridHtsJigyoListMeisai), so a click on
        ' any cell of a row loads that row's detail.
        Try

            ' 各事業税額情報の項目情報取得
            Me.SetHtsJigyoListMeisai(CInt(Me.dgdJigyozeiTodofukenminzeiUtiwake(e.Position.MRow, 0, 0).Value))

        Catch ex As Exception

            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex)

        End Try

    End Sub

    ''' <summary>
    ''' enterコンポーネントの初期化  
    ''' </summary>
    Private Sub txtResultNumeric_Enter(sender As Object, e As EventArgs) Handles txtHojinzeiWarigaku6.Enter, txtJigyozei6.Enter, txtKintoWarigaku6.Enter, txtChihohojintokubetsuzei6.Enter

        Try

            ' F5 is offered only while one of the four editable editors has focus; the Leave
            ' handler below turns it off again.
            UclBaseFunction.F5Enabled = True
            UclBaseFunction.F5KeyText = "上書切替"

        Catch ex As Exception

            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex)
        End Try

    End Sub

    ''' <summary>
    ''' leaveコンポーネントの初期化
    ''' </summary>
    ''' <param name="sender">イベント発生オブジェクト</param>
    ''' <param name="e">イベント引数</param>
    ''' <remarks></remarks>
    Private Sub txtResultNumeric_Leave(sender As Object, e As EventArgs) Handles txtHojinzeiWarigaku6.Leave, txtJigyozei6.Leave, txtKintoWarigaku6.Leave, txtChihohojintokubetsuzei6.Leave

        Try

            ' Undoes the Enter handler so F5 has no effect once focus moves elsewhere.
            UclBaseFunction.F5Enabled = False
            UclBaseFunction.F5KeyText = ""

        Catch ex As Exception

            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex)

        End Try

    End Sub

    ''' <summary>
    ''' 上書Flagの値変化処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub txtResultNumeric_OverWriteCheckedChanged() Handles txtHojinzeiWarigaku6.OverWriteCheckedChanged, txtJigyozei6.OverWriteCheckedChanged, txtKintoWarigaku6.OverWriteCheckedChanged, txtChihohojintokubetsuzei6.OverWriteCheckedChanged

        Try

            ' Recalculates only when override has just been switched off, so the computed value
            ' replaces the manual one; switching it on leaves the typed value alone. ActiveControl
            ' is cast to the editor type, so if focus is on another kind of control, the cast
            ' throws and the error message is shown.
            If (Me.OverWriteCheckedChangedFlag) AndAlso (Not CType(Me.ActiveControl, JalnorexResultNumericEditor).IsOverWrite) Then
                Call GetData()
                HtsJigyoListCalculation()
                Call SetData()
            End If

        Catch ex As Exception

            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex)

        End Try

    End Sub

    ''' <summary>
    ''' イベント処理  
    ''' </summary>
    Private Sub CalcNumericEditor_Validated(ByVal sender As Object, ByVal e As EventArgs) Handles txtHojinzeiWarigaku6.Validated, txtJigyozei6.Validated, txtKintoWarigaku6.Validated, txtChihohojintokubetsuzei6.Validated

        Try

            Dim controlSender As JalnorexResultNumericEditor = CType(sender, JalnorexResultNumericEditor)

            ' Modified is set only by an edit, so leaving the field without typing skips the
            ' recalculation.
            If CType(controlSender, GrapeCity.Win.Input.EditBase).Modified Then
                GetData()
                HtsJigyoListCalculation()
                Call SetData()
                ' Cleared after the redraw so the next Validated with no new edit does not
                ' recalculate again.
                CType(controlSender, GrapeCity.Win.Input.EditBase).Modified = False
            End If

        Catch ex As Exception

            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex)

        End Try

    End Sub

    ''' <summary>
    ''' F5処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmHtsJigyoList_F5KeyDown() Handles Me.F5KeyDown

        Try

            ' Matches by control Name, so F5 pressed with focus outside these four editors changes
            ' nothing.
            Select Case Me.ActiveControl.Name

                Case Me.txtJigyozei6.Name
                    Me.txtJigyozei6.IsOverWrite = Not Me.txtJigyozei6.IsOverWrite

                Case Me.txtChihohojintokubetsuzei6.Name
                    Me.txtChihohojintokubetsuzei6.IsOverWrite = Not Me.txtChihohojintokubetsuzei6.IsOverWrite

                Case Me.txtHojinzeiWarigaku6.Name
                    Me.txtHojinzeiWarigaku6.IsOverWrite = Not Me.txtHojinzeiWarigaku6.IsOverWrite

                Case Me.txtKintoWarigaku6.Name
                    Me.txtKintoWarigaku6.IsOverWrite = Not Me.txtKintoWarigaku6.IsOverWrite

            End Select

        Catch ex As Exception

            UIUtil.ShowErrorMessage("ファンクションキー押下時の処理でエラーが発生しました。", ex)

        End Try

    End Sub

    ''' <summary>
    ''' F6処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmHtsJigyoList_SF6KeyDown() Handles Me.SF6KeyDown

        Try

            ' マルチロー一覧ページ制御対応
            Dim lngCurrentMRow As Integer = Me.dgdJigyozeiTodofukenminzeiUtiwake.TopLeft.MRow
            ' Shift+F6 moves the grid's top row forward by four, clamped near the end. With
            ' MaxMRows = 10: top 0 gives 9 < 8 false, so top becomes 4; top 4 gives 9 < 12, so top
            ' becomes 10 - 4 = 6; from 6 it stays 6. With fewer than four rows, top is pinned at
            ' 0.
            If Me.dgdJigyozeiTodofukenminzeiUtiwake.MaxMRows - 1 < Me.dgdJigyozeiTodofukenminzeiUtiwake.TopLeft.MRow + 8 Then
                If Me.dgdJigyozeiTodofukenminzeiUtiwake.MaxMRows < 4 Then
                    Me.dgdJigyozeiTodofukenminzeiUtiwake.TopLeft = New GrapeCity.Win.ElTabelle.MPosition(0, 0, 0)
                Else
                    Me.dgdJigyozeiTodofukenminzeiUtiwake.TopLeft = New GrapeCity.Win.ElTabelle.MPosition(Me.dgdJigyozeiTodofukenminzeiUtiwake.MaxMRows - 4, 0, 0)
                End If
            Else
                Me.dgdJigyozeiTodofukenminzeiUtiwake.TopLeft = New GrapeCity.Win.ElTabelle.MPosition(Me.dgdJigyozeiTodofukenminzeiUtiwake.TopLeft.MRow + 4, 0, 0)
            End If
            ' The detail is reloaded only when the top row actually moved, using the MeisaiID in
            ' column 0 of the new top row.
            If lngCurrentMRow <> Me.dgdJigyozeiTodofukenminzeiUtiwake.TopLeft.MRow Then
                Me.SetHtsJigyoListMeisai(CInt(Me.dgdJigyozeiTodofukenminzeiUtiwake(Me.dgdJigyozeiTodofukenminzeiUtiwake.TopLeft.MRow, 0, 0).Value))
            End If

        Catch ex As Exception

            UIUtil.ShowErrorMessage("ファンクションキー押下時の処理でエラーが発生しました。", ex)

        End Try

    End Sub

    ''' <summary>
    ''' F7処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmHtsJigyoList_SF7KeyDown() Handles Me.SF7KeyDown

        Try

            ' マルチロー一覧ページ制御対応
            Dim lngCurrentMRow As Integer = Me.dgdJigyozeiTodofukenminzeiUtiwake.TopLeft.MRow
            ' Shift+F7 moves the top row back by four, never below 0: with top 6 it goes to 2,
            ' then to 0, then stays at 0 and skips the reload.
            If Me.dgdJigyozeiTodofukenminzeiUtiwake.TopLeft.MRow - 4 < 0 Then
                Me.dgdJigyozeiTodofukenminzeiUtiwake.TopLeft = New GrapeCity.Win.ElTabelle.MPosition(0, 0, 0)
            Else
                Me.dgdJigyozeiTodofukenminzeiUtiwake.TopLeft = New GrapeCity.Win.ElTabelle.MPosition(Me.dgdJigyozeiTodofukenminzeiUtiwake.TopLeft.MRow - 4, 0, 0)
            End If
            If lngCurrentMRow <> Me.dgdJigyozeiTodofukenminzeiUtiwake.TopLeft.MRow Then
                Me.SetHtsJigyoListMeisai(CInt(Me.dgdJigyozeiTodofukenminzeiUtiwake(Me.dgdJigyozeiTodofukenminzeiUtiwake.TopLeft.MRow, 0, 0).Value))
            End If


        Catch ex As Exception

            UIUtil.ShowErrorMessage("ファンクションキー押下時の処理でエラーが発生しました。", ex)

        End Try

    End Sub

    Private Sub frmHtsJigyoList_F9KeyDown() Handles Me.F9KeyDown


        Try

            ' Saves first so values typed on the screen are in the tables merged into the report
            ' data below.
            Call Me.PageSave()

            '新規帳票OBJ
            Dim controller As ReportController = New ReportController(Me.ParentForm)

            Dim info As New OutputInfoCollection

            ' Each input table is merged into one new DataSet, so the report receives all of them
            ' as a single source alongside the page's own list and detail tables.
            Dim outputData As New DataSet
            outputData.Merge(Me.HtsNoufuListInputData.HtsJigyoListData)
            outputData.Merge(Me.HtsNoufuListInputData.HtsJigyoListMeisaiData)
            outputData.Merge(Me.HtsNoufuListInputData.HtsNoufuListData)
            outputData.Merge(Me.HtsNoufuListInputData.HtsNoufuListMeisaiData)
            outputData.Merge(Me.HtsNoufuListInputData.HtsShityoListData)
            outputData.Merge(Me.HtsNoufuListInputData.HtsShityoListMeisaiData)
            outputData.Merge(Me.HtsNoufuListInputData.CmmKomonsakiInfoData)
            outputData.Merge(Me.HtsNoufuListInputData.HtsBasicInfoData)
            outputData.Merge(Me.HtsNoufuListInputData.HtsB010CommonData)
            outputData.Merge(Me.HtsNoufuListInputData.HtsB04xData)
            outputData.Merge(Me.HtsNoufuListInputData.HtsC06xData)

            ' Registers one output entry under the report name "HtsJigyoListEdit" in the hts
            ' report category, with the merged DataSet as its data.
            info.Add(Me.UserContext,
                         "HtsJigyoListEdit",
                         1,
                         ReportSyurui.hts,
                         outputData)

            ' Starts the report as Excel output in preview mode, with isNew set to False.
            controller.ReportStart(Me.UserContext,
                                   OutputSyurui.Excel,
                               PrintSyurui.Preview,
                               isNew:=False,
                                          info:=info)

        Catch ex As Exception

            UIUtil.ShowErrorMessage("ファンクションキー押下時の処理でエラーが発生しました。", ex)

        End Try


    End Sub

    ''' <summary>
    ''' 法人事業税額（合計額）情報に保存データを反映する
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetData()

        ' 各事業税額情報グリッド設定
        SetGridHtsJigyoListMeisai()

        ' 法人事業税額（合計額）情報設定
        SetHtsJigyoList()

        '明細が一件もない
        If Me.dgdJigyozeiTodofukenminzeiUtiwake.MaxMRows = 0 Then
            ' With no grid rows there is no detail to load, so the method stops after filling the
            ' grid and totals. The grid row count here is MaxMRows, which only Initialize sets.
            Exit Sub
        End If

        Dim meisaiID As Integer

        ' An empty detail number field falls back to the first grid row's MeisaiID. Otherwise the
        ' field's text is converted to Integer, and non-numeric text throws to the caller's error
        ' handler, since SetData has no Try of its own.
        If txtMeisaiNo.Text.Equals(String.Empty) Then
            meisaiID = CInt(Me.dgdJigyozeiTodofukenminzeiUtiwake(0, 0, 0).Value)
        Else
            meisaiID = CType(Me.txtMeisaiNo.Text, Integer)
        End If

        ' 各事業税額情報項目情報取得
        Me.SetHtsJigyoListMeisai(meisaiID)

    End Sub

    ''' <summary>
    ''' 法人事業税額（合計額）情報　情報設定
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetHtsJigyoList()

        ' With no totals row the totals editors keep whatever they showed before.
        If Me.JigyoListData.M_HtsJigyoList.Count = 0 Then
            Exit Sub
        End If

        ' Only the first row of M_HtsJigyoList is used. Each amount goes through
        ' DecimalUtil.CutDecimal bounded by MaxValue and MinValue before it is written to its
        ' editor.
        HtsCommon.SetNValue(Me.txtGokei1, DecimalUtil.CutDecimal(Me.JigyoListData.M_HtsJigyoList(0).GokeiNenzei, MaxValue, MinValue))
        HtsCommon.SetNValue(Me.txtGokei2, DecimalUtil.CutDecimal(Me.JigyoListData.M_HtsJigyoList(0).GokeiTyukanNofu, MaxValue, MinValue))
        HtsCommon.SetNValue(Me.txtGokei3_1, DecimalUtil.CutDecimal(Me.JigyoListData.M_HtsJigyoList(0).GokeiShinkokuNofuUp, MaxValue, MinValue))
        HtsCommon.SetNValue(Me.txtGokei3_2, DecimalUtil.CutDecimal(Me.JigyoListData.M_HtsJigyoList(0).GokeiShinkokuNofuDown, MaxValue, MinValue))
        HtsCommon.SetNValue(Me.txtGokei4, DecimalUtil.CutDecimal(Me.JigyoListData.M_HtsJigyoList(0).GokeiMikomiNofu, MaxValue, MinValue))
        HtsCommon.SetNValue(Me.txtGokei5_1, DecimalUtil.CutDecimal(Me.JigyoListData.M_HtsJigyoList(0).GokeiSashihikiNofuUp, MaxValue, MinValue))
        HtsCommon.SetNValue(Me.txtGokei5_2, DecimalUtil.CutDecimal(Me.JigyoListData.M_HtsJigyoList(0).GokeiSashihikiNofuDown, MaxValue, MinValue))
        HtsCommon.SetNValue(Me.txtGokei6, DecimalUtil.CutDecimal(Me.JigyoListData.M_HtsJigyoList(0).GokeiRaikiyoteiNofu, MaxValue, MinValue))

    End Sub

    ''' <summary>
    ''' 各事業税額情報　グリッド設定
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetGridHtsJigyoListMeisai()

        ' インプットデータのデータソースを表示する
        Me.dgdJigyozeiTodofukenminzeiUtiwake.Redraw = False
        'イベント発生を防止するため
        Me.dgdJigyozeiTodofukenminzeiUtiwake.Clear()

        ' データバインド
        For intGridMRowIndex As Integer = 0 To JigyoListMeisaiData.M_HtsJigyoListMeisai.Count - 1

            Dim m_HtsJigyoListMeisaiRow As HtsJigyoListMeisaiData.M_HtsJigyoListMeisaiRow = JigyoListMeisaiData.M_HtsJigyoListMeisai(intGridMRowIndex)

            ' The grid has the layout that other methods rely on: column 0 holds MeisaiID, which
            ' CellClick, paging and SetData convert back to Integer; column 1 holds the name; and
            ' columns 2 to 7 hold the amounts.
            HtsCommon.SetNValue(Me.dgdJigyozeiTodofukenminzeiUtiwake, New GrapeCity.Win.ElTabelle.MPosition(intGridMRowIndex, 0, 0), m_HtsJigyoListMeisaiRow.MeisaiID)
            HtsCommon.SetNValue(Me.dgdJigyozeiTodofukenminzeiUtiwake, New GrapeCity.Win.ElTabelle.MPosition(intGridMRowIndex, 1, 0), m_HtsJigyoListMeisaiRow.TodofukenName)
            HtsCommon.SetNValue(Me.dgdJigyozeiTodofukenminzeiUtiwake, New GrapeCity.Win.ElTabelle.MPosition(intGridMRowIndex, 2, 0), DecimalUtil.CutDecimal(m_HtsJigyoListMeisaiRow.JigyoDofuNofuGaku, MaxValue, MinValue))
            HtsCommon.SetNValue(Me.dgdJigyozeiTodofukenminzeiUtiwake, New GrapeCity.Win.ElTabelle.MPosition(intGridMRowIndex, 3, 0), DecimalUtil.CutDecimal(m_HtsJigyoListMeisaiRow.JigyoDofuChukanNofu, MaxValue, MinValue))
            HtsCommon.SetNValue(Me.dgdJigyozeiTodofukenminzeiUtiwake, New GrapeCity.Win.ElTabelle.MPosition(intGridMRowIndex, 4, 0), DecimalUtil.CutDecimal(m_HtsJigyoListMeisaiRow.JigyoDofuShinkokuNofuUp, MaxValue, MinValue))
            ' Columns 4 and 6 use two rows inside each multi-row (row index 0 and 1), for the
            ' paired up/down amounts. All other columns use row 0 only.
            HtsCommon.SetNValue(Me.dgdJigyozeiTodofukenminzeiUtiwake, New GrapeCity.Win.ElTabelle.MPosition(intGridMRowIndex, 4, 1), DecimalUtil.CutDecimal(m_HtsJigyoListMeisaiRow.JigyoDofuShinkokuNofuDown, MaxValue, MinValue))
            HtsCommon.SetNValue(Me.dgdJigyozeiTodofukenminzeiUtiwake, New GrapeCity.Win.ElTabelle.MPosition(intGridMRowIndex, 5, 0), DecimalUtil.CutDecimal(m_HtsJigyoListMeisaiRow.JigyoDofuMikomiNofu, MaxValue, MinValue))
            HtsCommon.SetNValue(Me.dgdJigyozeiTodofukenminzeiUtiwake, New GrapeCity.Win.ElTabelle.MPosition(intGridMRowIndex, 6, 0), DecimalUtil.CutDecimal(m_HtsJigyoListMeisaiRow.JigyoDofuSashihikiNofuUp, MaxValue, MinValue))
            HtsCommon.SetNValue(Me.dgdJigyozeiTodofukenminzeiUtiwake, New GrapeCity.Win.ElTabelle.MPosition(intGridMRowIndex, 6, 1), DecimalUtil.CutDecimal(m_HtsJigyoListMeisaiRow.JigyoDofuSashihikiNofuDown, MaxValue, MinValue))
            HtsCommon.SetNValue(Me.dgdJigyozeiTodofukenminzeiUtiwake, New GrapeCity.Win.ElTabelle.MPosition(intGridMRowIndex, 7, 0), DecimalUtil.CutDecimal(m_HtsJigyoListMeisaiRow.JigyoDofuRaikiyoteiNofu, MaxValue, MinValue))
        Next

        ' Reached only when no cell write throws. Because the method has no Try of its own, an
        ' exception above leaves Redraw off.
        Me.dgdJigyozeiTodofukenminzeiUtiwake.Redraw = True

    End Sub

End Class

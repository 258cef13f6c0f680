' Wires the F5 key, focus loss and overwrite-flag changes on two amount text boxes to one shared
' recalculation, HtsShityoListCalculation. A click on the breakdown grid loads the detail part for
' the clicked row. F9 saves the page, recalculates, merges the held input tables into one DataSet
' and passes it to the report engine as a PDF printer job. Each handler catches every exception
' and shows a fixed error message, so a failure never escapes the event.
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.Report.Engine

Partial Public Class frmHtsShityoList
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsNoufuListTreePageBase

#Region "F5キー押下時の処理"
    ''' <summary>
    ''' F5キー押下時の処理
    ''' </summary>
    Private Sub frmHtsShityoList_F5KeyDown() Handles Me.F5KeyDown

        ' F5 flips the overwrite state of whichever amount box has focus. Only switching overwrite
        ' off triggers a recalculation; switching it on leaves the current value as typed.
        Try
            If Me.txtHojinzeiWarigaku6.Focused Then
                ' 上書き
                Me.txtHojinzeiWarigaku6.IsOverWrite = Not Me.txtHojinzeiWarigaku6.IsOverWrite
                If Me.txtHojinzeiWarigaku6.IsOverWrite = False Then
                    ' 計算処理を実行
                    HtsShityoListCalculation()
                End If
            End If
            ' This is a separate If rather than ElseIf, but only one control can hold focus, so at
            ' most one of the two branches runs.
            If Me.txtKintoWarigaku6.Focused Then
                ' 上書き
                Me.txtKintoWarigaku6.IsOverWrite = Not Me.txtKintoWarigaku6.IsOverWrite
                If Me.txtKintoWarigaku6.IsOverWrite = False Then
                    ' 計算処理を実行
                    HtsShityoListCalculation()
                End If
            End If
        Catch ex As Exception
            ' Any exception from the toggle or the calculation is reported here instead of
            ' reaching the key handler's caller.
            UIUtil.ShowErrorMessage("ファンクションキー押下時の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub
#End Region

#Region "法人税割額："

    ''' <summary>
    ''' 法人税割額：フォーカス喪失時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub txtHojinzeiWarigaku6_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHojinzeiWarigaku6.LostFocus

        Try
            ' The calculation runs on every focus loss, whether or not the value was edited or
            ' overwrite is on.
            HtsShityoListCalculation()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

#End Region

#Region "均等割額："

    ''' <summary>
    ''' 均等割額：フォーカス喪失時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub txtKintoWarigaku6_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtKintoWarigaku6.LostFocus

        Try
            ' Mirrors the handler above for the other amount box, so both boxes keep the totals
            ' current when the user tabs away.
            HtsShityoListCalculation()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub
#End Region

#Region "上書きフラグチェック処理："

    ''' <summary>
    ''' 法人税割額：上書きフラグチェック処理
    ''' </summary>
    Private Sub txtHojinzeiWarigaku6_OverWriteCheckedChanged() Handles txtHojinzeiWarigaku6.OverWriteCheckedChanged

        Try
            ' The calculation runs only when the shared flag HtsShityoOverWriteCheckedChangedFlag
            ' is True and overwrite has just been turned off. If the flag is False, toggling
            ' overwrite does nothing here.
            If HtsShityoOverWriteCheckedChangedFlag = True _
           And txtHojinzeiWarigaku6.IsOverWrite = False Then
                ' 計算処理を実行
                HtsShityoListCalculation()

            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' 均等割額：上書きフラグチェック処理
    ''' </summary>
    Private Sub txtKintoWarigaku6_OverWriteCheckedChanged() Handles txtKintoWarigaku6.OverWriteCheckedChanged

        Try
            ' This uses the same rule as the other box: flag True and overwrite off, otherwise no
            ' recalculation.
            If HtsShityoOverWriteCheckedChangedFlag = True _
           And txtKintoWarigaku6.IsOverWrite = False Then
                ' 計算処理を実行
                HtsShityoListCalculation()

            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

#End Region

#Region "課等の明細選択時の処理"

    ''' <summary>
    ''' 課等の明細選択時処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub dgdShityosonminzeiUtiwake_CellClick(ByVal sender As System.Object, ByVal e As GrapeCity.Win.ElTabelle.MClickEventArgs) Handles dgdShityosonminzeiUtiwake.CellClick
        ' Takes the value in the first cell of the clicked row and converts it to Integer as the
        ' key of the detail part. An empty or non-numeric cell makes the conversion throw, which
        ' shows the error message.
        Try
            ' 課等パート
            SetHtsShityoListMeisaiPartB(CType(dgdShityosonminzeiUtiwake.Item(e.Position.MRow, 0, 0).Value, Integer))
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

    Private Sub frmHtsJigyoList_F9KeyDown() Handles Me.F9KeyDown

        ' The page is saved before recalculating so the report reads the latest entries and
        ' computed totals.
        Try
            'ページ保存
            PageSave()

            ' 計算処理を実行
            HtsShityoListCalculation()

            ' 印刷プレビュー出力を行う
            ' 帳票に表示するデータの作成
            Dim reportCtrl As New ReportController(Me.ParentForm)
            Dim OutputInfoList As New OutputInfoCollection
            ' Merging each table into one new DataSet gives the report a single source holding
            ' every table it may read.
            Dim ds As New DataSet
            ' データ集約テーブル追加
            ds.Merge(Me.HtsNoufuListInputData.HtsJigyoListData)
            ds.Merge(Me.HtsNoufuListInputData.HtsJigyoListMeisaiData)
            ds.Merge(Me.HtsNoufuListInputData.HtsNoufuListData)
            ds.Merge(Me.HtsNoufuListInputData.HtsNoufuListMeisaiData)
            ds.Merge(Me.HtsNoufuListInputData.HtsShityoListData)
            ds.Merge(Me.HtsNoufuListInputData.HtsShityoListMeisaiData)
            ds.Merge(Me.HtsNoufuListInputData.CmmKomonsakiInfoData)
            ds.Merge(Me.HtsNoufuListInputData.HtsBasicInfoData)
            ds.Merge(Me.HtsNoufuListInputData.HtsB010CommonData)
            ds.Merge(Me.HtsNoufuListInputData.HtsC06xData)
            ds.Merge(Me.HtsNoufuListInputData.HtsB04xData)

            ' This registers one output entry for the report id "HtsShityoListEdit" as PDF to the
            ' printer, carrying the merged DataSet.
            OutputInfoList.add(Me.UserContext, "HtsShityoListEdit", _
                              OutputSyurui.PRINTER, _
                              ReportSyurui.PDF, ds)

            ' 帳票出力
            reportCtrl.ReportStart(Me.UserContext, _
                                   OutputSyurui.PRINTER, _
                                   PrintSyurui.PDF, _
                                   False, _
                                   OutputInfoList, _
                                   False, False)

        Catch ex As Exception
            ' This uses the short overload of ShowErrorMessage, unlike the other handlers, which
            ' pass buttons and icon.
            UIUtil.ShowErrorMessage("ファンクションキー押下時の処理でエラーが発生しました。")
        End Try

    End Sub

End Class

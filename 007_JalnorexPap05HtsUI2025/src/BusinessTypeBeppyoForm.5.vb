' Recalculates the form's figures whenever one of its amount text boxes is edited, and switches
' the displayed business type from a combo box. Each amount box's Validated handler runs
' CalcBeppyoHtsC06x05x03x02 only when the box was changed. That method calls GetData(False), sends
' ShinkokushoInputData as a DataSet to the gateway's CalcBeppyo, writes the returned DataSet back
' with SetCalcData, and redisplays with SetData(False). The combo handler calls GetData while the
' old index is still recorded, then stores the new index and calls SetData.
' CalcControlHtsC06x05x03x02 uses the same gateway round trip through CalcControl, but does not
' call GetData first or SetData afterwards.
Imports System.Data.SqlClient
Imports GrapeCity.Win.BaseGrid
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025
Imports GrapeCity.Win.MultiRow
Imports System.Data

Partial Public Class frmHtsC06x05x03x02
    Inherits frmHtsTreePageBase

#Region "構造体定義"

    ''' <summary>
    ''' Records which combo index is on screen; the combo handler treats a negative editRow as
    ''' meaning no row is shown yet and skips GetData in that case.
    ''' </summary>
    Private Structure strJigyoYoshikiKbn
        ''' <summary>
        ''' 選択行
        ''' </summary>
        Public editRow As Integer
    End Structure

#End Region

#Region "メンバー定数"

#End Region

#Region "メンバー変数"

#End Region

#Region "各プロパティの設定処理"
#End Region

#Region "遷移元からのデータ引き継ぎ"
#End Region

#Region "イベント"

#Region " フォームイベント "
#End Region

#Region " コントロール制御 "
#End Region

#Region " ボタン・タブイベント "
#End Region

#Region " セルイベント "
#End Region

#Region " セルバリデート "
#End Region

#Region " セルフォーカス "
#End Region

#Region " セル編集終了 "

    ''' <summary>
    ''' [派遣先]派遣先支払賃金額(第9項)のバリデート処理
    ''' </summary>
    Private Sub txtHakensakiRodoHoshuKyuyoGaku9_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHakensakiRodoHoshuKyuyoGaku9.Validated

        ' Testing Modified means focus simply passing through the box does not start a gateway
        ' round trip.
        If Me.txtHakensakiRodoHoshuKyuyoGaku9.Modified Then

            CalcBeppyoHtsC06x05x03x02()

            ' Modified is cleared after the recalculation, so a later Validated with no new typing
            ' does nothing.
            Me.txtHakensakiRodoHoshuKyuyoGaku9.Modified = False
        End If

    End Sub

    ''' <summary>
    '''[派遣先]派遣先支払賃金額(第10項)のバリデート処理
    ''' </summary>
    Private Sub txtHakensakiRodoHoshuKyuyoGaku10_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHakensakiRodoHoshuKyuyoGaku10.Validated

        ' Same guard-recalculate-reset pattern as item 9; every amount box below repeats it.
        If Me.txtHakensakiRodoHoshuKyuyoGaku10.Modified Then

            CalcBeppyoHtsC06x05x03x02()

            ' Reset after the recalculation, as for item 9.
            Me.txtHakensakiRodoHoshuKyuyoGaku10.Modified = False
        End If
    End Sub

    ''' <summary>
    '''[派遣先]支払額(第1項)のバリデート処理
    ''' </summary>
    Private Sub txtHakensakiShiharaiGaku1_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHakensakiShiharaiGaku1.Validated

        ' Payment amount boxes 1 to 10 all drive the same full recalculation; none recalculates
        ' only its own item.
        If Me.txtHakensakiShiharaiGaku1.Modified Then

            CalcBeppyoHtsC06x05x03x02()

            Me.txtHakensakiShiharaiGaku1.Modified = False
        End If

    End Sub

    ''' <summary>
    '''[派遣先]支払額(第2項)のバリデート処理
    ''' </summary>
    Private Sub txtHakensakiShiharaiGaku2_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHakensakiShiharaiGaku2.Validated

        If Me.txtHakensakiShiharaiGaku2.Modified Then

            CalcBeppyoHtsC06x05x03x02()

            Me.txtHakensakiShiharaiGaku2.Modified = False
        End If

    End Sub

    ''' <summary>
    '''[派遣先]支払額(第3項)のバリデート処理
    ''' </summary>
    Private Sub txtHakensakiShiharaiGaku3_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHakensakiShiharaiGaku3.Validated

        If Me.txtHakensakiShiharaiGaku3.Modified Then

            CalcBeppyoHtsC06x05x03x02()

            Me.txtHakensakiShiharaiGaku3.Modified = False
        End If

    End Sub

    ''' <summary>
    '''[派遣先]支払額(第4項)のバリデート処理
    ''' </summary>
    Private Sub txtHakensakiShiharaiGaku4_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHakensakiShiharaiGaku4.Validated

        If Me.txtHakensakiShiharaiGaku4.Modified Then

            ' The whole form is recalculated, not just item 4, so totals from other items are
            ' refreshed as well.
            CalcBeppyoHtsC06x05x03x02()

            Me.txtHakensakiShiharaiGaku4.Modified = False
        End If

    End Sub

    ''' <summary>
    '''[派遣先]支払額(第5項)のバリデート処理
    ''' </summary>
    Private Sub txtHakensakiShiharaiGaku5_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHakensakiShiharaiGaku5.Validated

        If Me.txtHakensakiShiharaiGaku5.Modified Then

            CalcBeppyoHtsC06x05x03x02()

            Me.txtHakensakiShiharaiGaku5.Modified = False
        End If

    End Sub

    ''' <summary>
    '''[派遣先]支払額(第6項)のバリデート処理
    ''' </summary>
    Private Sub txtHakensakiShiharaiGaku6_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHakensakiShiharaiGaku6.Validated

        If Me.txtHakensakiShiharaiGaku6.Modified Then

            CalcBeppyoHtsC06x05x03x02()

            Me.txtHakensakiShiharaiGaku6.Modified = False
        End If

    End Sub

    ''' <summary>
    '''[派遣先]支払額(第7項)のバリデート処理
    ''' </summary>
    Private Sub txtHakensakiShiharaiGaku7_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHakensakiShiharaiGaku7.Validated

        If Me.txtHakensakiShiharaiGaku7.Modified Then

            CalcBeppyoHtsC06x05x03x02()

            Me.txtHakensakiShiharaiGaku7.Modified = False
        End If

    End Sub

    ''' <summary>
    '''[派遣先]支払額(第8項)のバリデート処理
    ''' </summary>
    Private Sub txtHakensakiShiharaiGaku8_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHakensakiShiharaiGaku8.Validated

        If Me.txtHakensakiShiharaiGaku8.Modified Then

            CalcBeppyoHtsC06x05x03x02()

            Me.txtHakensakiShiharaiGaku8.Modified = False
        End If

    End Sub

    ''' <summary>
    '''[派遣先]支払額(第9項)のバリデート処理
    ''' </summary>
    Private Sub txtHakensakiShiharaiGaku9_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHakensakiShiharaiGaku9.Validated

        If Me.txtHakensakiShiharaiGaku9.Modified Then

            CalcBeppyoHtsC06x05x03x02()

            Me.txtHakensakiShiharaiGaku9.Modified = False
        End If

    End Sub

    ''' <summary>
    '''[派遣先]支払額(第10項)のバリデート処理
    ''' </summary>
    Private Sub txtHakensakiShiharaiGaku10_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHakensakiShiharaiGaku10.Validated

        If Me.txtHakensakiShiharaiGaku10.Modified Then

            ' Last of the amount handlers; it behaves the same as the others.
            CalcBeppyoHtsC06x05x03x02()

            Me.txtHakensakiShiharaiGaku10.Modified = False
        End If

    End Sub

    ''' <summary>
    ''' [派遣先]事業の種類選択コンボボックスの値が変更された時
    ''' </summary>
    Private Sub cboJigyoYoshikiKbn_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles BusinessTypeCombo.SelectedIndexChanged
        ' 表示している事業の種類行を保持する
        ' 移動のためのクリア後には、クリア前の選択行を保持しない
        If _currentBusinessType.editRow >= 0 AndAlso Not isPageAfterSelect Then
            ' GetData runs here while editRow still holds the previous index, so the outgoing row
            ' is gathered before the index moves. It is skipped when nothing was shown (editRow <
            ' 0) or right after a page-select clear (isPageAfterSelect). For example, switching
            ' from 0 to 2 calls GetData with editRow 0, then sets editRow to 2.
            GetData(False)
        End If
        ' 今選択しているものを保持する
        _currentBusinessType.editRow = Me.BusinessTypeCombo.SelectedIndex
        ' SetData runs after editRow is updated, so the newly selected row is shown. If
        ' SelectedIndex is -1, editRow becomes -1 and the next change skips GetData.
        SetData(False)
    End Sub

#End Region

#Region " メニュー制御 "
#End Region

#Region " Form間制御 "
#End Region

#Region " Drag/Drop "
#End Region

#Region " ユーザーコントロール "
#End Region

#End Region
#Region "業務処理"

#Region "メンバー関数"

    ''' <summary>
    ''' 計算処理(別表作成用)
    ''' </summary>
    Private Sub CalcBeppyoHtsC06x05x03x02()

        '別表作成像用W/F連携用ローカル変数定義
        Dim calcLogicGW As New HtsC06x05x03x02CalcLogicGW '算出ロジック用クラス

        '作成WF連携処理
        GetData(False)

        ' inputds ends up holding the DataSet returned by CalcBeppyo; SetCalcData reads it before
        ' SetData redisplays.
        Dim inputds As DataSet
        ' The gateway call on the next statement replaces this instance.
        inputds = New DataSet

        '別表作成用W/F連携用パラメータ設定処理
        inputds = calcLogicGW.CalcBeppyo(Me.UserContext, HtsCommon.ToDataSetShinkokushoData(ShinkokushoInputData))

        'W/Fの出力ﾃﾞｰﾀをDataBind要のﾌﾟﾛﾊﾟﾃｨに再設定する。
        HtsCommon.SetCalcData(inputds, ShinkokushoInputData)

        '再表示を行う
        SetData(False)

        '片付け
        inputds.Dispose()
        ' Disposal comes after SetData, so the returned set exists through both the write-back and
        ' the redisplay.
        inputds = Nothing
        ' The gateway object is created again on each call; no instance is kept between
        ' recalculations.
        calcLogicGW = Nothing

    End Sub

    ''' <summary>
    ''' 連動処理(その他処理)
    ''' </summary>
    Private Sub CalcControlHtsC06x05x03x02()

        '別表作成像用W/F連携用ローカル変数定義
        Dim calcLogicGW As New HtsC06x05x03x02CalcLogicGW '算出ロジック用クラス

        ' Unlike the CalcBeppyo path, ShinkokushoInputData is sent as it stands, because GetData
        ' is not called first. The on-screen controls are not refreshed here, because SetData is
        ' not called afterwards.
        Dim inputds As DataSet
        ' As in the calculation method, CalcControl's return value replaces this instance.
        inputds = New DataSet

        '連動処理用W/F連携用パラメータ設定処理
        inputds = calcLogicGW.CalcControl(Me.UserContext, HtsCommon.ToDataSetShinkokushoData(ShinkokushoInputData))

        'W/Fの出力ﾃﾞｰﾀをDataBind要のﾌﾟﾛﾊﾟﾃｨに再設定する。
        HtsCommon.SetCalcData(inputds, ShinkokushoInputData)

        '片付け
        inputds.Dispose()
        ' Cleared after SetCalcData has used the returned set, which is the last step that reads
        ' it.
        inputds = Nothing
        calcLogicGW = Nothing
    End Sub

#End Region

#End Region


End Class

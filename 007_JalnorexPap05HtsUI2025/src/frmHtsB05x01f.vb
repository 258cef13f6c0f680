' Binds a ten-row detail grid, a totals row and a remarks box to the HtsB05x01fMeisaiData and
' HtsB05x01fData tables of the shared return data, and reruns the gateway calculations as the
' sheet is edited. Values go from the tables through SetData into the sheet, and come back through
' GetData, which rebuilds every detail row from the grid and writes the remarks into the single
' header row. Leaving a modified cell or the sheet runs CalcBeppyoHtsB05x01f, which gathers the
' data, calculates it and redisplays it. Leaving the tab when PageCheck returns False saves
' through PageSave and CalcControlHtsB05x01f without redisplay. The inherited IsSettingData flag
' keeps GetData from reading the grid while SetData fills it, and IsPageBeforeSelect tells the
' sheet's Enter handler whether that save path ran.
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025
Imports GrapeCity.Win.ElTabelle
''' <summary>
''' 別表５（１）　付表（種類資本金額の計算に関する明細書）
''' </summary>
<ClassVersionAttribute("1.5.0")> _
Public Class frmHtsB05x01f

#Region "定数"
    '特になし
#End Region

#Region "プロパティ"

    ''' <summary>
    ''' HtsData(型付き)を返す
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private ReadOnly Property ShinkokushoInputData() As HtsShinkokushoInputData
        Get
            ' Hands back the inherited HtsData as the typed return data; every table access in
            ' this form goes through this property.
            Return HtsData
        End Get
    End Property
#End Region

#Region "メンバー"
    ''' <summary>
    ''' Set to True only on the PageBeforeSelect save path and reset in PageAfterSelect;
    ''' shtHtsB05x01xFuhyo_Enter reads it to decide whether to scroll the panel back to the top.
    ''' </summary>
    Private IsPageBeforeSelect As Boolean = False
#End Region

#Region "初期処理・終了処理"
    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub New()
        InitializeComponent()
    End Sub

#End Region

#Region "継承メソッド"

#Region "タブ選択後アクション"    'タブ選択後イベント
    ''' <summary>
    ''' Runs when the tab becomes active. It recomputes all figures, repaints the sheet from the
    ''' tables and parks the cursor on the first cell, but only when the return data and both of its
    ''' tables exist. F9 is enabled in either case.
    ''' </summary>
    Protected Overrides Sub PageAfterSelect()
        Try
            'ｵｰﾊﾞｰﾗｲﾄﾞした場合のﾌﾗｸﾞ初期化
            IsPageBeforeSelect = False

            '画面制御データを更新する
            If (Not ShinkokushoInputData Is Nothing AndAlso _
                Not ShinkokushoInputData.HtsB05x01fData Is Nothing) AndAlso _
               Not ShinkokushoInputData.HtsB05x01fMeisaiData Is Nothing Then
                '計算情報を更新
                shtHtsB05x01xFuhyo.Redraw = False
                ' NO.182 
                '金額縁なし項目計算
                HtsCommon.CalcHtsAllNoLimitCheck(UserContext, ShinkokushoInputData)

                'データ設定処理
                SetData()

                ' Sheet positions in this form are built as (column, row), so this is the first
                ' column of the first detail row.
                shtHtsB05x01xFuhyo.ActivePosition = New Position(0, 0)
                shtHtsB05x01xFuhyo.Redraw = True
            End If

            'Ｆ９キー機能設定処理
            SetF9KeyEnable()

        Catch ex As Exception
            ' Any failure in the refresh is reported in a dialog rather than rethrown, so
            ' switching tabs still completes.
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
#End Region

#Region "タブ選択前アクション"    'タブ選択前イベント
    ''' <summary>
    ''' タブ移動アクション
    ''' </summary>
    Protected Overrides Function PageBeforeSelect() As Boolean
        ' When PageCheck returns True, the method returns True straight away and nothing is saved.
        ' Otherwise it saves, disables F9 and reaches End Function without a Return, so it yields
        ' the Boolean default False, as it also does after a caught exception.
        Try
            'メッセージ表示処理
            If PageCheck() Then
                Return True
            Else
                ' Marks that focus left through this save path, so the next sheet Enter keeps the
                ' current scroll position.
                IsPageBeforeSelect = True

                PageSave()

                'F9キー機能設定処理
                SetF9KeyDisable()
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Function
#End Region

#Region "一時保存処理"
    ''' <summary>
    ''' 一時保存処理
    ''' </summary>
    ''' <returns>処理結果。正常に終了した場合は、True。</returns>
    ''' <remarks>ページの一時保存処理内容</remarks>
    Protected Overrides Function PageSave() As Boolean
        ' Pulls the sheet and remarks into the tables first, so the control calculation works on
        ' what is on screen. Nothing is repainted here.
        If Not ShinkokushoInputData Is Nothing Then
            '設定された値をDataTableへ反映
            GetData()

            '計算情報を更新
            CalcControlHtsB05x01f()
        End If
    End Function
#End Region

#Region "ダイアログキーの処理"
    ''' <summary>
    ''' ダイアログキーの処理
    ''' </summary>
    ''' <param name="keyData">押されているキー</param>
    ''' <returns>ダイアログキーとして処理されたことを示す値。キーが処理された場合はTrue</returns>
    ''' <remarks>コントロールが選択されているとき押されたキーに作用します。</remarks>
    Protected Overrides Function ProcessDialogKey(ByVal keyData As System.Windows.Forms.Keys) As Boolean

        ' Tab from the affirmation button wraps around to the first grid cell instead of following
        ' the form's tab order.
        If Me.ActiveControl Is btnAffirmation AndAlso _
           keyData = Keys.Tab Then

            shtHtsB05x01xFuhyo.ActivePosition = New Position(0, 0)
            shtHtsB05x01xFuhyo.Focus()
            Return True
        End If
        Return MyBase.ProcessDialogKey(keyData)
    End Function
#End Region

#End Region

#Region "イベント"
    ''' <summary>
    ''' Formのロード時
    ''' </summary>
    ''' <param name="sender">イベントのソースとなるオブジェクト。</param>
    ''' <param name="e">イベントを格納するクラスのインスタンス。</param>
    ''' <remarks>Formのロード時</remarks>
    Private Sub frmHtsB05x01f_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' With IsMoveOnTab off, Tab stays inside the grid, and with IsFocusMoveOnEnter off, Enter
        ' does not leave it. The KeyDown handler then decides cell moves and when focus leaves the
        ' grid.
        Try
            'シートのTab関連のキーコントロールをする
            With shtHtsB05x01xFuhyo
                .EditType = EditType.GridEdit
                .TabStop = True

                With .Controller
                    .IsFocusMoveOnEnter = False
                    .IsCellMoveOnTab = True
                    .IsMoveOnTab = False
                    .InitCell()
                End With
            End With
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' シートのキーダウン処理
    ''' </summary>
    ''' <param name="sender">イベントのソースとなるオブジェクト。</param>
    ''' <param name="e">イベントを格納するクラスのインスタンス。</param>
    ''' <remarks>シートのキーダウン処理</remarks>
    Private Sub shtHtsB05x01xFuhyo_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles shtHtsB05x01xFuhyo.KeyDown
        ' Enter and Tab are handled together: plain moves forward, and with Shift moves back.
        Try
            With shtHtsB05x01xFuhyo
                'タブキーが押された時の処理
                If e.KeyCode = Keys.Enter OrElse _
                   e.KeyCode = Keys.Tab Then

                    ' Key combinations that include Ctrl are left to the sheet's default handling.
                    If (e.Control() = True) Then
                        Exit Sub
                    End If

                    ' Moving forward from the cell at column MaxColumns-2 of row MaxRows-2 leaves
                    ' the grid for the remarks box. The explicit Focus call fixes the target
                    ' whatever SelectNextControl picked.
                    If .ActivePosition.Row = .MaxRows - 2 Then
                        If .ActivePosition.Column = .MaxColumns - 2 AndAlso _
                           e.Shift = False Then

                            MyBase.SelectNextControl(shtHtsB05x01xFuhyo, True, True, True, True)
                            txtBiko.Focus()
                            e.Handled = True
                            Exit Sub
                        End If
                    End If

                    ' Moving back from the first cell leaves the grid for the affirmation button,
                    ' which mirrors the Tab wrap in ProcessDialogKey.
                    If .ActivePosition.Row = 0 Then
                        If .ActivePosition.Column = 0 AndAlso _
                           e.Shift = True Then

                            MyBase.SelectNextControl(shtHtsB05x01xFuhyo, False, True, True, True)
                            btnAffirmation.Focus()
                            e.Handled = True
                            Exit Sub
                        End If
                    End If

                    If e.Shift = True Then
                        .KeyAction(KeyAction.PreviousCell)
                    Else
                        .KeyAction(KeyAction.NextCell)
                    End If

                    ' Every in-grid move snaps the panel back to its top.
                    pnlHtsB05x01xFuhyo.AutoScrollPosition = New Point(0, 0)

                    e.Handled = True
                End If
            End With
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' シートエンター処理
    ''' </summary>
    ''' <param name="sender">イベントのソースとなるオブジェクト。</param>
    ''' <param name="e">イベントを格納するクラスのインスタンス。</param>
    ''' <remarks>シートエンター処理</remarks>
    Private Sub shtHtsB05x01xFuhyo_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles shtHtsB05x01xFuhyo.Enter
        ' The panel is reset to the top only when the sheet is entered through normal navigation,
        ' not after a save on tab leave.
        Try
            'メニュー遷移によるENTER時の場合
            If IsPageBeforeSelect = False Then
                pnlHtsB05x01xFuhyo.AutoScrollPosition = New Point(0, 0)
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' 備考遷移処理
    ''' </summary>
    ''' <param name="sender">イベントのソースとなるオブジェクト。</param>
    ''' <param name="e">イベントを格納するクラスのインスタンス。</param>
    ''' <remarks>備考遷移処理</remarks>
    Private Sub txtBiko_Enter(ByVal sender As Object, ByVal e As EventArgs) Handles txtBiko.Enter
        Try
            ' Scrolls the panel to a fixed vertical offset whenever the remarks box gains focus.
            pnlHtsB05x01xFuhyo.AutoScrollPosition = New Point(0, 188)
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' シートの選択行変更後の処理を行います
    ''' </summary>
    ''' <param name="sender">イベントのソースとなったオブジェクト</param>
    ''' <param name="e">パラメータを格納する</param>
    Private Sub shtHtsB05x01xFuhyo_LeaveCell(sender As Object, e As LeaveCellEventArgs) Handles shtHtsB05x01xFuhyo.LeaveCell
        ' Recalculation runs only if something was edited and the cursor is not in column 0.
        ' Column 0 is the text column that GetDataB05x01fMeisai reads into NKabuShurui.
        Try
            With shtHtsB05x01xFuhyo
                If .Modified = True Then

                    If .ActivePosition.Column > 0 Then
                        '計算情報を更新
                        CalcBeppyoHtsB05x01f()
                    End If

                    ' Clearing Modified here stops the sheet's Leave handler from recalculating
                    ' the same edit again.
                    .Modified = False
                End If
            End With
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' シートのフォーカス移動後の処理を行います
    ''' </summary>
    ''' <param name="sender">イベントのソースとなったオブジェクト</param>
    ''' <param name="e">パラメータを格納する</param>
    Private Sub shtHtsB05x01xFuhyo_Leave(sender As Object, e As EventArgs) Handles shtHtsB05x01xFuhyo.Leave
        ' Unlike LeaveCell, this recalculates for an edit in any column, including column 0.
        Try
            With shtHtsB05x01xFuhyo
                If .Modified = True Then
                    '計算情報を更新
                    CalcBeppyoHtsB05x01f()

                    .Modified = False
                End If
            End With
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

#End Region

#Region "内部関数"
    ''' <summary>
    ''' 備考の遷移制御
    ''' </summary>
    ''' <param name="sender">イベントのソースとなるオブジェクト。</param>
    ''' <param name="e">イベントを格納するクラスのインスタンス。</param>
    ''' <remarks></remarks>
    Private Sub txtBiko_KeyExit(sender As Object, e As GrapeCity.Win.Input.KeyExitEventArgs) Handles txtBiko.KeyExit
        ' Backing out of the remarks box lands on column 4 of row 9, the last detail row.
        ' GetDataB05x01fMeisai reads that cell into NTokiZoka.
        Try
            '前項目へ戻る場合の処理
            If e.Key = GrapeCity.Win.Input.ExitKeys.BackTab OrElse _
               e.Key = GrapeCity.Win.Input.ExitKeys.Up Then

                shtHtsB05x01xFuhyo.ActivePosition = New Position(4, 9)
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' 制御計算処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub CalcControlHtsB05x01f()
        '計算処理を行うロジックオブジェクトを生成
        Dim calcLogicGW As New HtsB05x01fCalcLogicGW()
        ' The gateway returns its own DataSet, and HtsCommon.SetCalcData copies its values into
        ' the return data before it is disposed.
        Dim CalcDataSet As New DataSet

        '計算処理を実行
        CalcDataSet = calcLogicGW.CalcControl(UserContext, HtsCommon.ToDataSetShinkokushoData(ShinkokushoInputData))

        '計算後の値を申告書資料データセットへセット
        HtsCommon.SetCalcData(CalcDataSet, ShinkokushoInputData)

        'オブジェクト廃棄
        CalcDataSet.Dispose()
        CalcDataSet = Nothing

        ' Used from PageSave. It writes the results into the tables only; the sheet is not
        ' refreshed.
        calcLogicGW = Nothing

    End Sub

    ''' <summary>
    ''' 単票用計算処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub CalcBeppyoHtsB05x01f()
        '計算処理を行うロジックオブジェクトを生成
        Dim calcLogicGW As New HtsB05x01fCalcLogicGW()
        ' Runs on cell or sheet leave. It gathers the data, calculates and then calls SetData, so
        ' derived cells such as column 5 and the totals row show the new results.
        Dim CalcDataSet As New DataSet

        ' Painting is suspended while GetData, the calculation and SetData rewrite many cells, and
        ' it is resumed only after SetData.
        shtHtsB05x01xFuhyo.Redraw = False

        GetData()

        '計算処理を実行
        CalcDataSet = calcLogicGW.CalcBeppyo(UserContext, HtsCommon.ToDataSetShinkokushoData(ShinkokushoInputData))

        '計算後の値を申告書資料データセットへセット
        HtsCommon.SetCalcData(CalcDataSet, ShinkokushoInputData)

        SetData()

        shtHtsB05x01xFuhyo.Redraw = True

        'オブジェクト廃棄
        CalcDataSet.Dispose()
        CalcDataSet = Nothing

        calcLogicGW = Nothing

    End Sub

    ''' <summary>
    ''' データ設定処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetData()
        '設定中フラグをON
        IsSettingData = True

        '別表５（１）　付表（種類資本金額の計算に関する明細書）
        Call SetDataB05x01fMeisai()     '別表５（１）付表明細
        ' Detail rows are written before the totals row and remarks. IsSettingData makes any
        ' GetData triggered by these writes return at once.
        Call SetDataB05x01f()

        '設定中フラグをOFF
        IsSettingData = False

    End Sub

#Region "別表５（１）付表明細データ設定処理"
    ''' <summary>
    ''' 別表５（１）付表明細データ設定処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetDataB05x01fMeisai()

        Dim shtRowMax As Integer                        '明細行数
        Dim intRow As Integer                           '行
        Dim rowHtsB05x01fMeisai As HtsB05x01fMeisaiData.M_HtsB05x01fMeisaiRow       '明細データ
        Dim meisaiData As HtsB05x01fMeisaiData = ShinkokushoInputData.HtsB05x01fMeisaiData   '別表５（１）付表明細データ

        ' With zero detail rows the sheet is not touched at all.
        shtRowMax = meisaiData.M_HtsB05x01fMeisai.Count '明細件数取得

        If shtRowMax > 0 Then

            'シートの行追加処理を行う（キーによる行追加）
            shtHtsB05x01xFuhyo.KeyAction(KeyAction.AddRow)

            ' The count becomes a last index. With 3 rows it is 2, so rows 0, 1 and 2 are written
            ' and the loop exits when intRow reaches 3.
            shtRowMax = shtRowMax - 1   'インデックス調整

            intRow = 0
            Do

                ' Two limits end the loop: this check stops at the last stored row, and the While
                ' test caps it at index 9. With 12 stored rows only rows 0 to 9 are shown.
                If shtRowMax < intRow Then Exit Do

                rowHtsB05x01fMeisai = meisaiData.M_HtsB05x01fMeisai(intRow)

                Call HtsCommon.SetNValue(shtHtsB05x01xFuhyo, New Position(0, intRow), rowHtsB05x01fMeisai.NKabuShurui)
                Call HtsCommon.SetNValue(shtHtsB05x01xFuhyo, New Position(2, intRow), rowHtsB05x01fMeisai.NKishuShihon)
                Call HtsCommon.SetNValue(shtHtsB05x01xFuhyo, New Position(3, intRow), rowHtsB05x01fMeisai.NTokiGensho)
                Call HtsCommon.SetNValue(shtHtsB05x01xFuhyo, New Position(4, intRow), rowHtsB05x01fMeisai.NTokiZoka)
                Call HtsCommon.SetNValue(shtHtsB05x01xFuhyo, New Position(5, intRow), rowHtsB05x01fMeisai.NSashihikiShihon)

                intRow = intRow + 1
            Loop While intRow <= 9
        End If
    End Sub
#End Region

#Region "別表５（１）付表データ設定処理"
    ''' <summary>
    ''' 別表５（１）付表データ設定処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetDataB05x01f()
        ' Only the first header row is used. It supplies the label and the four totals on row 10
        ' below the detail rows, plus the remarks text.
        Dim rowData As HtsB05x01fData.M_HtsB05x01fRow
        Dim DtData As HtsB05x01fData = ShinkokushoInputData.HtsB05x01fData

        If DtData.M_HtsB05x01f.Count > 0 Then

            rowData = DtData.M_HtsB05x01f(0)

            '単票
            '項目名の設定
            Call HtsCommon.SetNValue(shtHtsB05x01xFuhyo, New Position(0, 10), "差　引　合　計　額")
            Call HtsCommon.SetNValue(shtHtsB05x01xFuhyo, New Position(2, 10), rowData.NKishuShihonTotal)
            Call HtsCommon.SetNValue(shtHtsB05x01xFuhyo, New Position(3, 10), rowData.NTokiGenshoTotal)
            Call HtsCommon.SetNValue(shtHtsB05x01xFuhyo, New Position(4, 10), rowData.NTokiZokaTotal)
            Call HtsCommon.SetNValue(shtHtsB05x01xFuhyo, New Position(5, 10), rowData.NSashihikiShihonTotal)
            Call HtsCommon.SetNValue(txtBiko, rowData.NBiko)

        End If

    End Sub
#End Region
#End Region

#Region "項目取得"
    ''' <summary>
    ''' 項目取得処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub GetData()

        ' Nothing is read while SetData is filling the controls, so half-written sheet values
        ' never reach the tables.
        If IsSettingData Then Exit Sub

        ''別表五(一)付表について...
        Call GetDataB05x01f()     '別表５（１）付表
        ''別表五(一)付表明細データについて...
        Call GetDataB05x01fMeisai()     '別表５（１）付表明細

    End Sub

#Region "別表５（１）付表データ採取処理"
    ''' <summary>
    ''' 別表５（１）付表データ採取処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub GetDataB05x01f()

        ' Only the remarks come from the screen. Totals in this row are left to the gateway
        ' calculation.
        Dim rowData As HtsB05x01fData.M_HtsB05x01fRow
        Dim DtData As HtsB05x01fData

        DtData = ShinkokushoInputData.HtsB05x01fData

        ' An empty table gets a new row keyed by the user context's JimushoID and NaibuID. It is
        ' added only after NBiko is filled, and only if the table is still empty.
        If DtData.M_HtsB05x01f.Count = 0 Then
            '無い場合は新規作成を行う
            rowData = DtData.M_HtsB05x01f.NewM_HtsB05x01fRow
            rowData.NJimushoID = UserContext.JimushoID
            rowData.NNaibuID = UserContext.Komonsaki.NaibuID
        Else
            '有る場合は現在データを取得する
            rowData = DtData.M_HtsB05x01f(0)
        End If

        With rowData
            .NBiko = HtsCommon.GetNValue(txtBiko)
        End With

        With ShinkokushoInputData.HtsB05x01fData.M_HtsB05x01f
            If .Count = 0 Then .AddM_HtsB05x01fRow(rowData)
        End With

    End Sub
#End Region

#Region "別表５（１）付表明細データ採取処理"
    ''' <summary>
    ''' 別表５（１）付表明細データ採取処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub GetDataB05x01fMeisai()
        ' The detail table is rebuilt from scratch, so it always holds exactly ten rows with
        ' NMeisaiID 0 to 9, even when the grid rows are blank.
        Dim rowData As HtsB05x01fMeisaiData.M_HtsB05x01fMeisaiRow
        Dim DtData As HtsB05x01fMeisaiData

        DtData = ShinkokushoInputData.HtsB05x01fMeisaiData

        '旧データをクリア
        DtData.M_HtsB05x01fMeisai.Clear()

        For i As Integer = 0 To 9
            rowData = ShinkokushoInputData.HtsB05x01fMeisaiData.M_HtsB05x01fMeisai.NewM_HtsB05x01fMeisaiRow

            With rowData
                .NJimushoID = UserContext.JimushoID
                .NNaibuID = UserContext.Komonsaki.NaibuID
                .NMeisaiID = i

                ' Columns 0, 2, 3 and 4 are read back. Column 5, shown as NSashihikiShihon, is not
                ' read, so its row value is left for the calculation to supply.
                .NKabuShurui = HtsCommon.GetNValue(shtHtsB05x01xFuhyo, New Position(0, i))
                .NKishuShihon = HtsCommon.GetNValue(shtHtsB05x01xFuhyo, New Position(2, i))
                .NTokiGensho = HtsCommon.GetNValue(shtHtsB05x01xFuhyo, New Position(3, i))
                .NTokiZoka = HtsCommon.GetNValue(shtHtsB05x01xFuhyo, New Position(4, i))
            End With

            ShinkokushoInputData.HtsB05x01fMeisaiData.M_HtsB05x01fMeisai.AddM_HtsB05x01fMeisaiRow(rowData)
        Next

    End Sub
#End Region
#End Region

End Class

' Shows a checklist form of corporate tax schedule entries and writes the checked ones to an Excel
' file, which is then opened. On load the form confirms Excel is registered, then runs
' InitializeForm, GetData and ShowData in that order, because ShowData reads the InputData that
' GetData fills. The start button, F10 and Shift+Enter key paths all funnel through btnStart_Click
' or the sheet focus helpers. ExportExcel collects the checked rows as a
' BeppyoID-to-YoshikiVersion dictionary and passes it with InputData to the shared export utility.
' Two busy flags stop the export and format-file actions from running again while already running.
Imports Jalnorex.Pap05.Framework
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025
Imports GrapeCity.Win.ElTabelle

''' <summary>Hts Excel法人税別表明細データ（エクセル出力）プロセスフォームクラス</summary>
''' <remarks></remarks>
Public Class frmHtsExcelExport
    Inherits Hts.UI2025.frmHtsExcelExportImportBase

#Region " 宣言部 "


#Region " 列挙型定数 "

    ' シート一覧用　列インデックス
    Private Enum ListColumnIndex
        ''' <summary>
        ''' Column positions in shtList; the BeppyoID and YoshikiVersion columns carry the keys that
        ''' GetSheetSelectedBeppyoKey reads back when exporting.
        ''' </summary>
        MeisaiName = 0
        SelectCheck
        BeppyoID
        YoshikiVersion
    End Enum

#End Region


#Region " 変数 "

    ''' <summary>
    ''' Set only while ShowFormatFile runs, so a repeated link click returns at once instead of
    ''' starting a second run.
    ''' </summary>
    Private m_isProgressLinkClick As Boolean = False      'フォーマットファイル表示リンククリック処理中か示すフラグ
    Private m_isProgressButtonClick As Boolean = False    '開始ボタンクリック処理中か示すフラグ
#End Region

#Region " プロパティー "

    ' 入力データ
    Private Property InputData As HtsExcelExportResultData

#End Region

#End Region


#Region " コンストラクタ "

    ''' <summary>当クラスの新しいインスタンスを生成します。</summary>
    Public Sub New()
        ' この呼び出しはデザイナーで必要です。 
        InitializeComponent()
        ' InitializeComponent() 呼び出しの後で初期化を追加します。
    End Sub

#End Region


    ''' <summary>
    ''' Later steps depend on earlier ones: ShowData uses InputData, which is set only by GetData.
    ''' </summary>
    Private Sub MyLoad(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try

            ' デザインモードの場合は終了
            If (Me.DesignMode) Then
                Exit Sub
            End If

            ' A Nothing type means Excel is not registered on this machine, so the form shows a
            ' message and closes without loading data.
            If ComUtil.GetTypeFromProgID("Excel.Application") Is Nothing Then

                ' 「Cmm_Err_NoExcelInstall」 「エクセルがインストールがされていません。」
                UIUtil.ShowMessage(Me.UserContext, "Cmm_Err_NoExcelInstall", "", "", "", "", "", "")

                Me.Close()

                ' Leaving here keeps InitializeForm, GetData and ShowData from running on a form
                ' that is already closing.
                Exit Sub
            End If

            ' フォーム初期化
            InitializeForm()

            ' データ取得
            GetData()

            ' データ表示
            ShowData()

        Catch ex As Exception

            ' 例外をメッセージ表示し、フォームを閉じる
            ShowExceptionMessage("Load 時に例外が発生しました。", ex)

            ' フォームの閉処理
            CloseMe()

        End Try
    End Sub


    ''' <summary>F10キーを押した際の処理</summary>
    ''' <remarks></remarks>
    Private Sub MyF10KeyDown() Handles MyBase.F10KeyDown

        Try

            ' Routes F10 through the normal Click handler, so the busy flag and exception handling
            ' of btnStart_Click also apply to the key.
            btnStart.Select()
            btnStart.PerformClick()

        Catch ex As Exception

            ' 例外をメッセージ表示する
            ShowExceptionMessage("F10KeyDown 時に例外が発生しました。", ex)

        End Try
    End Sub


    ''' <summary>F12キーを押した際の処理</summary>
    ''' <remarks></remarks>
    Private Sub MyF12KeyDown() Handles MyBase.F12KeyDown

        Try

            ' フォームを閉じます。
            Me.Close()

        Catch ex As Exception

            ' 例外をメッセージ表示する
            ShowExceptionMessage("F12KeyDown 時に例外が発生しました。", ex)

        End Try
    End Sub


    ''' <summary>全選択ボタンクリック時の処理</summary>
    ''' <param name="sender" >コントロール</param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnAllSelect_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAllSelect.Click

        Try

            ' Sets every row's check cell to True; the Clear button uses the same helper with
            ' False.
            Call SetAllRowCheckedValue(True)

        Catch ex As Exception

            ' 例外をメッセージ表示する
            ShowExceptionMessage("ボタン Click 時に例外が発生しました。", ex)

        End Try
    End Sub


    ''' <summary>全消去ボタンクリック時の処理</summary>
    ''' <param name="sender" >コントロール</param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnAllClear_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAllClear.Click

        Try

            Call SetAllRowCheckedValue(False)

        Catch ex As Exception

            ' 例外をメッセージ表示する
            ShowExceptionMessage("ボタン Click 時に例外が発生しました。", ex)

        End Try
    End Sub


    ''' <summary>開始ボタンクリック時の処理</summary>
    ''' <param name="sender">イベントソース</param>
    ''' <param name="e">イベント</param>
    ''' <remarks></remarks>
    Private Sub btnStart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStart.Click
        Try

            ' When an export is already in progress, for example F10 pressed during a click, this
            ' call does nothing.
            If Me.m_isProgressButtonClick Then
                Exit Sub
            End If

            ' The inner Finally clears the flag even when ExportExcel throws, so the outer Catch
            ' can show the error and later clicks still work.
            Try
                Me.m_isProgressButtonClick = True

                Call ExportExcel()

            Finally
                Me.m_isProgressButtonClick = False
            End Try

        Catch ex As Exception

            ' 例外をメッセージ表示する
            ShowExceptionMessage("ボタン Click 時に例外が発生しました。", ex)

        End Try
    End Sub


    ''' <summary>開始ボタンキーダウン時の処理（カスタマイズ）</summary>
    ''' <param name="sender">イベントソース</param>
    ''' <param name="e">イベント</param>
    ''' <remarks>基になるイベントを抑制し、シートの最終行にアクティブするように拡張</remarks>
    Private Sub btnStart_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles btnStart.KeyDown

        Try
            ' シフト + エンターが押されていたら、シートの最終行をアクティブにする
            If e.KeyData = (Keys.Enter Or Keys.Shift) Then

                ' Shift+Enter moves focus back to the last list row, and Handled stops the button
                ' from also treating the key as a press.
                Me.SetListActivePositionLast()
                e.Handled = True
            End If

        Catch ex As Exception

            ' 例外をメッセージ表示する
            ShowExceptionMessage("ボタン KeyDown 時に例外が発生しました。", ex)

        End Try
    End Sub


    ''' <summary>フォーマットファイル表示リンククリック時の処理</summary>
    ''' <param name="sender">イベントソース</param>
    ''' <param name="e">イベント</param>
    ''' <remarks></remarks>
    Private Sub lnkFormatFile_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkFormatFile.LinkClicked

        Try
            If Me.m_isProgressLinkClick Then
                Exit Sub
            End If

            Try
                ' Same guard pattern as the start button, using a separate flag so the link and
                ' the export do not block each other.
                Me.m_isProgressLinkClick = True

                Call ShowFormatFile()

            Finally
                Me.m_isProgressLinkClick = False
            End Try

        Catch ex As Exception

            ' 例外をメッセージ表示する
            ShowExceptionMessage("Click 時に例外が発生しました。", ex)

        End Try
    End Sub


    ''' <summary>シート入力時のイベント</summary>
    ''' <param name="sender">イベントソース</param>
    ''' <param name="e">イベント</param>
    ''' <remarks>チェックボックスのクリックをシート入力の終了にする</remarks>
    Private Sub shtList_CellNotify(ByVal sender As Object, ByVal e As GrapeCity.Win.ElTabelle.CellNotifyEventArgs) Handles shtList.CellNotify
        Try

            ' When a cell value changes, such as a checkbox click, sending an Enter key action
            ' ends editing so the new value is committed straight away.
            If e.Name = CellNotifyEvents.CellValueChanged Then

                Me.shtList.KeyAction(KeyAction.EnterKey)
            End If

        Catch ex As Exception
            ' 例外をメッセージ表示する
            ShowExceptionMessage("シート入力時に例外が発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' フォーム初期化を行う
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub InitializeForm()

        ' 行高設定
        Me.shtList.Rows.SetAllRowsHeight(Me.shtList.Rows(0).Height)

        ' コントローラの初期化処理
        Me.shtList.Controller.IsFocusMoveOnEnter = True
        ' With these settings, Enter and Tab move between cells. InitCell applies the controller
        ' settings to the sheet.
        Me.shtList.Controller.IsCellMoveOnTab = True
        Me.shtList.Controller.IsMoveOnTab = True
        Me.shtList.Controller.InitCell()

        'ボタンにフォーカスを移動
        Me.btnStart.Select()
    End Sub


    ''' <summary>
    ''' データ取得処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub GetData()

        Dim client As New HtsExcelIOBusinessLogicGW()
        ' The result holds both the schedule master table shown in the list and the detail data
        ' used to preselect rows, and ExportExcel passes it on as well.
        Me.InputData = client.GetExportSetteingOutputData(Me.UserContext)

    End Sub

    ''' <summary>
    ''' 入力データを表示する
    ''' </summary>
    Private Sub ShowData()

        ' 法人税別表マスタデータテーブル取得
        Dim map As HtsExcelHojinBeppyoMapData.M_HtsExcelHojinBeppyoMapDataTable = Me.InputData.ExcelHojinBeppyoMapData.M_HtsExcelHojinBeppyoMap

        ' The sheet is sized to the master table before filling, so each map row i goes to sheet
        ' row i.
        Dim rowCount As Integer = map.Rows.Count

        SetListRowCount(rowCount)

        ' シートの描画を停止してから処理を行う
        Try
            Me.shtList.Redraw = False

            For i As Integer = 0 To rowCount - 1

                ' Each row's checkbox starts as True only when IsExistShinkokushoMeisaiData
                ' reports data for that BeppyoID and YoshikiVersion.
                Dim row As HtsExcelHojinBeppyoMapData.M_HtsExcelHojinBeppyoMapRow = map(i)

                ' 明細名称
                Me.shtList(ListColumnIndex.MeisaiName, i).Value = row.BeppyoName

                ' チェック
                Me.shtList(ListColumnIndex.SelectCheck, i).Value = Me.InputData.IsExistShinkokushoMeisaiData(row.BeppyoID, row.YoshikiVersion)

                ' 法人税別表ID
                Me.shtList(ListColumnIndex.BeppyoID, i).Value = row.BeppyoID

                ' 様式版
                Me.shtList(ListColumnIndex.YoshikiVersion, i).Value = row.YoshikiVersion
            Next i

        Finally
            ' Redraw is restored in Finally so the sheet does not stay frozen if filling a row
            ' throws.
            Me.shtList.Redraw = True
        End Try

        ' The active cell moves to the first checkbox, and focus is then handed to the start
        ' button.
        Call SetListActivePositionTop()

        ' フォーカスセットをここで行うことで一番初めにアクティブになるコントロール設定をうち消す
        Me.ActiveControl = Me.btnStart
    End Sub

    ''' <summary>
    ''' フォーマットファイル表示処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ShowFormatFile()

        ' The path may be null or empty, and in that case nothing is opened.
        Dim exportFilePath As String = HtsExcelExportImportUtil.CreateFormatFile(Me.UserContext, Me.InputData.ExcelHojinBeppyoMapData)

        If Not String.IsNullOrEmpty(exportFilePath) Then
            ProcessUtil.RunFile(exportFilePath, Me, False)
        End If
    End Sub


#Region "シートデータ設定処理"

    ''' <summary>シート行数を設定用</summary>
    ''' <param name="rowCount" >行数</param>
    ''' <remarks>行数が1以下の場合、データ行の追加は行わない</remarks>
    Private Sub SetListRowCount(ByVal rowCount As Integer)
        ' Redraw is turned off for the whole resize and turned back on in Finally.
        Try

            ' シートの描画を停止してから処理を行う
            Me.shtList.Redraw = False

            ' Row 0 is the template row laid out in the designer, and MaxRows adds or drops rows
            ' after it.
            Me.shtList.MaxRows = rowCount

            ' コントローラの初期化処理
            Me.shtList.Controller.InitCell()

            ' 1行を超える場合はデータ行の追加を行う
            If 1 < Me.shtList.MaxRows Then

                ' With rowCount 3, row 0's cells are copied by value onto rows 1 and 2; with 0 or
                ' 1 rows nothing is copied.
                Dim sourceRange As Range

                ' The template row's height is reapplied to each copied row so the cell controls
                ' stay visible.
                Dim cellHeight As Integer = Me.shtList.Rows(0).Height

                ' 0行目のデータ行の範囲を取得
                sourceRange = New Range(0, 0, Me.shtList.Columns.Count - 1, 0, RangeStyle.Cells)

                ' 1行目をコピー元のコントロールを利用し、残りの行に設置する
                For rowIndex As Integer = 1 To rowCount - 1

                    ' 行の追加を行う
                    Me.shtList.Copy(sourceRange, New Position(0, rowIndex), DataTransferMode.Values)

                    ' 行追加時にコントロールが表示されない不具合対応
                    Me.shtList.Rows(rowIndex).Height = cellHeight
                Next

                ' 行高設定
                Me.shtList.Rows.SetAllRowsHeight(Me.shtList.Rows(0).Height)
            End If

        Finally

            ' シートの描画を再開する
            Me.shtList.Redraw = True
        End Try
    End Sub


    ''' <summary>全行チェック値設定用</summary>
    ''' <param name="isChecked" >チェック設定値</param>
    ''' <remarks></remarks>
    Private Sub SetAllRowCheckedValue(ByVal isChecked As Boolean)
        Try

            ' シートの描画を停止してから処理を行う
            Me.shtList.Redraw = False

            ' Covers every current row up to MaxRows, so it also works on an empty sheet, where
            ' the loop does not run.
            For rowIndex As Integer = 0 To Me.shtList.MaxRows - 1

                ' チェック列
                Me.shtList(ListColumnIndex.SelectCheck, rowIndex).Value = isChecked
            Next rowIndex

        Finally

            ' シートの描画を再開する
            Me.shtList.Redraw = True
        End Try
    End Sub

#End Region


#Region "シートActivePosition設定処理"

    ''' <summary>シートアクティブポジションを設定（最上行）</summary>
    ''' <remarks></remarks>
    Private Sub SetListActivePositionTop()

        ''シートの先頭チェックボックス列にフォーカス設定
        Me.shtList.ActivePosition = New Position(ListColumnIndex.SelectCheck, 0)

        ' フォーカス設定
        Me.shtList.Focus()

    End Sub

    ''' <summary>シートアクティブポジションを設定（最終行）</summary>
    ''' <remarks></remarks>
    Private Sub SetListActivePositionLast()

        ''シートの最終行にフォーカス設定
        Me.shtList.ActivePosition = New Position(ListColumnIndex.SelectCheck, Me.shtList.MaxRows - 1)

        ' フォーカス設定
        Me.shtList.Focus()

    End Sub
#End Region

    ''' <summary>エクセル出力対象となる法人税別表を取得します。</summary>
    Private Function GetSheetSelectedBeppyoKey() As Dictionary(Of Integer, String)

        ' Keyed by BeppyoID, so two checked rows with the same BeppyoID would make Add throw; the
        ' exception reaches btnStart_Click's handler.
        Dim beppyoList As New Dictionary(Of Integer, String)
        ' Commits any checkbox edit still in progress, so the loop below reads the value the user
        ' last set.
        shtList.KeyAction(KeyAction.EnterKey)

        For iRow = 0 To shtList.MaxRows - 1

            ' NullReplace.NBool turns the check cell value into a Boolean, and rows that are not
            ' checked are skipped.
            If Not NullReplace.NBool(shtList(ListColumnIndex.SelectCheck, iRow).Value) Then
                ' チェックされていないなら次の行へ
                Continue For
            End If
            beppyoList.Add(CType(shtList(ListColumnIndex.BeppyoID, iRow).Value, Integer), CType(shtList(ListColumnIndex.YoshikiVersion, iRow).Value, String))

        Next

        Return beppyoList

    End Function

    ''' <summary>エクセル出力</summary>
    Private Sub ExportExcel()

        ' An empty selection stops here with a message, and no file is created.
        Dim exportBeppyo As Dictionary(Of Integer, String) = GetSheetSelectedBeppyoKey()

        If 0 = exportBeppyo.Count Then
            ' 「Hts_Err_NotSelectReport」 「処理対象が選択されていません。」
            UIUtil.ShowMessage(Me.UserContext, "Hts_Err_NotSelectReport", "", "", "", "", "", "")
            Exit Sub
        End If

        ' The form is passed as owner to the shared utility; a null or empty returned path means
        ' no file was produced, so nothing is opened.
        Dim exportFilePath As String = HtsExcelExportImportUtil.CreateExportFile(Me.UserContext, exportBeppyo, Me.InputData, Me)

        If Not String.IsNullOrEmpty(exportFilePath) Then
            ProcessUtil.RunFile(exportFilePath, Me, False)
        End If
    End Sub

    ''' <summary>
    ''' ダイアログキー押下処理(ESC以外)
    ''' </summary>
    ''' <param name="keyData">押下キー情報</param>
    ''' <returns>True:キー押下された場合、False：その他</returns>
    ''' <remarks>
    ''' <para>【ThemeID】ThemeID2.1.19.一覧で編集するマスタのメンテナンス[大分類]業務メイン画面[中分類]ツールバーボタン＋一覧 </para>
    ''' <para> >タブオーダー順でのコントロールの遷移</para>
    ''' <para>- Shift + Tab: 一つ前のタブ順序指定があるコントロールへ遷移します。</para>
    ''' </remarks>
    Protected Overrides Function ProcessDialogKey(ByVal keyData As System.Windows.Forms.Keys) As Boolean

        ' These focus redirects apply only when the list has at least one row to move focus to.
        If 0 < shtList.MaxRows Then

            If Me.ActiveControl Is Me.btnStart Then
                ' Keys.Tab is 9, which is Back (8) Or LButton (1), so this value is Shift+Tab;
                ' from the start button it moves focus back to the last list row.
                If keyData = (Keys.Back Or Keys.LButton Or Keys.Shift) Then
                    ' フォーカスを一覧の最終行に移動する
                    Call Me.SetListActivePositionLast()
                    Return True
                End If

            ElseIf Me.ActiveControl Is Me.btnAllClear Then
                ' A plain Tab from the Clear button goes into the list at the first row instead of
                ' the next control in tab order.
                If keyData = Keys.Tab Then
                    ' フォーカスを一覧の先頭行に移動する
                    Call Me.SetListActivePositionTop()
                    Return True
                End If
            End If
        End If

        ' 上記以外は基本処理に任せる
        Return MyBase.ProcessDialogKey(keyData)

    End Function
End Class

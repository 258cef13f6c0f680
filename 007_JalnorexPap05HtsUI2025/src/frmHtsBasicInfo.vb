' Opens a tree-style input form for basic filing information, builds its data, keeps a snapshot of
' it, and on close decides whether to save. On load it takes an exclusion lock, fetches the full
' filing input data, and copies matching properties into HtsBasicInfoData by reflection. It then
' snapshots five tables into HtsBase_DataSet and hands the same data entity to every child page.
' On close it compares the live tables with the snapshot row by row. If anything differs, it asks
' the user, or skips asking when a transition is requested, before it resets month counts and form
' flags. It then runs calculation and limit checks and saves. The lock is released in Finally only
' when the close is not cancelled.
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.NullReplace
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.UI.ServiceGateway
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025

<Jalnorex.Pap05.Framework.Library.Attribute.ClassVersion("10.0.0")> _
Partial Public Class frmHtsBasicInfo
    Inherits frmHtsBasicTreeInputBase

#Region "内部変数定義"
    ''' <summary>
    ''' 基本情報用データセット
    ''' </summary>
    ''' <remarks>
    '''　画面を閉じる際の変更有無の比較用に
    '''　元データを退避する領域として使用。
    '''　データの中には以下が含まれている。
    '''　1. M_HtsBasicInfo
    '''　2. M_CmmKomonsakiInfo
    '''　3. M_HtsBeppyoAutoTenki
    '''　4. M_HtsBeppyoRelation
    '''　5. M_HtsB010Common
    ''' </remarks>
    Private HtsBase_DataSet As New DataSet

    ''' <summary>
    ''' Any value other than NotTrangision makes the closing handler save changed data without
    ''' showing the confirmation dialog.
    ''' </summary>
    Public Enum TrangisionScreenKbn
        NotTrangision = 0
        ShuseiShinkoku = 61
        Tyukankakuteiiko = 62
    End Enum

    ''' <summary>
    ''' Starts as NotTrangision and goes back to it whenever the current page vetoes the close, so a
    ''' later close asks the user again.
    ''' </summary>
    Private _TrangisionScreen As TrangisionScreenKbn = TrangisionScreenKbn.NotTrangision

    ''' <summary>
    ''' 連続登録画面への遷移区分
    ''' </summary>
    Public Property TrangisionScreen() As TrangisionScreenKbn
        Get
            Return _TrangisionScreen
        End Get
        Set(ByVal value As TrangisionScreenKbn)
            _TrangisionScreen = value
        End Set
    End Property

    ''' <summary>
    ''' Read once in the Shown handler and cleared there, so the jump to the local-tax node happens
    ''' only on the first display.
    ''' </summary>
    Private _IsChihoDisplay As Boolean = False

    ''' <summary>
    ''' 地方税画面への遷移区分
    ''' </summary>
    Public Property IsChihoDisplay() As Boolean
        Get
            Return _IsChihoDisplay
        End Get
        Set(ByVal value As Boolean)
            _IsChihoDisplay = value
        End Set
    End Property

#End Region

#Region " コンストラクタ "
    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub
#End Region

#Region " フォーム初期化処理 "
    ''' <summary>
    ''' フォーム初期化処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub frmHtsBasicInfo_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try

            ' When the lock cannot be taken, the rest of loading is skipped, and the Closing
            ' handler also returns at once, so neither a save nor a release is attempted.
            Me.ExclusionRegist()
            If IsExclusionError = True Then
                Return
            End If

            Dim ShinkokushoInput As New HtsShinkokushoInputBusinessLogicGW

            ' Must run before SetHtsBasicInfoResultData, which fills HtsBasicInfoData from the
            ' properties of this object.
            Me.HtsShinkokushoInputData = ShinkokushoInput.GetData(UserContext)

            '基本情報データの設定
            Me.SetHtsBasicInfoResultData()

            ' Copy gives tables that later edits to the live tables do not touch. Renaming each
            ' copy makes Merge add it under the exact name that IsDataSetChanged and the Reset
            ' methods look up.
            Dim cnvBasicInfo As DataTable = Me.HtsBasicInfoData.HtsBasicInfoData.M_HtsBasicInfo.Copy()
            cnvBasicInfo.TableName = "M_HtsBasicInfo"

            Dim cnvCmmKomonsakiInfo As DataTable = Me.HtsBasicInfoData.CmmKomonsakiInfo.M_CmmKomonsakiInfo.Copy()
            cnvCmmKomonsakiInfo.TableName = "M_CmmKomonsakiInfo"

            Dim cnvHtsBeppyoAutoTenki As DataTable = Me.HtsBasicInfoData.HtsBeppyoAutoTenkiData.M_HtsBeppyoAutoTenki.Copy()
            cnvHtsBeppyoAutoTenki.TableName = "M_HtsBeppyoAutoTenki"

            Dim cnvHtsBeppyoRelation As DataTable = Me.HtsBasicInfoData.HtsBeppyoRelationData.M_HtsBeppyoRelation.Copy()
            cnvHtsBeppyoRelation.TableName = "M_HtsBeppyoRelation"

            Dim cnvHtsB010Common As DataTable = Me.HtsBasicInfoData.HtsB010CommonData.M_HtsB010Common.Copy()
            cnvHtsB010Common.TableName = "M_HtsB010Common"

            ' HtsBase_DataSet is empty on first load, so each Merge adds its table as a new table
            ' holding the original rows.
            Me.HtsBase_DataSet.Merge(cnvBasicInfo)
            Me.HtsBase_DataSet.Merge(cnvCmmKomonsakiInfo)
            Me.HtsBase_DataSet.Merge(cnvHtsBeppyoAutoTenki)
            Me.HtsBase_DataSet.Merge(cnvHtsBeppyoRelation)
            Me.HtsBase_DataSet.Merge(cnvHtsB010Common)

            ' For fiscal years ending on or before 2010/9/30 the KaisanSeisan node is removed
            ' before the child pages are created and the tree is expanded.
            If Me.UserContext.Komonsaki.ToJigyoNendo <= DateValue("2010/9/30") Then
                '2010/9/30以前の事業年度では、解散・清算のノードを削除する
                Me.treBase.Nodes(0).Nodes("KaisanSeisan").Remove()
            End If


            '子画面を生成する
            Me.CreateInstance()

            Me.treBase.ExpandAll()

            '共通パラメータを設定する
            For Each pg As frmHtsBasicTreePageBase In Me.Pages
                ' Every page receives the same HtsBasicInfoData instance, whose tables
                ' IsDataSetChanged later compares with the snapshot.
                pg.Initialize(UserContext, HtsBasicInfoData)
            Next

        Catch ex As Exception
            ' Any failure above is reported and swallowed, so the form can stay open with only
            ' part of its data loaded.
            UIUtil.ShowErrorMessage("画面を開く時の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub
#End Region

#Region "Shownイベント処理"

    ''' <summary>
    ''' 地方税画面への遷移
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub Me_shown() Handles MyBase.Shown
        ' The flag is cleared before the node is activated, so a later Shown event does not jump
        ' again.
        If Me.IsChihoDisplay = True Then
            Me.IsChihoDisplay = False
            '地方税ノードをアクティブにする
            treeActiveControl("Chiho")
        End If

    End Sub
#End Region

#Region "画面が閉じるとき保存処理"
    ''' <summary>
    ''' 画面を閉じるときデータを保存するかどうかか確認する・保存行う
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub frmHtsBasicInfo_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing

        ' Matches the early return in Load: without the lock nothing is compared, saved or
        ' released.
        If Me.IsExclusionError = True Then
            Return
        End If
        Dim result As DialogResult
        Dim saving As Boolean = False
        Try

            ' Exit Try goes straight to Finally, which releases the lock because e.Cancel is still
            ' False.
            If Me.IsAllCloseFlag = True Then
                'すべての画面を閉じる場合の処理
                Exit Try
            End If


            ' A True result means the current page refused to close. The form stays open, and
            ' Finally sees e.Cancel True and keeps the lock.
            If DirectCast(Me.CurrentPage, frmHtsBasicTreePageBase).PageClose() = True Then
                e.Cancel = True
                '連続登録画面から遷移区分を”遷移しない”に更新
                Me.TrangisionScreen = TrangisionScreenKbn.NotTrangision
                Exit Try
            End If

            ' The save path runs only when at least one of the five tables differs from its
            ' snapshot.
            If Me.IsDataSetChanged() = True Then

                Dim tMessageId As String = "Hts_Con_Save"
                Dim tTransFlag As Boolean = False

                ' A change in the corporation-type fields chooses the Hts_Con_Save2 message
                ' instead of Hts_Con_Save.
                If IsChangedHojinKubun() Then
                    tMessageId = "Hts_Con_Save2"
                End If
                ' A requested transition turns on silent saving, so the message fetched below is
                ' never shown.
                If Not Me.TrangisionScreen = TrangisionScreenKbn.NotTrangision Then
                    tTransFlag = True
                End If

                Dim MessageInfoData As MessageInfoData = New FwkMessageInfoLogicGW().GetMessageInfo( _
                     Me.UserContext, tMessageId, "HojinKbnChange", "", "", "", "", "")

                ' When the dialog is skipped, result stays at its default DialogResult.None, so
                ' the check below depends on tTransFlag alone.
                If Not tTransFlag Then
                    result = UIUtil.ShowConfirmMessage(MessageInfoData.MessageContents, MessageBoxButtons.OKCancel, MessageBoxIcon.Question, False)
                End If

                If result = DialogResult.OK OrElse tTransFlag Then
                    ' saving is set first so that an exception anywhere in this block cancels the
                    ' close through the Catch branch.
                    saving = True
                    ' Both reset methods compare the snapshot ShinkokuKbn with the live one, and
                    ' they change the live data before it goes into the calculation below.
                    ResetTsukisu()

                    '申告書区分のデフォルト値設定
                    ResetShinkokushoKbn()

                    '保存ボタンが押された場合の処理を行う
                    Dim calcCalcGw As New HtsAllNoLimitCheckCalcLogicGW
                    Dim calcOutputData As New DataSet
                    ' The input is converted to a DataSet, calculated, and then limit-checked. The
                    ' results are written back into HtsShinkokushoInputData before SetData
                    ' persists it.
                    calcOutputData = calcCalcGw.CalcControl(Me.UserContext, HtsCommon.ToDataSetShinkokushoData(HtsShinkokushoInputData))
                    calcOutputData = New HtsLimitCheckLogicGW().HtsAllLimitCheck(Me.UserContext, calcOutputData)
                    HtsCommon.SetCalcData(calcOutputData, HtsShinkokushoInputData)

                    calcOutputData.Dispose()
                    calcOutputData = Nothing


                    Dim HtsShinkokushoInput As New HtsShinkokushoInputBusinessLogicGW
                    '申告書データを保存する
                    Call HtsShinkokushoInput.SetData(Me.UserContext, Me.HtsShinkokushoInputData)
                End If

            End If

        Catch ex As Exception
            ' The error is reported; when saving was under way the close is cancelled so the
            ' edits stay on screen.
            UIUtil.ShowErrorMessage("画面を閉じる時の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            If saving Then
                e.Cancel = True
            End If
        Finally
            '排他解放
            If Not e.Cancel Then
                ' The lock is kept whenever the form stays open, whether a page vetoed the close
                ' or a save failed.
                ExclusionRelease()
            End If
        End Try
    End Sub
#End Region

#Region " 登録データのチェック "
    ''' <summary>
    ''' データセットを比較する
    ''' </summary>
    ''' <returns>変更されたデータがある場合 True、ない場合 False</returns>
    ''' <remarks></remarks>
    Private Function IsDataSetChanged() As Boolean

        ' The tables are checked in the same order they were snapshotted, and checking stops at
        ' the first table that shows a difference.
        Dim table As DataTable
        table = HtsBasicInfoData.HtsBasicInfoData.M_HtsBasicInfo
        If CheckUpdateNonEdit(table, Me.HtsBase_DataSet.Tables("M_HtsBasicInfo")) = True Then Return True

        table = HtsBasicInfoData.CmmKomonsakiInfo.M_CmmKomonsakiInfo
        If CheckUpdateNonEdit(table, Me.HtsBase_DataSet.Tables("M_CmmKomonsakiInfo")) = True Then Return True

        table = HtsBasicInfoData.HtsBeppyoAutoTenkiData.M_HtsBeppyoAutoTenki
        If CheckUpdateNonEdit(table, Me.HtsBase_DataSet.Tables("M_HtsBeppyoAutoTenki")) = True Then Return True

        table = HtsBasicInfoData.HtsBeppyoRelationData.M_HtsBeppyoRelation
        If CheckUpdateNonEdit(table, Me.HtsBase_DataSet.Tables("M_HtsBeppyoRelation")) = True Then Return True

        table = HtsBasicInfoData.HtsB010CommonData.M_HtsB010Common
        If CheckUpdateNonEdit(table, Me.HtsBase_DataSet.Tables("M_HtsB010Common")) = True Then Return True


        'すべてのチェックで、編集データが存在しなかったため

        Return False
    End Function

    ''' <summary>
    ''' 編集データ有無チェック
    ''' </summary>
    ''' <param name="actualRow">処理データ行</param>
    ''' <param name="backupRow">比較データ行</param>
    ''' <returns>編集データあり true,なし false</returns>
    ''' <remarks></remarks>
    Protected Function IsMacthModiColCount(ByVal actualRow As DataRow, ByVal backupRow As DataRow) As Boolean
        Dim col As DataColumn
        Dim modiColCount As Integer
        Dim table As DataTable = actualRow.Table
        modiColCount = 0

        ' Columns are compared by index, which relies on both rows sharing one schema; the
        ' snapshot is a Copy of the same table, so they do.
        For i = 0 To actualRow.ItemArray.Length - 1
            col = table.Columns(i)
            '一括スキップ項目設定
            If col.ColumnName = "RowVersion" Or col.ColumnName = "LastUpdateUserID" Or col.ColumnName = "LastUpdateTime" Then
                Continue For
            End If

            Try
                ' Values are compared as strings. DBNull gives "", so DBNull and an empty string
                ' count as equal, and 100 against 100 counts as unchanged.
                If Not actualRow.Item(i).ToString.Equals(backupRow.Item(i).ToString) Then
                    modiColCount += 1
                End If

            Catch x As Exception
                'エラー処理
                Windows.Forms.MessageBox.Show("DataRow")
            End Try
        Next
        ' Only whether any column differs matters; the count itself is never used beyond zero
        ' versus nonzero.
        If modiColCount = 0 Then
            Return False
        End If
        Return True
    End Function

    ''' <summary>
    ''' テーブル間非編集項目チェック（列数・行数）
    ''' </summary>
    ''' <param name="UpdateTableRetNonEdit">着手データテーブル</param>
    ''' <param name="UpdateTableSrcNonEdit">ベースデータテーブル</param>
    ''' <returns>編集データあり true,なし false</returns>
    ''' <remarks></remarks>
    Protected Function CheckUpdateNonEdit(ByVal UpdateTableRetNonEdit As DataTable, ByVal UpdateTableSrcNonEdit As DataTable) As Boolean
        'ステータス行情報取得
        '行数が異なる場合
        If UpdateTableRetNonEdit.Rows.Count <> UpdateTableSrcNonEdit.Rows.Count Then
            ' A different row count, from added or removed rows, counts as a change without
            ' comparing any column.
            Return True
        End If

        '列数チェック
        For i = 0 To UpdateTableRetNonEdit.Rows.Count - 1
            ' Rows are paired by position, so rows that are merely reordered are reported as
            ' changed.
            If IsMacthModiColCount(UpdateTableRetNonEdit.Rows(i), UpdateTableSrcNonEdit.Rows(i)) Then
                Return True
            End If
        Next

        '編集項目なし
        Return False
    End Function
#End Region

#Region " 月数をリセットする  「申告区分」(IF) "
    ''' <summary>
    ''' 課税期間の連動("0":単体課税　"1":連結課税　"2":共通)
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ResetTsukisu()
        ' The old value comes from the snapshot and the new one from the live typed row. Both
        ' tables must hold at least one row.
        Dim ShinkokuKbn As String = NStr(Me.HtsBase_DataSet.Tables("M_HtsBasicInfo").Rows(0).Item("ShinkokuKbn"))
        Dim toShinkokuKbn As String = HtsBasicInfoData.HtsBasicInfoData.M_HtsBasicInfo(0).ShinkokuKbn

        Dim tsukiRoundDown As Integer = HtsBasicInfoData.HtsBasicInfoData.M_HtsBasicInfo(0).JigyoNendoTsukiRoundDown
        Dim tsukiRoundUp As Integer = HtsBasicInfoData.HtsBasicInfoData.M_HtsBasicInfo(0).JigyoNendoTsukiRoundUp

        ' Fires only when the filing type moves between "2" and either "0" or "1", in either
        ' direction. For example "2"→"0" fires, while "0"→"1" or no change does nothing.
        If ((ShinkokuKbn = "2" AndAlso (toShinkokuKbn = "0" OrElse toShinkokuKbn = "1")) _
                 OrElse ((ShinkokuKbn = "0" OrElse ShinkokuKbn = "1") AndAlso toShinkokuKbn = "2")) Then

            ' Only the first row of M_HtsC06x04x03 is touched. Each month field there is
            ' overwritten only if it is already above zero; for example, with tsukiRoundDown 6, a
            ' field of 12 becomes 6 and a field of 0 stays 0.
            If (Me.HtsBasicInfoData.HtsC06x04x03Data.M_HtsC06x04x03.Rows.Count > 0) Then
                With Me.HtsBasicInfoData.HtsC06x04x03Data.M_HtsC06x04x03.Rows(0)
                    If NInt(.Item("ShuTsuki")) > 0 Then
                        .Item("ShuTsuki") = tsukiRoundDown
                    End If

                    ' Covers the numbered columns Tsuki1 through Tsuki23.
                    For loopCnt As Integer = 1 To 23
                        If NInt(.Item("Tsuki" & loopCnt.ToString)) > 0 Then
                            .Item("Tsuki" & loopCnt.ToString) = tsukiRoundDown
                        End If
                    Next
                    If NInt(.Item("SpecialShuOverTsukiUp")) > 0 Then
                        .Item("SpecialShuOverTsukiUp") = tsukiRoundDown
                    End If
                    If NInt(.Item("SpecialShuOverTsukiDown")) > 0 Then
                        .Item("SpecialShuOverTsukiDown") = tsukiRoundDown
                    End If
                    If NInt(.Item("SpecialShuUnderTsukiUp")) > 0 Then
                        .Item("SpecialShuUnderTsukiUp") = tsukiRoundDown
                    End If
                    If NInt(.Item("SpecialShuUnderTsukiDown")) > 0 Then
                        .Item("SpecialShuUnderTsukiDown") = tsukiRoundDown
                    End If
                    If NInt(.Item("SpecialJuOverTsukiUp")) > 0 Then
                        .Item("SpecialJuOverTsukiUp") = tsukiRoundDown
                    End If
                    If NInt(.Item("SpecialJuOverTsukiDown")) > 0 Then
                        .Item("SpecialJuOverTsukiDown") = tsukiRoundDown
                    End If
                    If NInt(.Item("SpecialJuUnderTsukiUp")) > 0 Then
                        .Item("SpecialJuUnderTsukiUp") = tsukiRoundDown
                    End If
                    If NInt(.Item("SpecialJuUnderTsukiDown")) > 0 Then
                        .Item("SpecialJuUnderTsukiDown") = tsukiRoundDown
                    End If
                    If NInt(.Item("OtherDofukenTsuki")) > 0 Then
                        .Item("OtherDofukenTsuki") = tsukiRoundDown
                    End If
                    If NInt(.Item("OtherSpecialOverTsukiUp")) > 0 Then
                        .Item("OtherSpecialOverTsukiUp") = tsukiRoundDown
                    End If
                    If NInt(.Item("OtherSpecialOverTsukiDown")) > 0 Then
                        .Item("OtherSpecialOverTsukiDown") = tsukiRoundDown
                    End If
                    If NInt(.Item("OtherSpecialUnderTsukiUp")) > 0 Then
                        .Item("OtherSpecialUnderTsukiUp") = tsukiRoundDown
                    End If
                    If NInt(.Item("OtherSpecialUnderTsukiDown")) > 0 Then
                        .Item("OtherSpecialUnderTsukiDown") = tsukiRoundDown
                    End If
                End With
            End If

            ' 事業所の均等割月数を更新する
            With Me.HtsBasicInfoData.HtsC06Data.M_HtsC06
                ' Unlike the fields above, these are set on every row regardless of their current
                ' value.
                For loopcount As Integer = 0 To .Rows.Count - 1
                    .Rows(loopcount).Item("KintowariJimushoTsuki") = tsukiRoundDown
                Next
            End With

            With Me.HtsBasicInfoData.HtsC06Sono2Data.M_HtsC06Sono2
                For loopcount As Integer = 0 To .Rows.Count - 1
                    .Rows(loopcount).Item("KintowariJimushoTsuki") = tsukiRoundDown
                Next
            End With

            With Me.HtsBasicInfoData.HtsC20MeisaiData.M_HtsC20Meisai
                For loopcount As Integer = 0 To .Rows.Count - 1
                    .Rows(loopcount).Item("KintoJimushoShoyuTsuki") = tsukiRoundDown
                Next
            End With


            ' Rows whose KuName is blank are skipped. On the other rows, only a Tsuki above zero
            ' is replaced.
            With Me.HtsBasicInfoData.HtsC20JigyoshoMeisaiData.M_HtsC20JigyoshoMeisai
                For loopcount As Integer = 0 To .Rows.Count - 1
                    '改行行は項目がオール空白なので月数は変更しない
                    If NStr(.Rows(loopcount).Item("KuName")).Trim <> "" Then
                        If NInt(.Rows(loopcount).Item("Tsuki")) > 0 Then
                            .Rows(loopcount).Item("Tsuki") = tsukiRoundDown
                        End If
                    End If
                Next

            End With
            ' These rows take the rounded-up month count, not the rounded-down one used above.
            With Me.HtsBasicInfoData.HtsJigyoshoInfoData.M_HtsJigyoshoInfo
                For i As Integer = 0 To .Rows.Count - 1
                    .Rows(i).Item("Tsukisu") = tsukiRoundUp
                    ' Jigyoshosu is also overwritten, except when Shurui is "3" or JigyoshosuKbn
                    ' is True.
                    If Not NStr(.Rows(i).Item("Shurui")) = "3" AndAlso Not NBool(.Rows(i).Item("JigyoshosuKbn")) Then
                        .Rows(i).Item("Jigyoshosu") = tsukiRoundUp
                    End If
                Next
            End With

        End If

    End Sub

#End Region

#Region " 申告区分をリセットする "
    ''' <summary>
    ''' 申告区分が変更された場合、申告書区分をデフォルト値にする
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ResetShinkokushoKbn()

        ' Any change of ShinkokuKbn, including "0"→"1", clears both form flags on the first
        ' M_HtsB010Common row. Neither reset method changes ShinkokuKbn, so their call order does
        ' not alter this check.
        Dim ShinkokuKbn As String = NStr(Me.HtsBase_DataSet.Tables("M_HtsBasicInfo").Rows(0).Item("ShinkokuKbn"))
        Dim toShinkokuKbn As String = HtsBasicInfoData.HtsBasicInfoData.M_HtsBasicInfo(0).ShinkokuKbn

        If ShinkokuKbn <> toShinkokuKbn Then
            With HtsBasicInfoData.HtsB010CommonData.M_HtsB010Common(0)
                'B010を「法人税申告書を作成する」のデフォルトに戻す
                .HojinzeiShinkokushoKbn = False
                ' 地方税も作成するにも更新
                .ChihoHojinzeiShinkokushoKbn = False
            End With
        End If
    End Sub
#End Region

#Region " 法人区分が「内国普通法人」以外の法人であるかの判定 "
    ''' <summary>
    ''' 内国普通法人以外の「法人区分」への変更かどうかチェック
    ''' </summary>
    ''' <returns>True:「内国普通法人」以外の法人になる False:「内国普通法人」のままとなる</returns>
    ''' <remarks></remarks>
    Private Function IsChangedHojinKubun() As Boolean
        ' Returns True whenever the HojinKbn text or the FutsuHojinIppanShadanKbn flag differs
        ' between the snapshot and the live row, in either direction.
        Dim toHojinKbn As String = HtsBasicInfoData.HtsBasicInfoData.M_HtsBasicInfo(0).HojinKbn
        Dim HtsHojinKbn As String = NStr(Me.HtsBase_DataSet.Tables("M_HtsBasicInfo").Rows(0).Item("HojinKbn"))
        Dim blnToFutsuInShadan As Boolean = HtsBasicInfoData.HtsBasicInfoData.M_HtsBasicInfo(0).FutsuHojinIppanShadanKbn
        ' The snapshot row is an untyped DataRow, so its value goes through NBool, while the live
        ' typed row is read directly.
        Dim blnFutsuInShadan As Boolean = NBool(Me.HtsBase_DataSet.Tables("M_HtsBasicInfo").Rows(0).Item("FutsuHojinIppanShadanKbn"))

        If (HtsHojinKbn <> toHojinKbn) OrElse (blnFutsuInShadan <> blnToFutsuInShadan) Then
            Return True
        End If

        Return False
    End Function
#End Region

#Region "Entityとプロパティを比較してデータセットする"
    ''' <summary>
    ''' Entityとプロパティを比較してデータセットする
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetHtsBasicInfoResultData()
        ' For each public property of a new HtsBasicInfoResultData, the value of the same-named
        ' property on HtsShinkokushoInputData is assigned. Properties with no counterpart keep
        ' their default values.
        Dim infoResultEntity As New HtsBasicInfoResultData

        ' EntityからPropertyInfo配列を返す
        Dim ResultEntityPropertys As System.Reflection.PropertyInfo() = infoResultEntity.GetType().GetProperties()

        Dim ResultProperty As System.Reflection.PropertyInfo = Nothing
        For Each ResultEntityProperty As System.Reflection.PropertyInfo In ResultEntityPropertys


            '顧問先情報の場合比較名称の設定
            If ResultEntityProperty.Name = "CmmKomonsakiInfo" Then
                ' This property's counterpart has a different name on the source object, so it is
                ' looked up under CmmKomonsakiInfoData.
                ResultProperty = Me.HtsShinkokushoInputData.GetType().GetProperty("CmmKomonsakiInfoData")
            Else
                ResultProperty = Me.HtsShinkokushoInputData.GetType().GetProperty(ResultEntityProperty.Name)
            End If

            '比較するプロパティがnullの場合値をセットしない
            If ResultProperty Is Nothing Then
                Continue For
            End If

            ' GetProperty returns Nothing when no property matches, so only properties found by
            ' name reach this SetValue.
            ResultEntityProperty.SetValue(infoResultEntity, ResultProperty.GetValue(Me.HtsShinkokushoInputData, Nothing), Nothing)
        Next

        ' Load snapshots the tables of this entity right after this call, so the snapshot reflects
        ' the data as first loaded.
        Me.HtsBasicInfoData = infoResultEntity
    End Sub
#End Region

End Class

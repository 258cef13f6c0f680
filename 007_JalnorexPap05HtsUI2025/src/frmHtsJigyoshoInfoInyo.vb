' Shows the client's office master records beside the existing corporate/local office records, and
' on F10 copies the master records into the office table in one pass, optionally also building the
' HtsC06x05x03 detail rows. Load first takes an exclusion lock and stops if that fails. It then
' fetches one combined dataset through the business logic gateway, keeps its tables in fields and
' fills both grids for display. F10 runs subDataInyo, which rebuilds the tables from the field
' copies and the master count saved by Load, then saves them with SetData. Closing turns
' IsOpenJigyoshoInfoEntry into the DialogResult and releases the lock in its Finally block.
Imports System.ComponentModel
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.UI.ServiceGateway
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025

<Global.Jalnorex.Pap05.Framework.Library.Attribute.ClassVersion("1.8.1")> Partial Public Class frmHtsJigyoshoInfoInyo
    Inherits Framework.UI.FormBase

#Region "変数定義"
    '事業所情報一括引用DataSet
    Private HtsJigyoshoInfoInyoData As HtsJigyoshoInfoInyoResultData
    '法人地方事業所情報テーブル
    Private TblHtsJigyoshoInfo As HtsJigyoshoInfoData
    '事業所基本情報テーブル
    Private TblCmmKomonsakiJigyoshoInfo As CmmKomonsakiJigyoshoInfoData
    '六号様式情報（明細）テーブル
    Private TblHtsC06x05x03Meisai As HtsC06x05x03MeisaiData
    '事業所(基本情報)情報テーブル
    Private TblHtsBasicInfo As HtsBasicInfoData

    '事業所コード
    Private strJimushoID As String
    '内部ID
    Private intNaibuID As Int32
    '最終更新者ID
    Private strLastUpdateID As String
    '顧問先事業所情報DB件数カウント
    Private CmmKomonsakiJigyoshoInfoDBCount As Integer
    'DB件数カウント
    Private intDBCount As Int32

    ''' <summary>
    ''' Filled once by ExclusionRegist and passed unchanged to ExclusionRelease, so the release
    ''' check uses the same ExclusionGuid and scope that were registered.
    ''' </summary>
    Protected exParam As ExclusionResultData.ExclusionParameters
    ''' <summary>
    ''' Set only when registration fails; Load then stops early and Closing leaves DialogResult
    ''' untouched.
    ''' </summary>
    Protected IsExclusionError As Boolean = False
    ''' <summary>
    ''' Becomes True only after subDataInyo has returned and the finished message has been shown;
    ''' Closing maps it to DialogResult.OK.
    ''' </summary>
    Private IsOpenJigyoshoInfoEntry As Boolean = False
#End Region

    Public Sub New()
        MyBase.New()

        'この呼び出しは Windows フォーム デザイナで必要です。
        InitializeComponent()
    End Sub

#Region "フォーム起動・終了処理"
    Private Sub frmHtsJigyoshoInfoInyo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            '排他登録処理
            ExclusionRegist()
            ' On a lock failure ExclusionRegist has already shown the message and called Close, so
            ' returning here keeps the grids and data fields unloaded.
            If IsExclusionError = True Then
                Return
            End If
            '固定ガイダンス処理
            Dim koteiGuideInfo As HtsFixGuideData = New HtsFixGuideLogicGW().GetGuideData(UserContext, Me.Name)
            lblKoteiGuide.Text = koteiGuideInfo.GetGuideinfo(Me.Name)
            Me.lblKoteiGuide.Font = New Font(HtsCommon.GetKoteiGuideFontFamily, HtsCommon.GetKoteiGuideFontSize)

            '入力制御
            shtKomonsakiInfo.Controller.IsFocusMoveOnEnter = False
            shtKomonsakiInfo.Controller.IsCellMoveOnTab = True
            shtKomonsakiInfo.Controller.InitCell()

            shtHojinChihoInfo.Controller.IsFocusMoveOnEnter = False
            shtHojinChihoInfo.Controller.IsCellMoveOnTab = True
            shtHojinChihoInfo.Controller.InitCell()

            'ヘッダー情報セット
            UclHtsHeader1.Load_control(UserContext.JimushoID, UserContext.User.UserID, _
                    UserContext.User.Password, UserContext.SubSystemVersion, UserContext.Komonsaki.NaibuID)

            '事業所コード
            strJimushoID = UserContext.JimushoID
            '内部ID
            intNaibuID = UserContext.Komonsaki.NaibuID
            '最終更新者ID
            strLastUpdateID = UserContext.User.UserID

            ' A single GetData call returns every table this form uses; the fields below are the
            ' working copies that subDataInyo later clears, refills and saves.
            Dim logic As New Jalnorex.Pap05.Hts.UI.ServiceGateway2025.HtsJigyoshoInfoInyoBusinessLogicGW
            HtsJigyoshoInfoInyoData = logic.GetData(UserContext)
            TblHtsJigyoshoInfo = HtsJigyoshoInfoInyoData.HtsJigyoshoInfoData
            TblCmmKomonsakiJigyoshoInfo = HtsJigyoshoInfoInyoData.CmmKomonsakiJigyoshoInfoData
            TblHtsC06x05x03Meisai = HtsJigyoshoInfoInyoData.HtsC06x05x03MeisaiData
            TblHtsBasicInfo = HtsJigyoshoInfoInyoData.HtsBasicInfoData


            '他のデータが存在しない場合は終了処理をする
            If TblHtsJigyoshoInfo Is Nothing Or TblCmmKomonsakiJigyoshoInfo Is Nothing Then
                ' Leaving here keeps both grids empty and CmmKomonsakiJigyoshoInfoDBCount at its
                ' default of 0.
                Exit Sub
            End If

            Dim raI As Integer

            ' intDBCount is shared by both grid fills and used as a countdown; it is reset from
            ' each table's Count before use.
            If 0 < TblHtsJigyoshoInfo.M_HtsJigyoshoInfo.Count Then
                intDBCount = TblHtsJigyoshoInfo.M_HtsJigyoshoInfo.Count
                ' The grid only grows: when there are fewer records than rows, the extra rows stay
                ' blank.
                If shtHojinChihoInfo.MaxRows < intDBCount Then
                    '.MaxRows = 法人地方事業所情報DB件数
                    shtHojinChihoInfo.MaxRows = intDBCount
                    'MaxRowsを変更しただけでは一覧に表中線が反映されないため、画面起動時にコピー処理を行う。
                    '※コピー元をコピー先(空白行分)に各行コピー
                    For raI = 30 To shtHojinChihoInfo.MaxRows - 1
                        ' Copies into each row from index 30 up to the new last row, so the added
                        ' rows get the same look as the designed rows.
                        shtHojinChihoInfo.Copy(New GrapeCity.Win.ElTabelle.Range(0, 0, 0, shtHojinChihoInfo.MaxRows - 1), New GrapeCity.Win.ElTabelle.Position(0, raI), CType(2, GrapeCity.Win.ElTabelle.DataTransferMode))
                        shtHojinChihoInfo.Copy(New GrapeCity.Win.ElTabelle.Range(0, 0, 1, shtHojinChihoInfo.MaxRows - 1), New GrapeCity.Win.ElTabelle.Position(0, raI), CType(2, GrapeCity.Win.ElTabelle.DataTransferMode))
                        shtHojinChihoInfo.Rows(raI).Height = shtHojinChihoInfo.Rows(0).Height 'コピーのみだと行高さが1に戻るため行設定
                    Next
                    ' Re-initialises cell handling after the row count and contents have changed.
                    shtHojinChihoInfo.Controller.InitCell()
                End If
                ' Walks from the last record down to the first, so record n (0-based) lands in
                ' grid row n; with 3 records the rows are filled in the order 2, 1, 0, and the
                ' loop stops when intDBCount reaches 0.
                While intDBCount > 0
                    '法人地方事業所のレコード件数分、事業所番号の値をセット
                    If Not (IsDBNull(TblHtsJigyoshoInfo.M_HtsJigyoshoInfo.Rows(intDBCount - 1).Item("JigyoshoNumber"))) Then
                        ' The number goes into column 0 only when it is not DBNull; the name
                        ' always goes into column 1, with NStr turning a null into text.
                        shtHojinChihoInfo.Item(0, intDBCount - 1).Value = CInt(TblHtsJigyoshoInfo.M_HtsJigyoshoInfo.Rows(intDBCount - 1).Item("JigyoshoNumber"))
                    End If
                    '法人地方事業所のレコード件数分、事業所名のセット
                    shtHojinChihoInfo.Item(1, intDBCount - 1).Text = NullReplace.NStr(TblHtsJigyoshoInfo.M_HtsJigyoshoInfo.Rows(intDBCount - 1).Item("JigyoshoName"))

                    intDBCount = intDBCount - 1
                End While
            End If

            '顧問先マスタ
            '事業所DB件数
            CmmKomonsakiJigyoshoInfoDBCount = TblCmmKomonsakiJigyoshoInfo.M_CmmKomonsakiJigyoshoInfo.Count
            ' The master count is kept in its own field because subDataInyo uses it to decide how
            ' many rows to copy.
            If 0 < CmmKomonsakiJigyoshoInfoDBCount Then
                intDBCount = TblCmmKomonsakiJigyoshoInfo.M_CmmKomonsakiJigyoshoInfo.Count
                If shtKomonsakiInfo.MaxRows < intDBCount Then
                    '.MaxRows = 顧問先事業所情報DB件数
                    shtKomonsakiInfo.MaxRows = intDBCount
                    'MaxRowsを変更しただけでは一覧に表中線が反映されないため、画面起動時にコピー処理を行う。
                    '※コピー元をコピー先(空白行分)に各行コピー
                    For raI = 30 To shtKomonsakiInfo.MaxRows - 1
                        shtKomonsakiInfo.Copy(New GrapeCity.Win.ElTabelle.Range(0, 0, 0, shtKomonsakiInfo.MaxRows - 1), New GrapeCity.Win.ElTabelle.Position(0, raI), CType(2, GrapeCity.Win.ElTabelle.DataTransferMode))
                        shtKomonsakiInfo.Copy(New GrapeCity.Win.ElTabelle.Range(0, 0, 1, shtKomonsakiInfo.MaxRows - 1), New GrapeCity.Win.ElTabelle.Position(0, raI), CType(2, GrapeCity.Win.ElTabelle.DataTransferMode))
                        shtKomonsakiInfo.Rows(raI).Height = shtKomonsakiInfo.Rows(0).Height 'コピーのみだと行高さが1に戻るため行設定
                    Next
                    shtKomonsakiInfo.Controller.InitCell()
                End If
                While intDBCount > 0
                    '事業所マスタのレコード件数分、事業所コードの値をセット
                    If Not (IsDBNull(TblCmmKomonsakiJigyoshoInfo.M_CmmKomonsakiJigyoshoInfo.Rows(intDBCount - 1).Item("JigyoshoCode"))) Then
                        shtKomonsakiInfo.Item(0, intDBCount - 1).Value = CInt(TblCmmKomonsakiJigyoshoInfo.M_CmmKomonsakiJigyoshoInfo.Rows(intDBCount - 1).Item("JigyoshoCode"))
                    End If
                    '事業所マスタのレコード件数分、事業所名のセット
                    shtKomonsakiInfo.Item(1, intDBCount - 1).Text = NullReplace.NStr(TblCmmKomonsakiJigyoshoInfo.M_CmmKomonsakiJigyoshoInfo.Rows(intDBCount - 1).Item("JigyoshoName"))

                    intDBCount = intDBCount - 1
                End While
            End If

        Catch ex As Exception
            ' Any failure during load shows a generic message and leaves the form open with
            ' whatever was filled before the error.
            UIUtil.ShowErrorMessage("画面を開く時の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' Closes without copying, so IsOpenJigyoshoInfoEntry stays False and Closing reports Cancel.
    ''' </summary>
    Private Sub frmHtsJigyoshoInfoInyo_F12KeyDown() Handles uclBaseFunction.F12KeyDown
        Try
            '画面を閉じる
            CloseMe()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("ファンクションキー押下時の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub frmHtsJigyoshoInfoInyo_SF12KeyDown() Handles uclBaseFunction.SF12KeyDown
        Try
            'すべてのフォームを閉じる
            FormController.Instance.AllClose()
        Catch ex As Exception
            ' Unlike the other handlers, this one wraps the error and rethrows it instead of
            ' showing a message.
            Throw New Pap05Exception("SF12キー押下時エラーが発生しました。", ex)
        End Try
    End Sub

    Private Sub uclBaseFunction_F10KeyDown() Handles uclBaseFunction.F10KeyDown
        Try
            ' The order matters: if subDataInyo throws, the catch below shows the error, and the
            ' finished message, the flag and the close are all skipped.
            subDataInyo()

            UIUtil.ShowMessage(Me.UserContext _
                            , "Hts_Inf_InyoFinished2" _
                            , "", "", "", "", "", "")

            IsOpenJigyoshoInfoEntry = True

            '画面を閉じる
            CloseMe()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("ファンクションキー押下時の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub frmHtsJigyoshoInfoInyo_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) _
    Handles Me.Closing
        Try
            '排他エラーの場合は終了
            If IsExclusionError = True Then
                ' Exit Sub inside Try still runs the Finally block, so ExclusionRelease is also
                ' called after a failed registration.
                Exit Sub
            End If

            If IsOpenJigyoshoInfoEntry Then
                Me.DialogResult = DialogResult.OK
            Else
                Me.DialogResult = DialogResult.Cancel
            End If
        Catch ex As Exception
            ' On an error the result is forced to Cancel before the message is shown, and the lock
            ' is still released in Finally.
            Me.DialogResult = DialogResult.Cancel
            UIUtil.ShowErrorMessage("画面を閉じる時の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        Finally
            ExclusionRelease()
        End Try
    End Sub
#End Region

#Region "ボタンイベント"

    Private Sub btnAffirmation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAffirmation.Click
        Try
            '画面を閉じる時のメソッドをコール
            CloseMe()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("ボタン押下時の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' Pressing Enter on the button closes the form the same way a click does.
    ''' </summary>
    Private Sub btnAffirmation_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles btnAffirmation.KeyDown

        Try
            If e.KeyCode = Keys.Enter Then
                '画面を閉じる
                CloseMe()
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("ボタン押下時の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

#End Region

#Region "排他処理"
    ''' <summary>
    ''' 排他登録処理
    ''' </summary>
    ''' <remarks></remarks>
    Protected Sub ExclusionRegist()
        '排他制御処理
        Dim exController As New ExclusionController()
        ' The message gateway is used only when registration fails, to look up the text for the
        ' key Exclusion_Err_Komonsaki.
        Dim messageData As New MessageInfoData()
        Dim logic As New FwkMessageInfoLogicGW()
        '排他レベル設定
        exParam.ExclusionGuid = System.Guid.NewGuid.ToString
        ' The lock scope is built from the user context (office, user, internal ID, both year
        ' ranges, subsystem) plus the fixed function ID "HtsF", under a new GUID for each form
        ' instance.
        exParam.JimushoID = UserContext.JimushoID
        exParam.UserID = UserContext.User.UserID
        exParam.NaibuID = UserContext.Komonsaki.NaibuID
        exParam.FromNendo = UserContext.Komonsaki.FromBasicJigyoNendo
        exParam.ToNendo = UserContext.Komonsaki.ToBasicJigyoNendo
        exParam.SystemFromNendo = UserContext.Komonsaki.FromJigyoNendo
        exParam.SystemToNendo = UserContext.Komonsaki.ToJigyoNendo
        exParam.SubSystemID = UserContext.SubSystemID
        exParam.DetailesFuncID = "HtsF"

        Dim exResult As Framework.Data.ExclusionResultData
        Try
            ' The lock is registered at level DownInclude. A thrown error is wrapped in
            ' Pap05Exception and reaches Load's catch, so IsExclusionError stays False in that
            ' case.
            exResult = exController.ExclusionRegister(UserContext, exParam, ExclusionResultData.ExclusionLevel.DownInclude, False)
        Catch ex As Exception
            Throw New Pap05Exception("排他制御でエラーが発生しました。", ex)
        End Try
        '排他エラーの場合、エラーメッセージを表示し、終了
        If Not exResult.CheckResult Then

            ' The flag is set before Close, so Closing sees it and skips setting DialogResult.
            messageData = logic.GetMessageInfo(UserContext, "Exclusion_Err_Komonsaki", "", "", "", "", "", "")
            UIUtil.ShowErrorMessage(messageData.MessageContents, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

            IsExclusionError = True
            '画面を閉じる
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' 排他解除処理
    ''' </summary>
    ''' <remarks></remarks>
    Protected Sub ExclusionRelease()
        ' Checks the registered lock at level Normal using the same exParam, and calls
        ' ExclusionRelease only when that check's CheckResult is False; the Boolean it returns is
        ' kept in res.
        Dim exController As New ExclusionController()
        Dim exResult As Framework.Data.ExclusionResultData
        '排他チェック処理を実施
        exResult = exController.ExclusionCheck(UserContext, exParam, ExclusionResultData.ExclusionLevel.Normal, False)
        '排他制御解除処理
        If Not exResult.CheckResult Then
            Dim res As Boolean
            res = exController.ExclusionRelease(UserContext, exParam, True)
        End If
    End Sub
#End Region

#Region "データ引用"

    '事業所情報一括引用情報作成
    Private Sub subDataInyo()
        Try

            ' The gateway is used once, at the end, to save the whole HtsJigyoshoInfoInyoData,
            ' including any tables cleared below.
            Dim logic As New HtsJigyoshoInfoInyoBusinessLogicGW

            '法人地方事業所情報テーブルクリア
            TblHtsJigyoshoInfo.M_HtsJigyoshoInfo.DataSet.Clear()
            '法人地方事業所情報テーブルに引用するデータがある場合
            If CmmKomonsakiJigyoshoInfoDBCount > 0 Then
                ' Clearing through the table's DataSet empties every table in that DataSet, not
                ' just M_HtsJigyoshoInfo. i is both the 1-based master position and the saved
                ' JigyoshoNumber. The first record is always copied; later records are copied only
                ' if their name is not blank. For example, names "A", "", "C" give rows numbered 1
                ' and 3, keeping the gap.
                Dim Row As DataRow
                '法人地方事業所情報データセット作成
                For i As Integer = 1 To CmmKomonsakiJigyoshoInfoDBCount
                    ' 事業所法人地方事業所である、または事業所名が空白でない場合
                    If i = 1 OrElse (2 <= i AndAlso NullReplace.NStr(TblCmmKomonsakiJigyoshoInfo.M_CmmKomonsakiJigyoshoInfo(i - 1).Item("JigyoshoName")) <> String.Empty) Then
                        Row = TblHtsJigyoshoInfo.M_HtsJigyoshoInfo.NewRow
                        Row.Item("JimushoID") = strJimushoID
                        Row.Item("NaibuID") = intNaibuID
                        Row.Item("LastUpdateUserID") = strLastUpdateID
                        ' Only the date part is stored, so the time is midnight of the current
                        ' day.
                        Row.Item("LastUpdateTime") = Date.Now.Date
                        Row.Item("JigyoshoNumber") = i
                        Row.Item("JigyoshoName") = NullReplace.NStr(TblCmmKomonsakiJigyoshoInfo.M_CmmKomonsakiJigyoshoInfo(i - 1).Item("JigyoshoName"))
                        Row.Item("Todoufuken") = NullReplace.NStr(TblCmmKomonsakiJigyoshoInfo.M_CmmKomonsakiJigyoshoInfo(i - 1).Item("Todofuken"))
                        Row.Item("ShichosonCode") = NullReplace.NStr(TblCmmKomonsakiJigyoshoInfo.M_CmmKomonsakiJigyoshoInfo(i - 1).Item("ShikuchosonCode"))
                        Row.Item("Shichoson") = NullReplace.NStr(TblCmmKomonsakiJigyoshoInfo.M_CmmKomonsakiJigyoshoInfo(i - 1).Item("Address1"))
                        ' Only the address is trimmed; the name, prefecture, city code, city and
                        ' phone are copied as NStr returns them.
                        Row.Item("Address") = Trim(NullReplace.NStr(TblCmmKomonsakiJigyoshoInfo.M_CmmKomonsakiJigyoshoInfo(i - 1).Item("Address2")))
                        Row.Item("Tel") = NullReplace.NStr(TblCmmKomonsakiJigyoshoInfo.M_CmmKomonsakiJigyoshoInfo(i - 1).Item("Tel"))
                        ' Shurui is 0 for the first record and 1 for all later ones.
                        If i = 1 Then
                            'ID=１に関しては地方
                            Row.Item("Shurui") = 0
                        Else
                            Row.Item("Shurui") = 1
                        End If

                        TblHtsJigyoshoInfo.M_HtsJigyoshoInfo.Rows.Add(Row)
                    End If
                Next


                ' Detail rows are rebuilt only when the check box is ticked; otherwise the detail
                ' table keeps the rows loaded by Load.
                If chk6Go.Checked Then

                    TblHtsC06x05x03Meisai.M_HtsC06x05x03Meisai.DataSet.Clear()

                    ' 六号様式共通
                    Dim targetJigyoYoshikiList As New List(Of String)
                    ' Kind "0" is always built. Kind "1" is added when the first M_HtsBasicInfo
                    ' row has JigyoYoshikiKbn "1", so that table needs at least one row here.
                    targetJigyoYoshikiList.Add("0")

                    ' 計算情報基本事業所情報の事業所様式区分を取得
                    ' 2. 上記の事業所様式区分が1：別表１～５適用事業所の場合
                    If TblHtsBasicInfo.M_HtsBasicInfo(0).JigyoYoshikiKbn = "1" Then

                        ' ・別表１～５被扶養者様式
                        targetJigyoYoshikiList.Add("1")

                    End If

                    ' 六号様式の事業所数分引用を行う
                    For Each jigyoYoshiki As String In targetJigyoYoshikiList

                        ' Every master record gets a detail row, blank names included, once per
                        ' kind. With 3 records and both kinds this gives 6 rows, with MeisaiID 0
                        ' to 2 repeated for each kind.
                        For meisai As Int32 = 0 To CmmKomonsakiJigyoshoInfoDBCount - 1

                            ' 明細行を追加
                            Dim hts6My03Row As DataRow
                            hts6My03Row = TblHtsC06x05x03Meisai.M_HtsC06x05x03Meisai.NewRow

                            hts6My03Row.Item("JimushoID") = strJimushoID
                            hts6My03Row.Item("NaibuID") = intNaibuID
                            hts6My03Row.Item("LastUpdateUserID") = strLastUpdateID
                            hts6My03Row.Item("LastUpdateTime") = Date.Now.Date
                            hts6My03Row.Item("JigyoYoshikiKbn") = jigyoYoshiki
                            hts6My03Row.Item("MeisaiID") = meisai
                            ' The name is trimmed and limited with MidB(…, 1, 34). The address
                            ' joins the trimmed Address1 and Address2 with no separator and is
                            ' limited with MidB(…, 1, 40).
                            hts6My03Row.Item("JigyoshoName") = Framework.Library.Strings.MidB(Trim(NullReplace.NStr(TblCmmKomonsakiJigyoshoInfo.M_CmmKomonsakiJigyoshoInfo.Rows(meisai).Item("JigyoshoName"))), 1, 34)
                            hts6My03Row.Item("Address") = Framework.Library.Strings.MidB(Trim(NullReplace.NStr(TblCmmKomonsakiJigyoshoInfo.M_CmmKomonsakiJigyoshoInfo.Rows(meisai).Item("Address1"))) _
                                                                           & Trim(NullReplace.NStr(TblCmmKomonsakiJigyoshoInfo.M_CmmKomonsakiJigyoshoInfo.Rows(meisai).Item("Address2"))), 1, 40)

                            TblHtsC06x05x03Meisai.M_HtsC06x05x03Meisai.Rows.Add(hts6My03Row)

                        Next

                    Next

                End If


                ' 顧問先に設定されている行政区に該当する事業所が被扶養者様式に1件でも存在するか
                Dim shichosonCodes As List(Of String) = TblHtsJigyoshoInfo.M_HtsJigyoshoInfo.AsEnumerable().
                                        Select(Function(r) NullReplace.NStr(r.Item("ShichosonCode"))).Distinct().ToList()
                ' Uses the distinct city codes of the office rows just built (a null code becomes
                ' the NStr result). The flag is True when any city code row both matches one of
                ' them and has ShikuchosonKbn "2". It is set only when the master count is above 0
                ' and otherwise keeps its loaded value.
                HtsJigyoshoInfoInyoData.HasGyoseikuJigyosho = HtsJigyoshoInfoInyoData.CmmShikuchosonCodeData.M_CmmShikuchosonCode.AsEnumerable().
                                        Where(Function(r) shichosonCodes.Contains(r.ShikuchosonCode)).
                                        Where(Function(r) r.ShikuchosonKbn.Equals("2")).Any()
            End If

            '法人地方事業所テーブルを更新
            logic.SetData(UserContext, HtsJigyoshoInfoInyoData)
        Catch ex As Exception
            ' Errors are passed on to the caller, whose handler shows the message, so the
            ' finished message, the OK flag and the close are skipped.
            Throw New Pap05Exception("画面を閉じる時の処理でエラーが発生しました。", ex)
        End Try
    End Sub


#End Region

End Class

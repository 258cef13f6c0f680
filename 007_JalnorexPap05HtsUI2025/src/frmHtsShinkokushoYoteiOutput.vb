' Prints the interim-filing report set: on load the form locks the record, reloads the input data,
' reruns every calculation and the limit check, and warns when recalculated figures differ from
' the stored ones. After that it builds the list of reports the user can print. The shared state
' is resultData, with the boolean flags derived from it. CalcHtsNoLimitCheck fills it,
' SetReportList and the buttons read it, F6 edits its basic-info sets, F9 merges it into one
' DataSet for printing, and FormClosing saves it back. Load must run the calculation before
' CheckZeiritsuChange and SetReportList, because both read resultData and the backups that the
' calculation sets up. Closing saves the data and then releases the lock, except when the lock was
' never obtained.
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.Data

<Global.Jalnorex.Pap05.Framework.Library.Attribute.ClassVersionAttribute("11.4.3")> _
Public Class frmHtsShinkokushoYoteiOutput
    Inherits Global.Jalnorex.Pap05.Framework.Report.Engine.frmFwkPrintShijiBase

    ''' <summary>
    ''' These edit names are passed to PrintShijiDataInfo.Add in F9. All five are registered on
    ''' every print, whichever forms appear in the report list.
    ''' </summary>
    Private Const m_HtsY06x04x03Edit As String = "HtsY06x04x03Edit"
    Private Const m_HtsYoteiDofukenEdit As String = "HtsYoteiDofukenEdit"
    Private Const m_HtsYoteiDofukenSono2Edit As String = "HtsYoteiDofukenSono2Edit"
    Private Const m_HtsYoteiDofukenSono2JiyoEdit As String = "HtsYoteiDofukenSono2JiyoEdit"
    Private Const m_HtsC20x03Edit As String = "HtsC20x03Edit"

    ''' <summary>
    ''' Values of JigyoYoshikiKbn. SetReportList and F9 treat "0" as the plain HtsYoteiDofuken case
    ''' and any other value as Sono2. CheckZeiritsuChange instead tests for "1", so a value that is
    ''' neither takes the Sono2 path there but the plain path here.
    ''' </summary>
    Private Const JigyoYoshikiKbn6go As String = "0"
    Private Const JigyoYoshikiKbn6goSono2 As String = "1"

    ''' <summary>
    ''' F9 sets this to True after rejecting a month above 12 or a day above 31. The next Leave of a
    ''' date box then skips clamping month and day, so the rejected values stay visible with their
    ''' error markers.
    ''' </summary>
    Private Dateflg As Boolean = False '日付フラグ
    ''' <summary>
    ''' SetReportList sets these two flags from row counts in resultData. The individual-output
    ''' buttons use them to choose between opening a dialog and showing a no-data message.
    ''' </summary>
    Private IsYoteiDofukenUmu As Boolean = False
    Private IsY20x03Umu As Boolean = False
    ''' <summary>
    ''' CalcHtsNoLimitCheck sets this from the jigyosho row count of the freshly loaded input. Load
    ''' disables F7 when it is False.
    ''' </summary>
    Private m_IsExistJigyosho As Boolean = False
    Private resultData As New Jalnorex.Pap05.Hts.Data2025.HtsShinkokushoYoteiOutputResultData

    ''' <summary>
    ''' These are snapshots of the data as loaded, taken before recalculation. CheckZeiritsuChange
    ''' compares them with the recalculated sets in resultData to detect changed figures.
    ''' </summary>
    Private m_BackupDataY06x04x03 As Jalnorex.Pap05.Hts.Data2025.HtsY06x04x03Data = Nothing
    Private m_BackupDataYoteiDofuken As Jalnorex.Pap05.Hts.Data2025.HtsYoteiDofukenData = Nothing
    Private m_BackupDataYoteiDofukenSono2 As Jalnorex.Pap05.Hts.Data2025.HtsYoteiDofukenSono2Data = Nothing
    Private m_BackupDataC20x03 As Jalnorex.Pap05.Hts.Data2025.HtsC20x03Data = Nothing
    Private m_BackupDataC20x03Meisai As Jalnorex.Pap05.Hts.Data2025.HtsC20x03MeisaiData = Nothing

    ''' <summary>
    ''' ExclusionRegist fills this on load, and its ExclusionParameter is handed back to
    ''' ExclusionRelease when the form closes.
    ''' </summary>
    Dim exParam As New ExclusionResultData

    ''' <summary>
    ''' True only when the lock could not be obtained. FormClosing then skips both saving and
    ''' releasing, because this form holds no lock.
    ''' </summary>
    Private IsExclusionError As Boolean = False

    '/// <summary>
    '/// コンストラクタ
    '/// </summary>
    '/// <remarks></remarks>
    Public Sub New()
        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()
        ' InitializeComponent() 呼び出しの後で初期化を追加します。
    End Sub

    '/// <summary>
    '/// ロード処理
    '/// </summary>
    '/// <remarks></remarks>
    Private Sub frmHtsShinkokushoYoteiOutput_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The order matters: lock, then function keys, then calculation, then the rate-change
        ' check and report list, and only then the date boxes.
        Try

            ' The flag is set before CloseMe so that any FormClosing raised by the close neither
            ' saves data nor releases a lock held elsewhere.
            If Not HtsCommon.ExclusionRegist(Me.UserContext, exParam) Then
                Me.IsExclusionError = True
                Me.CloseMe()
                Exit Sub
            End If

            'ファンクションキーの初期設定
            Me.InitFunctionButton()
            '限度額上限超過チェック
            Me.CalcHtsNoLimitCheck()

            ' This must follow CalcHtsNoLimitCheck, which fills both the backups and resultData.
            ' If the 6-3 and 20-3 forms both changed, the text is "第六号の三様式、第二十号の三様式", and it is
            ' passed as the BeppyoName parameter of the message.
            Dim strBeppyoNames As String = CheckZeiritsuChange()
            If String.IsNullOrEmpty(strBeppyoNames) = False Then
                Dim coZeiritsuChangeData(0) As MessageParameter
                coZeiritsuChangeData(0) = New MessageParameter
                coZeiritsuChangeData(0).Parameter = "BeppyoName"
                coZeiritsuChangeData(0).ChangeString = strBeppyoNames
                '税率変更ダイアログメッセージを取得
                UIUtil.ShowMessage(UserContext, "Hts_Inf_ZeiritsuChange", coZeiritsuChangeData)
            End If

            'リスト編集
            Me.SetReportList()


            ' Any change to year, month or day clears the error markers on all three boxes, so a
            ' corrected date loses the highlighting set by F9.
            AddHandler txtTeishutsuYear.ValueChanged, AddressOf setBackColor
            AddHandler txtTeishutsuMonth.ValueChanged, AddressOf setBackColor
            AddHandler txtTeishutsuDay.ValueChanged, AddressOf setBackColor

            '提出年月日の設定
            Dim systemDate As New DateTime
            ' Only the era and the year are prefilled from today's date; month and day are not set
            ' here.
            systemDate = DateTime.Now

            Me.txtTeishutsuGengo.Value = systemDate

            ' The year box takes the Japanese-era year from DateUtil, while the era box above
            ' receives the whole DateTime.
            Me.txtTeishutsuYear.Value = New DateUtil().ToJapaneseEra(systemDate).Year

            'lblMsgChihoShuturyokuの下側固定
            Me.lblMsgChihoShuturyoku.Anchor = AnchorStyles.Left Or AnchorStyles.Bottom

            ' This runs after InitFunctionButton, which enables F7 unconditionally, so it can
            ' switch F7 off again when there are no jigyosho rows.
            If Me.m_IsExistJigyosho = False Then
                Me.uclFunction.F7Enabled = False
                Me.uclFunction.F7KeyText = String.Empty
            End If

        Catch ex As Exception
            '画面を開く時の処理でエラーが発生しました。
            UIUtil.ShowErrorMessage( _
                "画面を開く時の処理でエラーが発生しました。", _
                MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    '/// <summary>
    '/// フォームを閉じる前に発生するイベント
    '/// </summary>
    '/// <remarks></remarks>
    Private Sub frmHtsShinkokushoYoteiOutput_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ' When the lock failed, nothing was loaded under this form's ownership, so neither the
        ' save nor the release should run.
        If Me.IsExclusionError Then
            Exit Sub
        End If

        Try
            'データセット
            Dim gw As New Jalnorex.Pap05.Hts.UI.ServiceGateway2025.HtsShinkokushoYoteiOutputBusinessLogicGW()
            ' Saves resultData, including any basic-info changes made through F6. A failure only
            ' shows a message; it does not cancel the close.
            gw.SetData(Me.UserContext, resultData)
        Catch ex As Exception
            '画面を閉じる時の処理でエラーが発生しました。
            UIUtil.ShowErrorMessage( _
                "画面を閉じる時の処理でエラーが発生しました。", _
                MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        Finally
            '排他解除
            HtsCommon.ExclusionRelease(Me.UserContext, Me.exParam.ExclusionParameter)
        End Try
    End Sub


#Region "リストセット"
    '/// <summary>
    '/// リスト編集
    '/// </summary>
    '/// <remarks>レポート一覧作成処理を呼び出す</remarks>
    Private Sub SetReportList()

        ' Collects the report identifiers for GetReportList. Each entry is added only when its
        ' data condition below holds.
        Dim oReportList As New ArrayList

        '所得の金額の計算に関する明細書(第六号様式別表四の三)
        If 0 < resultData.HtsY06x04x03Data.M_HtsY06x04x03(0).JugyoshaSumTotal OrElse _
                0 < resultData.HtsY06x04x03Data.M_HtsY06x04x03(0).KintowariGaku Then
            ' Row 0 of M_HtsY06x04x03 is read directly. The form is listed when either total is
            ' above zero; with 0 and 0 it is omitted.
            oReportList.Add("HtsYoteiC06x04x03")
        End If

        '事業の種類(業態)
        Dim strJigyoshurui As String = String.Empty
        ' With no basic-info row the kind stays empty, which does not equal "0", so the Sono2
        ' branches are taken.
        If resultData.HtsBasicInfoData.M_HtsBasicInfo.Count <> 0 Then
            strJigyoshurui = resultData.HtsBasicInfoData.M_HtsBasicInfo(0).JigyoYoshikiKbn
        End If

        ' The Dofuken forms are listed whenever jigyosho rows exist. The availability flag for the
        ' individual button is decided separately below from the data rows alone.
        If resultData.HtsJigyoshoInfoData.M_HtsJigyoshoInfo.Rows.Count > 0 Then
            '第六号の三様式
            If strJigyoshurui = JigyoYoshikiKbn6go Then
                oReportList.Add("HtsYoteiDofuken")

                '第六号の三様式その二
            Else
                '第六号の三様式その二
                oReportList.Add("HtsYoteiDofukenSono2")
                '第六号の三様式その二の次葉
                oReportList.Add("HtsYoteiDofukenSono2Jiyo")
            End If
        End If

        '第六号の三様式
        If strJigyoshurui = JigyoYoshikiKbn6go Then
            If 0 < resultData.HtsYoteiDofukenData.M_HtsYoteiDofuken.Count Then
                Me.IsYoteiDofukenUmu = True
            End If
            '第六号の三様式その二
        Else
            ' Or, not OrElse, evaluates both counts. Rows in either the Sono2 set or its Jiyo set
            ' are enough to enable the button.
            If (0 < resultData.HtsYoteiDofukenSono2Data.M_HtsYoteiDofukenSono2.Count Or _
                    0 < resultData.HtsYoteiDofukenSono2JiyoData.M_HtsYoteiDofukenSono2Jiyo.Count) Then
                Me.IsYoteiDofukenUmu = True
            End If
        End If

        '第二十号の三様式
        If 0 < resultData.HtsC20x03xMeisaiData.M_HtsC20x03Meisai.Count Then
            ' Only the Meisai row count decides whether the 20-3 form is listed and its button
            ' enabled; the header set HtsC20x03xData is not checked.
            Me.IsY20x03Umu = True
            oReportList.Add("HtsYoteiC20x03")
        End If


        ' A single empty entry keeps the array passed to GetReportList from ever being empty.
        If oReportList.Count = 0 Then
            oReportList.Add("")
        End If


        '提出用初期設定（提出用)
        Me.TeishutsuVisible = True '提出用
        Me.JumenVisible = False '中表紙
        Me.HikaeVisible = True '控え
        Me.JimushoHikaeVisible = True '事務所控え

        '写し・メモ画面初期設定
        Me.Etc1Visible = True   '写し・メモ有無
        Me.Etc2Visible = True   '写し・メモ有無
        ' The captions label the two extra output variants enabled just above.
        Me.Etc1Caption = "入力用"
        Me.Etc1Font = New System.Drawing.Font("ＭＳ ゴシック", CType(9, Single), System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.Etc2Caption = "写し用"
        Me.Etc1Font = New System.Drawing.Font("ＭＳ ゴシック", CType(9, Single), System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)

        ' The list is converted to a String array before it is handed to the base class.
        GetReportList(oReportList.ToArray(GetType(System.String)), True)
    End Sub
#End Region

#Region "ファンクションキー押下時"

    '/// <summary>
    '/// ファンクションキーの初期化処理
    '/// </summary>
    '/// <remarks></remarks>
    Private Sub InitFunctionButton()
        '各種ファンクション押下可/不可設定
        uclFunction.F1Enabled = True 'ヘルプ
        ' Every key is set explicitly. F4, F11 and SF2 to SF11 are disabled with blank captions.
        ' This class handles only F6, F9, F10, F12 and SF12, and Load may later turn F7 off.
        uclFunction.F1KeyText = "ヘルプ"
        uclFunction.F2Enabled = True ' 部数加算処理
        uclFunction.F2KeyText = "部数加算"
        uclFunction.F3Enabled = True ' 部数クリア処理
        uclFunction.F3KeyText = "部数ｸﾘｱ"
        uclFunction.F4Enabled = False
        uclFunction.F4KeyText = ""
        uclFunction.F5Enabled = True ' 5.印刷処理
        uclFunction.F5KeyText = "プリンタ"
        uclFunction.F6Enabled = True ' 6.出力様式  
        uclFunction.F6KeyText = "出力様式"
        uclFunction.F7Enabled = True ' 7.項目設定処理
        uclFunction.F7KeyText = "項目設定"
        uclFunction.F8Enabled = True ' 8.位置調整処理
        uclFunction.F8KeyText = "位置調整"
        uclFunction.F9Enabled = True ' 9.帳票出力処理
        uclFunction.F9KeyText = "出力開始"
        uclFunction.F10Enabled = True ' 10.部数保存処理
        uclFunction.F10KeyText = "部数保存"
        uclFunction.F11Enabled = False
        uclFunction.F11KeyText = ""
        'メニュー表示
        uclFunction.F12Enabled = True '終了
        uclFunction.F12KeyText = "終了"
        uclFunction.SF1Enabled = True ' シフト＋F1押下可
        uclFunction.SF1KeyText = "項目ﾍﾙﾌﾟ"
        uclFunction.SF2Enabled = False
        uclFunction.SF2KeyText = ""
        uclFunction.SF3Enabled = False
        uclFunction.SF3KeyText = ""
        uclFunction.SF4Enabled = False
        uclFunction.SF4KeyText = ""
        uclFunction.SF5Enabled = False
        uclFunction.SF5KeyText = ""
        uclFunction.SF6Enabled = False
        uclFunction.SF6KeyText = ""
        uclFunction.SF7Enabled = False
        uclFunction.SF7KeyText = ""
        uclFunction.SF8Enabled = False
        uclFunction.SF8KeyText = ""
        uclFunction.SF9Enabled = False
        uclFunction.SF9KeyText = ""
        uclFunction.SF10Enabled = False
        uclFunction.SF10KeyText = ""
        uclFunction.SF11Enabled = False
        uclFunction.SF11KeyText = ""
        uclFunction.SF12Enabled = True
        uclFunction.SF12KeyText = "全終了"

        ' IME input is disabled on the report list sheet, so typing there goes in without IME
        ' conversion.
        Me.ReportListSheet.ImeMode = Windows.Forms.ImeMode.Disable


    End Sub

    '/// <summary>
    '/// 第六号の三様式個別出力ボタンのクリック処理
    '/// </summary>
    '/// <remarks></remarks>
    Private Sub btnYoteiDofuken_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnYoteiDofuken.Click
        Try
            '第六号の三様式
            Dim oMessageInfoData As New MessageInfoData
            Dim oMessageInfoGw As New Framework.UI.ServiceGateway.FwkMessageInfoLogicGW
            ' IsYoteiDofukenUmu comes from SetReportList. The holder gets the plain, Sono2 and
            ' Sono2Jiyo data whatever JigyoYoshikiKbn is, together with the office and client
            ' information.
            If Me.IsYoteiDofukenUmu Then
                Dim dataHolder As New HtsReportDataHolder

                dataHolder.CmmJimushoInfoData = Me.resultData.CmmJimushoInfoData
                dataHolder.CmmKomonsakiInfoData = Me.resultData.CmmKomonsakiInfoData
                dataHolder.CmmKomonsakiKeiriTantoshaData = Me.resultData.CmmKomonsakiKeiriTantoshaData
                dataHolder.HtsBasicInfoData = Me.resultData.HtsBasicInfoData
                dataHolder.HtsJigyoshoInfoData = Me.resultData.HtsJigyoshoInfoData
                dataHolder.HtsChihoBasicInfoData = Me.resultData.HtsChihoBasicInfoData
                dataHolder.HtsYoteiDofukenData = Me.resultData.HtsYoteiDofukenData
                dataHolder.HtsYoteiDofukenSono2Data = Me.resultData.HtsYoteiDofukenSono2Data
                dataHolder.HtsYoteiDofukenSono2JiyoData = Me.resultData.HtsYoteiDofukenSono2JiyoData

                FormController.Instance.ShowDialog(New frmHtsShinkokushoChihoYoteiDofukenOutput, Me, dataHolder)
            Else
                ' With no data, the text for "Hts_Con_YoteiDofukenZero" is fetched through the
                ' message gateway and shown with OK only; nothing else happens.
                oMessageInfoData = oMessageInfoGw.GetMessageInfo( _
                                        Me.UserContext, _
                                        "Hts_Con_YoteiDofukenZero", _
                                        "", "", "", "", "", "")

                UIUtil.ShowConfirmMessage( _
                                        oMessageInfoData.MessageContents, _
                                        MessageBoxButtons.OK, _
                                        MessageBoxIcon.Question, False)
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage( _
                "ボタン押下時の処理でエラーが発生しました。", _
                MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    '/// <summary>
    '/// 第二十号の三様式個別出力ボタンのクリック処理
    '/// </summary>
    '/// <remarks></remarks>
    Private Sub btnDaiNijugounoSanShutsuryoku_click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDaiNijugounoSanShutsuryoku.Click
        Try
            '第二十号の三様式
            Dim oMessageInfoData As New MessageInfoData
            Dim oMessageInfoGw As New Framework.UI.ServiceGateway.FwkMessageInfoLogicGW
            ' IsY20x03Umu is True only when Meisai rows existed. Unlike the Dofuken button, this
            ' holder gets the 20-3 header and Meisai sets and no Dofuken data.
            If Me.IsY20x03Umu Then
                Dim dataHolder As New HtsReportDataHolder

                dataHolder.CmmJimushoInfoData = Me.resultData.CmmJimushoInfoData
                dataHolder.CmmKomonsakiInfoData = Me.resultData.CmmKomonsakiInfoData
                dataHolder.CmmKomonsakiKeiriTantoshaData = Me.resultData.CmmKomonsakiKeiriTantoshaData
                dataHolder.HtsBasicInfoData = Me.resultData.HtsBasicInfoData
                dataHolder.HtsJigyoshoInfoData = Me.resultData.HtsJigyoshoInfoData
                dataHolder.HtsChihoBasicInfoData = Me.resultData.HtsChihoBasicInfoData
                dataHolder.HtsC20x03xData = Me.resultData.HtsC20x03xData
                dataHolder.HtsC20x03xMeisaiData = Me.resultData.HtsC20x03xMeisaiData


                FormController.Instance.ShowDialog(New frmHtsShinkokushoChihoCx20x03Output, Me, dataHolder)
            Else
                ' The no-data case works like the Dofuken button but uses the "Hts_Con_Y20x03Zero"
                ' message.
                oMessageInfoData = oMessageInfoGw.GetMessageInfo( _
                                        Me.UserContext, _
                                        "Hts_Con_Y20x03Zero", _
                                        "", "", "", "", "", "")

                UIUtil.ShowConfirmMessage( _
                                        oMessageInfoData.MessageContents, _
                                        MessageBoxButtons.OK, _
                                        MessageBoxIcon.Question, False)
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage( _
                "ボタン押下時の処理でエラーが発生しました。", _
                MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    '/// <summary>
    '/// ファンクションキーＦ６押下処理
    '/// </summary>
    '/// <remarks></remarks>
    Private Sub frmHtsShinkokushoYoteiOutput_F6KeyDown() Handles Me.F6KeyDown
        Try
            '出力様式画面部数設定
            Dim dataHolder As New HtsReportDataHolder

            ' Only the two basic-info sets are handed to the print-settings dialog.
            dataHolder.HtsChihoBasicInfoData = resultData.HtsChihoBasicInfoData
            dataHolder.HtsBasicInfoData = resultData.HtsBasicInfoData

            FormController.Instance.ShowDialog( _
                    New frmHtsChihoPrintSet(), Me, dataHolder)

            ' The holder's sets are written back after the dialog returns, whatever the user did
            ' there. FormClosing later saves them through SetData.
            resultData.HtsChihoBasicInfoData = dataHolder.HtsChihoBasicInfoData
            resultData.HtsBasicInfoData = dataHolder.HtsBasicInfoData

        Catch ex As Exception
            UIUtil.ShowErrorMessage( _
                "ファンクションキー押下時の処理でエラーが発生しました。", _
                MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    '/// <summary>
    '/// ファンクションキーＦ９押下処理
    '/// </summary>
    '/// <remarks></remarks>
    Private Sub frmHtsShinkokushoYoteiOutput_F9KeyDown() Handles Me.F9KeyDown
        ' Validates the submission date, builds the report header data, merges all data sets into
        ' one DataSet and starts printing. Any unexpected exception is reported together with ex.
        Try


            '和暦の年月日整合性チェック
            Dim dReportData As Jalnorex.Pap05.Hts.Data2025.HtsReportDataHolderData
            Dim oPrintShijiDataInfo As Jalnorex.Pap05.Framework.Report.Engine.PrintShijiDataInfo
            Dim dtTeishutsu As DateTime
            Dim ds As DataSet
            Dim val As String = ""
            Dim oHtsYoteiDofukenDataData As New Jalnorex.Pap05.Hts.Data2025.HtsYoteiDofukenData

            Dim oMessageInfoData As New MessageInfoData
            Dim oMessageInfoGw As New Framework.UI.ServiceGateway.FwkMessageInfoLogicGW
            Dim DateUtil As New Jalnorex.Pap05.Framework.Library.DateUtil

            '和暦のクリア
            txtTeishutsuGengo.ClearError()
            txtTeishutsuYear.ClearError()
            txtTeishutsuMonth.ClearError()
            ' The era marker is cleared too, because the FormatException branch below marks all
            ' four boxes.
            txtTeishutsuDay.ClearError()
            '値が入っていた場合
            If txtTeishutsuGengo.EraNumber > 0 AndAlso _
                txtTeishutsuYear.CalculateValue > 0 AndAlso _
                txtTeishutsuMonth.CalculateValue > 0 AndAlso _
                txtTeishutsuDay.CalculateValue > 0 Then

                '***** エラー時にメッセージを表示して終了 Start *****
                '不正な値が入力されていた場合
                Try
                    ' This runs only when all four parts are positive. The converted DateTime is
                    ' not used later, so the call serves only to check the date. On
                    ' FormatException all four boxes are marked, ID_ERR_DATE is shown, focus goes
                    ' to the year box and printing stops.
                    dtTeishutsu = DateUtil.ToChristianEra( _
                        txtTeishutsuGengo.EraNumber, _
                        Convert.ToInt32(txtTeishutsuYear.CalculateValue), _
                        Convert.ToInt32(txtTeishutsuMonth.CalculateValue), _
                        Convert.ToInt32(txtTeishutsuDay.CalculateValue))

                Catch ex As InvalidCastException

                Catch ex As FormatException

                    txtTeishutsuGengo.SetError()
                    txtTeishutsuYear.SetError()
                    txtTeishutsuMonth.SetError()
                    txtTeishutsuDay.SetError()

                    oMessageInfoData = oMessageInfoGw.GetMessageInfo( _
                    Me.UserContext, _
                    "ID_ERR_DATE", _
                    "", "", "", "", "", "")

                    UIUtil.ShowErrorMessage( _
                    oMessageInfoData.MessageContents, _
                    MessageBoxButtons.OK, _
                    MessageBoxIcon.Error, False)

                    Me.txtTeishutsuYear.Focus()
                    Return
                End Try
                '***** エラー時にメッセージを表示して終了 End *****
            ElseIf Not txtTeishutsuMonth.CalculateValue <= 12 OrElse _
                Not txtTeishutsuDay.CalculateValue <= 31 Then

                ' This runs when some part is zero or less. Only one box is marked, month first:
                ' month 13 with day 40 marks only the month, and month 5 with day 32 marks the
                ' day.
                If Not txtTeishutsuMonth.CalculateValue <= 12 Then
                    Me.txtTeishutsuMonth.SetError()
                ElseIf Not txtTeishutsuDay.CalculateValue <= 31 Then
                    Me.txtTeishutsuDay.SetError()
                End If

                oMessageInfoData = oMessageInfoGw.GetMessageInfo( _
                            Me.UserContext, _
                            "ID_ERR_DATE", _
                            "", "", "", "", "", "")

                UIUtil.ShowErrorMessage( _
                oMessageInfoData.MessageContents, _
                MessageBoxButtons.OK, _
                MessageBoxIcon.Error, False)


                ' Moving focus to the year box can raise Leave. The flag stops that handler from
                ' resetting the rejected month or day to 0.
                Me.Dateflg = True

                Me.txtTeishutsuYear.Focus()
                Return
            End If

            ' A date that passes both checks, including one whose parts are all zero, is copied as
            ' entered into the header data used by every edit.
            dReportData = New Jalnorex.Pap05.Hts.Data2025.HtsReportDataHolderData
            dReportData.TeishutsuEra = Me.txtTeishutsuGengo.Era
            dReportData.TeishutsuYear = Convert.ToInt32(Me.txtTeishutsuYear.CalculateValue)
            dReportData.TeishutsuMonth = Convert.ToInt32(Me.txtTeishutsuMonth.CalculateValue)
            dReportData.TeishutsuDay = Convert.ToInt32(Me.txtTeishutsuDay.CalculateValue)
            ' PrintKbn is True only when optKomokuPrint1 is checked.
            If Me.optKomokuPrint1.Checked = True Then
                dReportData.PrintKbn = True
            Else
                dReportData.PrintKbn = False

            End If

            ' All tables for every form go into one DataSet, and that same set is handed to each
            ' edit.
            ds = New DataSet

            Dim oHtsYoteiDofukenData As Jalnorex.Pap05.Hts.Data2025.HtsYoteiDofukenData
            Dim oHtsYoteiDofukenSono2Data As Jalnorex.Pap05.Hts.Data2025.HtsYoteiDofukenSono2Data
            Dim oHtsYoteiDofukenSono2JiyoData As Jalnorex.Pap05.Hts.Data2025.HtsYoteiDofukenSono2JiyoData
            Dim oHtsC20x03xData As Jalnorex.Pap05.Hts.Data2025.HtsC20x03Data
            Dim oCmmKomonsakiInfoData As Jalnorex.Pap05.Hts.Data2025.CmmKomonsakiInfoData
            Dim oCmmKomonsakiKeiriTantoshaData As Jalnorex.Pap05.Hts.Data2025.CmmKomonsakiKeiriTantoshaData
            Dim oHtsBasicInfoData As Jalnorex.Pap05.Hts.Data2025.HtsBasicInfoData
            Dim oHtsC20x03xMeisaiData As Jalnorex.Pap05.Hts.Data2025.HtsC20x03MeisaiData
            Dim oHtsJigyoshoInfoData As Jalnorex.Pap05.Hts.Data2025.HtsJigyoshoInfoData
            Dim oHtsChihoBasicInfoData As Jalnorex.Pap05.Hts.Data2025.HtsChihoBasicInfoData
            Dim oHtsY06x04x03Data As Jalnorex.Pap05.Hts.Data2025.HtsY06x04x03Data
            Dim oCmmJimushoInfoData As Jalnorex.Pap05.Hts.Data2025.CmmJimushoInfoData


            oHtsYoteiDofukenData = resultData.HtsYoteiDofukenData
            oHtsYoteiDofukenSono2Data = resultData.HtsYoteiDofukenSono2Data
            oHtsYoteiDofukenSono2JiyoData = resultData.HtsYoteiDofukenSono2JiyoData
            oHtsC20x03xData = resultData.HtsC20x03xData
            oCmmKomonsakiInfoData = resultData.CmmKomonsakiInfoData
            oCmmKomonsakiKeiriTantoshaData = resultData.CmmKomonsakiKeiriTantoshaData
            oHtsBasicInfoData = resultData.HtsBasicInfoData
            oHtsC20x03xMeisaiData = resultData.HtsC20x03xMeisaiData
            oHtsJigyoshoInfoData = resultData.HtsJigyoshoInfoData
            oHtsChihoBasicInfoData = resultData.HtsChihoBasicInfoData
            oHtsY06x04x03Data = resultData.HtsY06x04x03Data
            oCmmJimushoInfoData = resultData.CmmJimushoInfoData

            '６号の三様式と６号の三様式その二のデータをマージする
            If Me.resultData.HtsBasicInfoData.M_HtsBasicInfo(0).JigyoYoshikiKbn = JigyoYoshikiKbn6go Then
                ds.Merge(oHtsYoteiDofukenData)
            Else
                ds.Merge(oHtsYoteiDofukenSono2Data)
                ds.Merge(oHtsYoteiDofukenSono2JiyoData)
            End If

            ds.Merge(oHtsC20x03xData)
            ds.Merge(oCmmKomonsakiInfoData)
            ds.Merge(oCmmKomonsakiKeiriTantoshaData)
            ds.Merge(oHtsBasicInfoData)
            ds.Merge(oHtsC20x03xMeisaiData)
            ds.Merge(oHtsJigyoshoInfoData)
            ds.Merge(oHtsChihoBasicInfoData)
            ds.Merge(oCmmJimushoInfoData)
            ds.Merge(oHtsY06x04x03Data)

            '出力指示データの作成
            '追加
            oPrintShijiDataInfo = New Jalnorex.Pap05.Framework.Report.Engine.PrintShijiDataInfo

            ' All five edits are registered with the same DataSet and header data, even for forms
            ' that were not listed or have no rows.
            oPrintShijiDataInfo.Add(m_HtsY06x04x03Edit, ds, dReportData)
            oPrintShijiDataInfo.Add(m_HtsYoteiDofukenEdit, ds, dReportData)
            oPrintShijiDataInfo.Add(m_HtsYoteiDofukenSono2Edit, ds, dReportData)
            oPrintShijiDataInfo.Add(m_HtsYoteiDofukenSono2JiyoEdit, ds, dReportData)
            oPrintShijiDataInfo.Add(m_HtsC20x03Edit, ds, dReportData)

            'レポート出力
            MyBase.ReportStartCallingAuto(oPrintShijiDataInfo)

        Catch ex As Exception
            UIUtil.ShowErrorMessage( _
                "F9押下時の処理でエラーが発生しました。", _
                ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    '/// <summary>
    '/// ファンクションキーＦ１０押下処理
    '/// </summary>
    '/// <remarks></remarks>
    Private Sub frmHtsShinkokushoYoteiOutput_F10KeyDown() Handles Me.F10KeyDown
        ' Copy counts are saved by the base-class BusuSave.
        Me.BusuSave()
    End Sub

    '/// <summary>
    '/// ファンクションキーＦ１２押下処理
    '/// </summary>
    '/// <remarks></remarks>
    Private Sub frmHtsShinkokushoYoteiOutput_F12KeyDown() Handles Me.F12KeyDown
        Try
            ' Close raises FormClosing, which saves resultData and releases the lock.
            Me.Close()

        Catch ex As Exception
            UIUtil.ShowErrorMessage( _
                "ファンクションキー押下時の処理でエラーが発生しました。", _
                MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    '/// <summary>
    '/// ファンクションキーSF１２押下処理
    '/// </summary>
    '/// <remarks></remarks>
    Private Sub frmHtsShinkokushoYoteiOutput_SF12KeyDown() Handles Me.SF12KeyDown
        Try
            ' Closes every form through FormController; each form's own closing logic still
            ' applies.
            FormController.Instance.AllClose()
        Catch ex As Exception
            UIUtil.ShowErrorMessage( _
                "ファンクションキー押下時の処理でエラーが発生しました。", _
                MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub


#End Region
    ''' <summary>
    ''' The era box is not cleared here. Only F9 marks and clears it.
    ''' </summary>
    Private Sub setBackColor(ByVal sender As System.Object, ByVal e As System.EventArgs)
        '年、月、日の背景色をリセット
        Me.txtTeishutsuYear.ClearError()
        Me.txtTeishutsuMonth.ClearError()
        Me.txtTeishutsuDay.ClearError()

    End Sub
    ''' <summary>
    ''' One handler serves all three date boxes and normalises every box on each Leave, whichever
    ''' box lost focus.
    ''' </summary>
    Private Sub txtTeishutsuYear_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTeishutsuDay.Leave, txtTeishutsuMonth.Leave, txtTeishutsuYear.Leave
        If Dateflg = False Then
            Me.txtTeishutsuYear.CalculateValue = CInt(IIf(Convert.ToInt32(Me.txtTeishutsuYear.CalculateValue) = 0, Nothing, Convert.ToInt32(Me.txtTeishutsuYear.CalculateValue)))
            ' A month above 12 or a day above 31 is reset to 0. For example, month 15 becomes 0
            ' and day 31 stays 31. IIf evaluates both branches before choosing one.
            Me.txtTeishutsuMonth.CalculateValue = CInt(IIf(Convert.ToInt32(Me.txtTeishutsuMonth.CalculateValue) > 12, 0, Convert.ToInt32(Me.txtTeishutsuMonth.CalculateValue)))
            Me.txtTeishutsuDay.CalculateValue = CInt(IIf(Convert.ToInt32(Me.txtTeishutsuDay.CalculateValue) > 31, 0, Convert.ToInt32(Me.txtTeishutsuDay.CalculateValue)))
        Else
            ' After an F9 range error, only the year is normalised. Month and day keep the
            ' rejected values, and the flag is cleared so the next Leave clamps them again.
            Me.txtTeishutsuYear.CalculateValue = CInt(IIf(Convert.ToInt32(Me.txtTeishutsuYear.CalculateValue) = 0, Nothing, Convert.ToInt32(Me.txtTeishutsuYear.CalculateValue)))
            Dateflg = False
        End If
    End Sub

    ''' <summary>
    ''' Reloads the saved input, keeps copies of it, reruns each calculation and the limit check,
    ''' and stores the results in resultData.
    ''' </summary>
    Private Sub CalcHtsNoLimitCheck()
        '計算処理
        Dim oDataSet As DataSet

        Dim oHtsYoteiDofukenCalcLogicGW As New Jalnorex.Pap05.Hts.UI.ServiceGateway2025.HtsYoteiDofukenCalcLogicGW
        Dim oHtsMyoteiDofukenSono2CalcLogicGW As New Jalnorex.Pap05.Hts.UI.ServiceGateway2025.HtsYoteiDofukenSono2CalcLogicGW


        Dim oHtsY20x03CalcLogicGW As New Jalnorex.Pap05.Hts.UI.ServiceGateway2025.HtsY20x03CalcLogicGW
        Dim oHtsY06x04x03CalcLogicGW As New Jalnorex.Pap05.Hts.UI.ServiceGateway2025.HtsY06x04x03CalcLogicGW


        oDataSet = New DataSet

        Dim gw As New Jalnorex.Pap05.Hts.UI.ServiceGateway2025.HtsShinkokushoYoteiInputBusinessLogicGW()
        ' The input is read through the input-screen gateway, not from this form's own resultData.
        Dim iData As Jalnorex.Pap05.Hts.Data2025.HtsShinkokushoYoteiInputResultData = gw.GetData(MyBase.UserContext)

        ' DataSet.Copy copies both schema and rows. Later calculation therefore cannot change
        ' these backups, which hold the figures as stored before recalculation.
        m_BackupDataYoteiDofuken = CType(iData.HtsYoteiDofukenData.Copy(), Jalnorex.Pap05.Hts.Data2025.HtsYoteiDofukenData)
        m_BackupDataYoteiDofukenSono2 = CType(iData.HtsYoteiDofukenSono2Data.Copy(), Jalnorex.Pap05.Hts.Data2025.HtsYoteiDofukenSono2Data)
        m_BackupDataY06x04x03 = CType(iData.HtsY06x04x03Data.Copy(), Jalnorex.Pap05.Hts.Data2025.HtsY06x04x03Data)
        m_BackupDataC20x03 = CType(iData.HtsC20x03Data.Copy(), Jalnorex.Pap05.Hts.Data2025.HtsC20x03Data)
        m_BackupDataC20x03Meisai = CType(iData.HtsC20x03MeisaiData.Copy(), Jalnorex.Pap05.Hts.Data2025.HtsC20x03MeisaiData)
        '全計算ロジックを呼ぶ
        Dim oLimitCheckLogicGW As New Jalnorex.Pap05.Hts.UI.ServiceGateway2025.HtsLimitCheckLogicGW
        ' The calculations form a chain: each CalcControl receives the DataSet returned by the
        ' previous one. Reordering the calls changes what each calculation sees.
        oDataSet = oHtsY06x04x03CalcLogicGW.CalcControl(MyBase.UserContext, HtsCommon.ToDataSetShinkokushoData(iData))
        oDataSet = oHtsYoteiDofukenCalcLogicGW.CalcControl(MyBase.UserContext, oDataSet)
        oDataSet = oHtsMyoteiDofukenSono2CalcLogicGW.CalcControl(MyBase.UserContext, oDataSet)
        oDataSet = oHtsY20x03CalcLogicGW.CalcControl(MyBase.UserContext, oDataSet)

        '限度額上限超過チェック
        oDataSet = oLimitCheckLogicGW.HtsAllLimitCheck(MyBase.UserContext, oDataSet)

        ' resultData is filled only here. SetReportList, the buttons and F9 all depend on this
        ' call having run.
        HtsCommon.SetCalcData(oDataSet, Me.resultData)
        ' The jigyosho check uses the input data as loaded, not the calculated result.
        Me.m_IsExistJigyosho = iData.HtsJigyoshoInfoData.M_HtsJigyoshoInfo.Rows.Count > 0

        ' The DataSet is disposed only after SetCalcData has used it.
        oDataSet.Dispose()
        oDataSet = Nothing
        oHtsYoteiDofukenCalcLogicGW = Nothing
        oHtsY20x03CalcLogicGW = Nothing
        oHtsY06x04x03CalcLogicGW = Nothing
    End Sub

    '/// <summary>
    '/// 【予定納税用】計算前のデータをバックアップ
    '/// </summary>
    '/// <remarks></remarks>
    Friend Sub BackupY06x04x03Data()
        ' Overwrites the load-time snapshot with the current resultData, so a later comparison
        ' measures change from this point. No caller appears in this class.
        m_BackupDataY06x04x03 = CType(resultData.HtsY06x04x03Data.Copy(), Jalnorex.Pap05.Hts.Data2025.HtsY06x04x03Data)
    End Sub

    '/// <summary>
    '/// 【予定申告課税】計算前のデータをバックアップ
    '/// </summary>
    '/// <remarks></remarks>
    Friend Sub BackupYoteiDofukenData()
        ' Like BackupY06x04x03Data, this overwrites the plain Dofuken snapshot from resultData.
        ' The Sono2 snapshot is left as it is.
        m_BackupDataYoteiDofuken = CType(resultData.HtsYoteiDofukenData.Copy(), Jalnorex.Pap05.Hts.Data2025.HtsYoteiDofukenData)
    End Sub

    Friend Sub BackupC20x03Data()
        ' Header and Meisai are copied together, matching the four-argument comparison in
        ' CheckZeiritsuChange.
        m_BackupDataC20x03 = CType(resultData.HtsC20x03xData.Copy(), Jalnorex.Pap05.Hts.Data2025.HtsC20x03Data)
        m_BackupDataC20x03Meisai = CType(resultData.HtsC20x03xMeisaiData.Copy(), Jalnorex.Pap05.Hts.Data2025.HtsC20x03MeisaiData)
    End Sub

    ''' <summary>
    ''' Returns the names of the forms whose recalculated data differs from the backups, joined into
    ''' one string, or an empty string when none differ.
    ''' </summary>
    Private Function CheckZeiritsuChange() As String
        Dim result As String = String.Empty
        Dim lstBeppyoName As New Generic.List(Of String)

        ' 別表四の三 is compared only when HasTokubetsukuJigyosho holds for the jigyosho data.
        If HtsCommon.HasTokubetsukuJigyosho(resultData.HtsJigyoshoInfoData) Then
            If HtsCommon.HasDifferenceHtsY06x04x03(m_BackupDataY06x04x03, resultData.HtsY06x04x03Data) Then
                lstBeppyoName.Add("第六号様式別表四の三")
            End If
        End If

        ' Row 0 of basic info is assumed. Either branch adds the same name, so the message does
        ' not say which layout changed.
        If resultData.HtsBasicInfoData.M_HtsBasicInfo(0).JigyoYoshikiKbn = JigyoYoshikiKbn6goSono2 Then
            If HtsCommon.HasDifferenceHtsYoteiDofukenSono2(m_BackupDataYoteiDofukenSono2, resultData.HtsYoteiDofukenSono2Data) Then
                lstBeppyoName.Add("第六号の三様式")
            End If
        Else
            If HtsCommon.HasDifferenceHtsYoteiDofuken(m_BackupDataYoteiDofuken, resultData.HtsYoteiDofukenData) Then
                lstBeppyoName.Add("第六号の三様式")
            End If
        End If

        ' The 20-3 comparison always runs and covers both header and Meisai.
        If HtsCommon.HasDifferenceHtsC20x03(m_BackupDataC20x03, m_BackupDataC20x03Meisai, resultData.HtsC20x03xData, resultData.HtsC20x03xMeisaiData) Then
            lstBeppyoName.Add("第二十号の三様式")
        End If

        If 0 < lstBeppyoName.Count Then
            ' Names are joined with "、". One changed form gives just its name; an empty list
            ' leaves the result empty, and Load shows no message.
            result = String.Join("、", lstBeppyoName.ToArray())
        End If

        Return result
    End Function

End Class

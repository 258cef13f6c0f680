' Runs the print screen for the applicable-amount statement report. Load fetches the return data
' through the service gateways and runs both calculation passes over it. It then builds the report
' list from the detail rows and fills in today's era and year. The radio buttons keep the chosen
' copy style, the zero-row option and the report list consistent with each other. F9 checks the
' submission date, selects the detail rows and merges the data tables into one DataSet. It then
' sends one print instruction per report-list row to the base form.
Imports Jalnorex.Pap05.Framework.Report.Engine
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.UI.UIUtil
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Hts.Data2025

Public Class frmHtsTekiyogakumeisaiOutput

    '　定数定義　-------------------------------------------------------------------------------------------
    ''' <summary>０円フィルタ文字列</summary>
    Private Const ZeroMeisaiFilter As String = "Tekiyogaku <> 0"

#Region "privateメンバー"

    ''' <summary>日付の入力値チェック</summary>
    Private dateFlg As Boolean = False

    ''' <summary>
    ''' Copy style chosen on screen. Only Original makes SetCustomInfo set HikaeYoshikiKbn to True.
    ''' It returns to Nomal whenever form printing is unchecked.
    ''' </summary>
    Private selectedYoshikiKbn As YoshiiKbnType = YoshiiKbnType.Nomal

    ''' <summary>
    ''' Filled once by CalcHtsNoLimitCheck during Load. SetReportList, F9 and SetCustomInfo's
    ''' callers all read from it.
    ''' </summary>
    Private dataShinkokusho As HtsShinkokushoInputData

#End Region

#Region "コンストラクタ"
    ''
    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub New()
        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()
    End Sub
#End Region

#Region "EventHandler"

    ''' <summary>
    ''' Loadイベントハンドラ
    ''' </summary>
    ''' <param name="sender">イベント発生元</param>
    ''' <param name="e">イベント引数</param>
    ''' <remarks></remarks>
    Private Sub frmHtsTekiyogakumeisaiOutput_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try

            ' Items-print group is hidden here, so optKomokuPrint1, which SetCustomInfo reads for
            ' PrintKbn, keeps its designer state.
            Me.gpbKomokuPrint.Visible = False       'この機能(項目の印刷)は適用額明細書画面では使用しないため、非表示にする

            '処理制御データ取得
            CalcHtsNoLimitCheck()

            ' Must follow CalcHtsNoLimitCheck, since SetReportList returns without change while
            ' dataShinkokusho is still Nothing.
            SetReportList()

            InitDisplay()

        Catch ex As Exception
            ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex))
        End Try
    End Sub

    Private Sub optHikaeYoshikiTekiyogakuMeisaisho_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optHikaeYoshikiTekiyogakuMeisaisho.CheckedChanged
        Try
            ' CheckedChanged also fires when the button is unchecked, so only the newly checked
            ' state is acted on. Forcing "Nashi" here raises optZeroMeisaiOutput_CheckedChanged,
            ' which rebuilds the report list with zero rows filtered out.
            If optHikaeYoshikiTekiyogakuMeisaisho.Checked Then
                selectedYoshikiKbn = YoshiiKbnType.Nomal
                pnlZeroMeisaiOutput.Enabled = False
                optZeroMeisaiOutputNashi.Checked = True
            End If

        Catch ex As Exception
            ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex))
        End Try
    End Sub

    Private Sub optHikaeYoshikiJalnorexOriginal_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optHikaeYoshikiJalnorexOriginal.CheckedChanged
        Try
            If optHikaeYoshikiJalnorexOriginal.Checked Then
                selectedYoshikiKbn = YoshiiKbnType.Original
                ' Only the Original style lets the user choose whether zero-amount rows are
                ' printed.
                pnlZeroMeisaiOutput.Enabled = True
            End If

        Catch ex As Exception
            ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex))
        End Try
    End Sub

    Private Sub optZeroMeisaiOutput_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optZeroMeisaiOutputNashi.CheckedChanged, optZeroMeisaiOutputAri.CheckedChanged
        Try
            Dim obj As JalnorexRadioButton = DirectCast(sender, JalnorexRadioButton)

            ' Switching between the two zero-row buttons raises this handler twice, once for each
            ' button. Returning on the unchecked one means SetReportList runs once per switch.
            If Not obj.Checked Then
                Return
            End If

            SetReportList()

        Catch ex As Exception
            ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex))
        End Try
    End Sub

    Private Sub optFormPrint_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optFormPrint.CheckedChanged
        Dim isEnabled As Boolean = True
        Try

            ' Unchecked form printing resets the style field here.
            ' ChangePrintSbtDisplayControl(False) then also checks the standard-style button and
            ' disables the copy-style group.
            If optFormPrint.Checked Then
                isEnabled = True

            Else
                isEnabled = False
                '選択されていた様式区分をリセット
                selectedYoshikiKbn = YoshiiKbnType.Nomal

            End If

            ChangePrintSbtDisplayControl(isEnabled)

        Catch ex As Exception
            ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex))
        End Try
    End Sub


    Private Sub frmHtsTekiyogakumeisaiOutput_F9KeyDown() Handles MyBase.F9KeyDown

        Try

            ' The date check shows its own message and moves focus, so this handler just stops.
            If Not isValidateTeishutsuDate() Then
                Return
            End If

            'デフォルト値設定

            Dim customInfo As HtsReportDataHolderData = SetCustomInfo()

            Dim ds As New DataSet

            Dim items As HtsTekiyogakuMeisaiMeisaiData.M_HtsTekiyogakuMeisaiMeisaiRow()
            ' Same filter choice as SetReportList. "Nashi" keeps rows with Tekiyogaku <> 0, while
            ' "Ari" uses an empty filter and keeps every row. For example, 5 rows with 2 at zero
            ' give 3 or 5 rows.
            If optZeroMeisaiOutputNashi.Checked Then
                items = CType(dataShinkokusho.HtsTekiyogakuMeisaiMeisaiData.M_HtsTekiyogakuMeisaiMeisai.Select(ZeroMeisaiFilter), HtsTekiyogakuMeisaiMeisaiData.M_HtsTekiyogakuMeisaiMeisaiRow())

            ElseIf optZeroMeisaiOutputAri.Checked Then
                items = CType(dataShinkokusho.HtsTekiyogakuMeisaiMeisaiData.M_HtsTekiyogakuMeisaiMeisai.Select(String.Empty), HtsTekiyogakuMeisaiMeisaiData.M_HtsTekiyogakuMeisaiMeisaiRow())
            End If

            ' With no rows to print, the message is shown and nothing is merged or sent.
            If items.Length = 0 Then
                ShowMessage(Me.UserContext, "ID_Err_NotPrintData")
                Return
            End If
            ' Six typed datasets are merged into one DataSet so each print instruction gets every
            ' table the report reads.
            ds.Merge(dataShinkokusho.CmmKomonsakiInfoData)
            ds.Merge(dataShinkokusho.HtsBasicInfoData)
            ds.Merge(dataShinkokusho.HtsB010CommonData)
            ds.Merge(dataShinkokusho.HtsB01Data)
            ds.Merge(dataShinkokusho.HtsTekiyogakuMeisaiKyotsuData)
            ds.Merge(dataShinkokusho.HtsTekiyogakuMeisaiMeisaiData)

            Dim rptListSheet As JalnorexSheet = Me.ReportListSheet

            Dim shijiInfo As New PrintShijiDataInfo

            ' Column 0 of each report-list row holds a report ID. Every ID is paired with the same
            ' DataSet and custom info, and the whole set is started in one call.
            For i As Integer = 0 To rptListSheet.MaxRows - 1
                shijiInfo.Add(CType(rptListSheet.GetDBValue(New GrapeCity.Win.ElTabelle.Position(0, i)), String), ds, customInfo)
            Next
            MyBase.ReportStartCallingAuto(shijiInfo)

        Catch ex As Exception
            ShowErrorMessage("F9押下時の処理でエラーが発生しました。", ex)
        End Try
    End Sub

    Private Sub frmHtsTekiyogakumeisaiOutput_F12KeyDown() Handles MyBase.F12KeyDown
        Try
            Me.Close()

        Catch ex As Exception
            ShowErrorMessage("ファンクションキー押下時の処理でエラーが発生しました。", ex)
        End Try
    End Sub

    Private Sub frmHtsTekiyogakumeisaiOutput_SF12KeyDown() Handles MyBase.SF12KeyDown
        Try
            FormController.Instance.AllClose()

        Catch ex As Exception
            ShowErrorMessage("ファンクションキー押下時の処理でエラーが発生しました。", ex)
        End Try
    End Sub

    Private Sub txtTeishutsuYear_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTeishutsuDay.Leave, txtTeishutsuMonth.Leave, txtTeishutsuYear.Leave
        ' Month above 12 or day above 31 is cleared to 0 when any date box loses focus, e.g. month
        ' 13 becomes 0. Right after a failed check has set dateFlg, one Leave skips this reset and
        ' clears the flag, so the value marked as an error stays visible.
        If dateFlg = False Then
            If txtTeishutsuMonth.CalculateValue > 12 Then
                txtTeishutsuMonth.CalculateValue = 0
            End If
            If txtTeishutsuDay.CalculateValue > 31 Then
                txtTeishutsuDay.CalculateValue = 0
            End If
        Else
            dateFlg = False
        End If

    End Sub

#End Region

#Region "Privateメソッド"

    ''' <summary>
    ''' 処理制御データ取得
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub CalcHtsNoLimitCheck()

        ' Return data is fetched by this form's Name. It is run through the all-items calculation,
        ' and that output feeds the statement calculation. SetCalcData then writes the results
        ' back into dataShinkokusho. Reversing the two CalcControl calls would give the statement
        ' calculation unprocessed input.
        Dim gwTekiyogakumeisaiCalc = New Ui.ServiceGateway2025.HtsTekiyogakumeisaiCalcLogicGW
        Dim gwAllCalc = New Ui.ServiceGateway2025.HtsAllCalcLogicGW
        Dim gwShinkoku As New Ui.ServiceGateway2025.HtsShinkokushoInputBusinessLogicGW

        '提出データ取得
        dataShinkokusho = gwShinkoku.GetDataKobetsu(UserContext, Me.Name)

        Dim ds As DataSet = gwAllCalc.CalcControl(UserContext, HtsCommon.ToDataSetShinkokushoData(dataShinkokusho))

        '適用額明細計算ロジック呼び出し
        ds = gwTekiyogakumeisaiCalc.CalcControl(UserContext, ds)

        'NO制限区分設定
        HtsCommon.SetCalcData(ds, dataShinkokusho)

        ' Intermediate DataSet is disposed only after SetCalcData has copied what it needs into
        ' dataShinkokusho.
        ds.Dispose()
        ds = Nothing
        gwTekiyogakumeisaiCalc = Nothing
        gwAllCalc = Nothing
        gwShinkoku = Nothing
    End Sub

    ''' <summary>
    ''' 出力帳票セット
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetReportList()

        If dataShinkokusho Is Nothing Then Return

        Dim list As New ArrayList
        Dim items As HtsTekiyogakuMeisaiMeisaiData.M_HtsTekiyogakuMeisaiMeisaiRow()
        If optZeroMeisaiOutputNashi.Checked Then
            items = CType(dataShinkokusho.HtsTekiyogakuMeisaiMeisaiData.M_HtsTekiyogakuMeisaiMeisai.Select(ZeroMeisaiFilter), HtsTekiyogakuMeisaiMeisaiData.M_HtsTekiyogakuMeisaiMeisaiRow())

        ElseIf optZeroMeisaiOutputAri.Checked Then
            items = CType(dataShinkokusho.HtsTekiyogakuMeisaiMeisaiData.M_HtsTekiyogakuMeisaiMeisai.Select(String.Empty), HtsTekiyogakuMeisaiMeisaiData.M_HtsTekiyogakuMeisaiMeisaiRow())
        End If

        ' The list holds exactly one entry: the statement report ID when any row passes the
        ' current filter, otherwise an empty string.
        If 0 < items.Length Then
            list.Add("HtsTeikiyogakumeisai")
        Else
            list.Add("")
        End If

        ' Visibility flags for the base form's output-type choices: submission, office copy and
        ' client copy are shown, while the other type is hidden.
        MyBase.TeishutsuVisible = True
        MyBase.JumenVisible = False
        MyBase.HikaeVisible = True
        MyBase.JimushoHikaeVisible = True

        MyBase.GetReportList(CType(list.ToArray(GetType(String)), String()), True)
    End Sub

    Private Sub InitDisplay()

        ' Only the era and the era year are defaulted from today; month and day are left as they
        ' are.
        Dim today As DateTime = DateTime.Now
        Me.txtTeishutsuGengo.Value = today

        Me.txtTeishutsuYear.Value = New DateUtil().ToJapaneseEra(today).Year

        ' Checking this raises its CheckedChanged handler, which sets the style to Nomal, disables
        ' the zero-row panel and selects "Nashi".
        Me.optHikaeYoshikiTekiyogakuMeisaisho.Checked = True

        ChangePrintSbtDisplayControl(optFormPrint.Checked)
    End Sub

    ''' <summary>
    ''' 提出期限日付妥当性のチェック
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function isValidateTeishutsuDate() As Boolean
        Dim dtUtil As New DateUtil()
        Dim isError As Boolean = False
        Me.txtTeishutsuGengo.ClearError()

        Me.txtTeishutsuYear.ClearError()
        Me.txtTeishutsuMonth.ClearError()
        Me.txtTeishutsuDay.ClearError()
        ' Only when era, year, month and day are all positive is a full conversion tried.
        ' ToChristianEra throwing, e.g. for day 31 in a 30-day month, marks all four boxes. With
        ' some part zero and month and day in range, no error is set and the check passes.
        If 0 < Me.txtTeishutsuGengo.EraNumber AndAlso 0 < Me.txtTeishutsuYear.CalculateValue AndAlso 0 < Me.txtTeishutsuMonth.CalculateValue AndAlso 0 < Me.txtTeishutsuDay.CalculateValue Then
            Try
                Dim gengou As Integer = Me.txtTeishutsuGengo.EraNumber
                Dim year As Integer = NullReplace.NInt(Me.txtTeishutsuYear.CalculateValue)
                Dim month As Integer = NullReplace.NInt(Me.txtTeishutsuMonth.CalculateValue)
                Dim day As Integer = NullReplace.NInt(Me.txtTeishutsuDay.CalculateValue)
                Dim christianDate As DateTime = dtUtil.ToChristianEra(gengou, year, month, day)
            Catch ex As Exception
                Me.txtTeishutsuGengo.SetError()
                Me.txtTeishutsuYear.SetError()
                Me.txtTeishutsuMonth.SetError()
                Me.txtTeishutsuDay.SetError()
                isError = True
            End Try
        ElseIf Me.txtTeishutsuMonth.CalculateValue > 12 OrElse Me.txtTeishutsuDay.CalculateValue > 31 Then
            ' Month takes priority, so month 13 with day 40 marks only the month box. dateFlg
            ' keeps the next Leave from clearing the bad value.
            If Me.txtTeishutsuMonth.CalculateValue > 12 Then
                Me.txtTeishutsuMonth.SetError()
            ElseIf Me.txtTeishutsuDay.CalculateValue > 31 Then
                Me.txtTeishutsuDay.SetError()
            End If
            dateFlg = True
            isError = True
        End If
        If isError = True Then
            ShowMessage(Me.UserContext, "ID_ERR_DATE")
            Me.txtTeishutsuYear.Focus()
        End If
        Return Not isError
    End Function


    ''' <summary>
    ''' カスタマイズ情報生成
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function SetCustomInfo() As HtsReportDataHolderData
        Dim result As New HtsReportDataHolderData
        Dim printKbn As Boolean
        Dim hikaeYoshikiKbn As Boolean

        With result
            ''項目の印刷
            printKbn = False
            ' PrintKbn is True only when optKomokuPrint1 is checked.
            If Me.optKomokuPrint1.Checked Then
                printKbn = True
            End If
            .PrintKbn = printKbn
            .TeishutsuEra = Me.txtTeishutsuGengo.Era
            .TeishutsuYear = NullReplace.NInt(Me.txtTeishutsuYear.CalculateValue)
            .TeishutsuMonth = NullReplace.NInt(Me.txtTeishutsuMonth.CalculateValue)
            .TeishutsuDay = NullReplace.NInt(Me.txtTeishutsuDay.CalculateValue)
            hikaeYoshikiKbn = False
            If selectedYoshikiKbn = YoshiiKbnType.Original Then
                hikaeYoshikiKbn = True
            End If
            .HikaeYoshikiKbn = hikaeYoshikiKbn
            '０円の明細
            If Me.optZeroMeisaiOutputNashi.Checked Then
                .ZeroMeisaiOutputKbn = False
            ElseIf Me.optZeroMeisaiOutputAri.Checked Then
                .ZeroMeisaiOutputKbn = True
            End If
        End With

        Return result
    End Function


    ''' <summary>
    ''' True enables the copy-style group. False disables it and forces the standard style, whose
    ''' handler then forces the "Nashi" zero-row choice.
    ''' </summary>
    Private Sub ChangePrintSbtDisplayControl(ByVal isEnabled As Boolean)

        '印刷区分が「標準」のとき、控用様式の選択を標準にする。
        If Not isEnabled Then
            Me.optHikaeYoshikiTekiyogakuMeisaisho.Checked = True
        End If

        Me.gpbHikae.Enabled = isEnabled
    End Sub

#End Region


    ''' <summary>
    '''控用様式区分
    ''' </summary>
    ''' <remarks></remarks>
    Private Enum YoshiiKbnType
        ''' <summary>
        '''標準“4”
        ''' </summary>
        ''' <remarks></remarks>
        Nomal = 0

        ''' <summary>
        '''オリジナル“△4”
        ''' </summary>
        ''' <remarks></remarks>
        Original = 1
    End Enum
End Class

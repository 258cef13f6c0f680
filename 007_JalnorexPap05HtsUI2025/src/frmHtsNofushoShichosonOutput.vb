' Prints municipal tax payment slips after letting the user pick the slip form, the address option
' and the target municipalities. On load, saved print settings are read into chihoPrintSetData and
' shown on the option buttons, and the sheet is filled with every municipality detail row. F6
' opens a selection dialog that returns its choice through DataHolder and refills the sheet. F9
' and form closing both copy the options back into the settings row and save it. F9 then filters
' the detail rows by the codes on the sheet, merges them with the other data sets and starts the
' report.
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.UI.Form
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.Report.Engine
Imports Jalnorex.Pap05.Framework.Utility
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025
Imports Jalnorex.Pap05.Hts.Data2025
Imports Infragistics.Win
Imports GrapeCity.Win.ElTabelle

''' <summary>
''' frmHtsNofushoShichosonOutput
''' </summary>
''' <remarks></remarks>
<ClassVersionAttribute("11.4.0")> Public Class frmHtsNofushoShichosonOutput
    Inherits frmFwkPrintShijiBase

    ''' <summary>
    ''' Key under which F9 registers the merged data set for printing; the report list loaded in
    ''' SetReportList uses the different name "HtsNofuShityo".
    ''' </summary>
    Private Const m_HtsNofuShityoEdit As String = "HtsNofuShityoEdit" '法人市町村民税納付書（確定申告用）

    'データセットの設定中冗長処理を回避するビット域
    Protected isSettingData As Boolean = False
    ''' <summary>
    ''' Print settings shared across the form's life: loaded on Load, pushed to the options by
    ''' SetData, refreshed from the options by GetData, saved on F9 and on closing, and merged into
    ''' the report data on F9.
    ''' </summary>
    Private chihoPrintSetData As HtsChihoPrintSetData

    ''' <summary>
    ''' 初期処理
    ''' </summary>
    ''' <remarks></remarks>

    Public Sub New()
        ' この呼び出しはデザイナで必要です。
        InitializeComponent()
        ' InitializeComponent() 呼び出しの後で初期化処理を追加します。
    End Sub


    ''' <summary>
    ''' フォームのロード時処理
    ''' </summary>
    ''' <param name="sender">イベント送信元オブジェクト</param>
    ''' <param name="e">イベント引数</param>
    ''' <remarks></remarks>
    Private Sub frmHtsShinkokushoChihoCx20x03Output_Load(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles MyBase.Load
        Try
            Dim bizLogic As New HtsChihoPrintSetBusinessLogicGW()
            ' Settings must be loaded before SetData, which reads chihoPrintSetData without a null
            ' check.
            chihoPrintSetData = bizLogic.GetData(Me.UserContext)

            'データのセット
            SetData()

            '初期選択設定
            optFormPrint.Checked = True

            '【初期表示】フォーカス設定
            Me.shtShichoson.Controller.InitCell()

            'ファンクションキーの設定
            Me.InitFunctionButton()

            SetReportList()

            '部数設定
            SetCaptionBusu()

            Dim jbl As New HtsShinkokushoChihoCx20OutputBusinessLogicGW()
            ' At open, the sheet lists every detail row; F6 can later narrow it to a chosen
            ' subset.
            Dim mastData As HtsC20MeisaiData = jbl.GetData(Me.UserContext).HtsC20MeisaiData

            '対象シートの行数設定
            shtShichoson.MaxRows = mastData.M_HtsC20Meisai.Rows.Count

            ' Called a second time, after MaxRows has been resized to the row count.
            Me.shtShichoson.Controller.InitCell()

            For iRow As Integer = 0 To shtShichoson.MaxRows - 1

                ' Column 0 holds the municipality code that F9 uses to build its row filter;
                ' columns 1 and 2 only give the user a readable name.
                shtShichoson(0, iRow).Text = mastData.M_HtsC20Meisai(iRow).ShikuchosonCode
                shtShichoson(1, iRow).Text = mastData.M_HtsC20Meisai(iRow).TodofukenName
                shtShichoson(2, iRow).Text = mastData.M_HtsC20Meisai(iRow).ShichosonName
            Next


        Catch ex As Exception
            ' Any failure while opening is shown as a message and swallowed, so the form still
            ' opens with whatever was set before the error.
            UIUtil.ShowErrorMessage("画面を開く時の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try

    End Sub

    ''' <summary>
    ''' 確定時処理
    ''' </summary>
    ''' <param name="sender">イベント送信元オブジェクト</param>
    ''' <param name="e">イベント引数</param>
    ''' <remarks></remarks>
    Private Sub frmHtsNofushoShichosonOutput_Closing(ByVal sender As System.Object, ByVal e As System.EventArgs) _
      Handles Me.FormClosing
        Try

            ' Runs on every close, including F12 and SF12, so the chosen options are saved even if
            ' nothing was printed.
            GetData()

            Dim bizLogic As New HtsChihoPrintSetBusinessLogicGW()
            bizLogic.SetData(Me.UserContext, chihoPrintSetData)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面を閉じる時の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' F6押下時処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmHtsShinkokushoChihoCx20x03Output_F6KeyDown() Handles MyBase.F6KeyDown
        Try

            ' The dialog is modal and receives the same DataHolder, so the selection it stores
            ' there is read only after it returns.
            FormController.Instance.ShowDialog(New frmHtsShinkokushoChihoCx20Select(), _
                                               Me, _
                                               Me.DataHolder)

            Dim iRow As Integer

            'データホルダーを扱えるよう型付け
            Dim reportDataHolder As HtsReportDataHolder
            Dim selectIdx As ArrayList
            selectIdx = New ArrayList

            ' With no holder, the sheet keeps its current rows.
            If Not IsNothing(Me.DataHolder) Then

                reportDataHolder = CType(Me.DataHolder, HtsReportDataHolder)
                selectIdx = reportDataHolder.SelectMeisaiList

                ' A Nothing list leaves the sheet unchanged, while an empty list empties the
                ' sheet, after which F9 refuses to print.
                If IsNothing(selectIdx) Then
                    '設定されていない時は、処理をせず、はじく
                    Exit Sub
                End If

                '一覧を選択された個数分を表示するよう設定
                shtShichoson.MaxRows = selectIdx.Count
                shtShichoson.Controller.InitCell()

                For iRow = 0 To selectIdx.Count - 1

                    ' Each list element must be a rowStatusShichoson; any other type throws, and
                    ' the handler below shows the error.
                    Dim data As HtsReportDataHolder.rowStatusShichoson = _
                        CType(selectIdx(iRow), HtsReportDataHolder.rowStatusShichoson)

                    shtShichoson(0, iRow).Text = data.ShikuchosonCode
                    shtShichoson(1, iRow).Text = data.TodofukenName
                    shtShichoson(2, iRow).Text = data.ShichosonName
                Next iRow

            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("ファンクションキー押下時の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' F9押下時処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmHtsShinkokushoChihoCx20x03Output_F9KeyDown() Handles MyBase.F9KeyDown
        Try
            Dim printData As PrintShijiDataInfo
            Dim ds As DataSet
            Dim r As DataRow
            Dim meisaiData As HtsC20MeisaiData
            Dim cmmKomonsakiJimushoCdData As CmmKomonsakiInfoData
            Dim basicInfoData As HtsBasicInfoData
            Dim strWhere As String
            Dim htsC20Meisai As HtsC20MeisaiData = New HtsC20MeisaiData
            Dim jigyoshoInfoData As HtsJigyoshoInfoData

            ' Guards against an empty sheet, which would also make the filter string empty and its
            ' Substring(4) call fail.
            If shtShichoson.MaxRows <= 0 Then
                '対象が指定されていません.
                mdlCommon.ShowMessageBox(Me.UserContext, "Hts_Con_ShichosonChoice", MessageBoxButtons.OK, MessageBoxIcon.Error, False)
                Exit Sub
            End If

            ' 画面でのデータ設定反映を行う
            GetData()

            '事前に納付書印刷設定情報をセーブする
            Dim presetBzl As New HtsChihoPrintSetBusinessLogicGW
            ' Settings are saved before the output starts, so the user's choice is kept even if
            ' printing fails.
            presetBzl.SetData(Me.UserContext, chihoPrintSetData)


            For i As Integer = 0 To shtShichoson.MaxRows - 1

                ' strWhere starts as Nothing, which VB concatenates as an empty string. Codes
                ' "100" and "200" give " or ShikuchosonCode = '100' or ShikuchosonCode = '200'",
                ' and the leading " or " is removed by Substring(4) later. Doubling single quotes
                ' keeps a code from ending the literal early.
                strWhere = strWhere & " or ShikuchosonCode = '" & Replace(shtShichoson(0, i).Text, "'", "''") & "'"

            Next i

            'データセットのインスタンスを生成する
            ds = New DataSet

            '帳票イメージを出力
            If Not IsNothing(Me.DataHolder) Then

                'データホルダーを扱えるよう型付け
                Dim reportDataHolder As HtsReportDataHolder

                ' A holder, such as one filled by the F6 dialog, supplies all four data sets;
                ' otherwise they are fetched from the default business logic.
                reportDataHolder = CType(Me.DataHolder, HtsReportDataHolder)

                meisaiData = reportDataHolder.HtsC20MeisaiData
                cmmKomonsakiJimushoCdData = reportDataHolder.CmmKomonsakiInfoData
                basicInfoData = reportDataHolder.HtsBasicInfoData
                jigyoshoInfoData = reportDataHolder.HtsJigyoshoInfoData

            Else

                '確定情報取得
                Dim kakuteData As HtsNofushoShichosonOutputResultData
                Dim defaultBizLogic As New HtsNofushoShichosonOutputBusinessLogicGW()
                ' Fallback source when no holder exists.
                kakuteData = defaultBizLogic.GetData(Me.UserContext)
                meisaiData = kakuteData.HtsC20MeisaiData
                cmmKomonsakiJimushoCdData = kakuteData.CmmKomonsakiInfoData
                basicInfoData = kakuteData.HtsBasicInfoData
                jigyoshoInfoData = kakuteData.HtsJigyoshoInfoData

            End If

            '対象行を抽出
            For Each htsC20MeisaiRecord As HtsC20MeisaiData.M_HtsC20MeisaiRow In _
                    meisaiData.M_HtsC20Meisai.Select(strWhere.Substring(4))
                ' A DataRow can belong to only one table, so each selected row's values are copied
                ' into a new row of a separate table.
                r = htsC20Meisai.M_HtsC20Meisai.NewRow
                r.ItemArray = htsC20MeisaiRecord.ItemArray
                htsC20Meisai.M_HtsC20Meisai.Rows.Add(r)
            Next

            ' Merge combines the filtered detail rows, client, basic and office information and
            ' the print settings into the single data set passed to the report.
            ds.Merge(htsC20Meisai)
            ds.Merge(cmmKomonsakiJimushoCdData)
            ds.Merge(basicInfoData)
            ds.Merge(jigyoshoInfoData)
            ds.Merge(chihoPrintSetData.HtsChihoBasicInfoData)
            printData = New PrintShijiDataInfo()

            printData.Add(m_HtsNofuShityoEdit, ds, Nothing)

            ' The base form starts the report from the registered entries.
            MyBase.ReportStartCallingAuto(printData)


        Catch ex As Exception
            ' Unlike the other handlers, this one passes the exception to the error message.
            UIUtil.ShowErrorMessage("F9押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)

        End Try
    End Sub

    ''' <summary>
    ''' F12押下時処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmHtsShinkokushoChihoCx20x03Output_F12KeyDown() Handles MyBase.F12KeyDown

        Try
            ' Closing raises FormClosing, which saves the settings.
            Me.Close()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("F12押下時の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try

    End Sub

    ''' <summary>
    ''' SF12押下時処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmHtsShinkokushoChihoCx20x03Output_SF12KeyDown() Handles MyBase.SF12KeyDown

        Try
            ' Closes all open forms, which also raises this form's FormClosing save.
            FormController.Instance.AllClose()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面を閉じる時の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub


    ''' <summary>
    ''' 印刷対象リストの設定
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetReportList()
        ' Loads the report list for the single report name used by this form.
        Me.GetReportList(New String() {"HtsNofuShityo"})
    End Sub

    ''' <summary>
    ''' 部数入力
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetCaptionBusu()

        ' Only the Etc1 input, captioned as the copy count, is shown; the other output inputs of
        ' the base form are hidden.
        Me.Etc1Visible = True
        Me.Etc1Caption = "部数"
        Me.TeishutsuVisible = False
        Me.JumenVisible = False
        Me.Etc2Visible = False
        Me.HikaeVisible = False
        Me.JimushoHikaeVisible = False

    End Sub

    ''' <summary>
    ''' データのセット
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetData()
        ' The flag makes any GetData call during loading return at once, so option changes made
        ' while loading do not write back into the settings row.
        isSettingData = True
        SetDataChihoPrintSet()
        isSettingData = False
    End Sub

    ''' <summary>
    ''' 地方税納付書印刷設定情報の設定
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetDataChihoPrintSet()
        ' With no saved row, the options keep their designer defaults.
        If chihoPrintSetData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo.Count <> 0 Then

            Dim row As HtsChihoBasicInfoData.M_HtsChihoBasicInfoRow
            row = chihoPrintSetData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo(0)

            ' Form code "0" selects A4 and "1" selects perforated A4; any other value falls back
            ' to A4.
            If row.NofuFormKbn = "0" Then
                Me.optA4.Checked = True
                Me.optA4Mishin.Checked = False
            ElseIf row.NofuFormKbn = "1" Then
                Me.optA4.Checked = False
                Me.optA4Mishin.Checked = True
            Else
                Me.optA4.Checked = True
                Me.optA4Mishin.Checked = False
            End If


            ' Address codes "0" to "3" each select one of the four options in that order; an
            ' unknown code falls back to code "0".
            If row.NofuAddressKbn = "0" Then
                Me.optHonshaNozeichi.Checked = True
                Me.optHonshaJigyosho.Checked = False
                Me.optShisha.Checked = False
                Me.optShishaHonsha.Checked = False
            ElseIf row.NofuAddressKbn = "1" Then
                Me.optHonshaNozeichi.Checked = False
                Me.optHonshaJigyosho.Checked = True
                Me.optShisha.Checked = False
                Me.optShishaHonsha.Checked = False
            ElseIf row.NofuAddressKbn = "2" Then
                Me.optHonshaNozeichi.Checked = False
                Me.optHonshaJigyosho.Checked = False
                Me.optShisha.Checked = True
                Me.optShishaHonsha.Checked = False
            ElseIf row.NofuAddressKbn = "3" Then
                Me.optHonshaNozeichi.Checked = False
                Me.optHonshaJigyosho.Checked = False
                Me.optShisha.Checked = False
                Me.optShishaHonsha.Checked = True
            Else
                Me.optHonshaNozeichi.Checked = True
                Me.optHonshaJigyosho.Checked = False
                Me.optShisha.Checked = False
                Me.optShishaHonsha.Checked = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' データの取得
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub GetData()
        ' Skipped while SetData is filling the options.
        If isSettingData Then
            Exit Sub
        End If

        GetDataChihoPrintSet()
    End Sub

    ''' <summary>
    ''' 地方税納付書印刷設定情報の設定
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub GetDataChihoPrintSet()
        Dim row As HtsChihoBasicInfoData.M_HtsChihoBasicInfoRow
        ' With no saved row yet, a new one is created and keyed by the current office ID and
        ' internal ID from the user context.
        If chihoPrintSetData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo.Count = 0 Then
            row = chihoPrintSetData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo.NewM_HtsChihoBasicInfoRow
            row.JimushoID = Me.UserContext.JimushoID
            row.NaibuID = Me.UserContext.Komonsaki.NaibuID
        Else
            row = chihoPrintSetData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo(0)
        End If

        With row

            ' If neither option in a group is checked, the row keeps its previous value; a new row
            ' leaves that field unset.
            If optA4.Checked Then
                .NofuFormKbn = "0"
            ElseIf optA4Mishin.Checked Then
                .NofuFormKbn = "1"
            End If
            If optHonshaNozeichi.Checked Then
                .NofuAddressKbn = "0"
            ElseIf optHonshaJigyosho.Checked Then
                .NofuAddressKbn = "1"
            ElseIf optShisha.Checked Then
                .NofuAddressKbn = "2"
            ElseIf optShishaHonsha.Checked Then
                .NofuAddressKbn = "3"
            End If
        End With

        ' The new row is added only after its fields are filled; an existing row was edited in
        ' place.
        If chihoPrintSetData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo.Count = 0 Then
            chihoPrintSetData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo.AddM_HtsChihoBasicInfoRow(row)
        End If
    End Sub

    ''' <summary>
    ''' ファンクションキーの設定
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub InitFunctionButton()

        ' F6 opens the municipality selection, F9 starts output, F12 closes this form and SF12
        ' closes all forms; the enabled flags and captions decide which keys the user sees.
        Me.uclFunction.F1Enabled = True
        Me.uclFunction.F1KeyText = "ヘルプ"
        Me.uclFunction.F2Enabled = True
        Me.uclFunction.F2KeyText = "部数加算"
        Me.uclFunction.F3Enabled = True
        Me.uclFunction.F3KeyText = "部数ｸﾘｱ"
        Me.uclFunction.F4Enabled = False
        Me.uclFunction.F4KeyText = ""
        Me.uclFunction.F5Enabled = True
        Me.uclFunction.F5KeyText = "プリンタ"
        Me.uclFunction.F6Enabled = True
        Me.uclFunction.F6KeyText = "市町村"
        Me.uclFunction.F7Enabled = False
        Me.uclFunction.F7KeyText = ""
        Me.uclFunction.F8Enabled = True
        Me.uclFunction.F8KeyText = "位置調整"
        Me.uclFunction.F9Enabled = True
        Me.uclFunction.F9KeyText = "出力開始"
        Me.uclFunction.F10Enabled = False
        Me.uclFunction.F10KeyText = ""
        Me.uclFunction.F11Enabled = False
        Me.uclFunction.F11KeyText = ""
        Me.uclFunction.F12Enabled = True
        Me.uclFunction.F12KeyText = "終了"
        Me.uclFunction.SF1Enabled = True
        Me.uclFunction.SF1KeyText = "項目ﾍﾙﾌﾟ"
        Me.uclFunction.SF2Enabled = False
        Me.uclFunction.SF2KeyText = ""
        Me.uclFunction.SF3Enabled = False
        Me.uclFunction.SF3KeyText = ""
        Me.uclFunction.SF4Enabled = False
        Me.uclFunction.SF4KeyText = ""
        Me.uclFunction.SF5Enabled = False
        Me.uclFunction.SF5KeyText = ""
        Me.uclFunction.SF6Enabled = False
        Me.uclFunction.SF6KeyText = ""
        Me.uclFunction.SF7Enabled = False
        Me.uclFunction.SF7KeyText = ""
        Me.uclFunction.SF8Enabled = False
        Me.uclFunction.SF8KeyText = ""
        Me.uclFunction.SF9Enabled = False
        Me.uclFunction.SF9KeyText = ""
        Me.uclFunction.SF10Enabled = False
        Me.uclFunction.SF10KeyText = ""
        Me.uclFunction.SF11Enabled = False
        Me.uclFunction.SF11KeyText = ""
        Me.uclFunction.SF12Enabled = True
        Me.uclFunction.SF12KeyText = "全終了"

        '余計な日本語入力をさせないため
        Me.ReportListSheet.ImeMode = ImeMode.Disable

    End Sub

End Class

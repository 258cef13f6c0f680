' Runs a print-instruction screen for a prefectural tax report. It loads saved local-tax print
' settings into the paper-form and address option buttons, then fills a two-column sheet with
' prefecture codes and names. F6 replaces those rows with the selection returned through
' DataHolder. F9 copies the options back into the settings and saves them, then builds one DataSet
' from the prefecture rows matching the sheet's codes plus client, basic and office data, and
' starts the report. chihoPrintSetData is shared by all of these: it is loaded in Load, updated by
' GetData, and saved on F9 and on closing, while isSettingData keeps GetData idle during SetData.
Imports System.Data
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.FwkException
Imports Jalnorex.Pap05.Framework.Report.Engine
Imports Jalnorex.Pap05.Common.Data2025
Imports Jalnorex.Pap05.Common.UI2025
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025
Imports Jalnorex.Pap05.Framework.Library.Attribute

<ClassVersion("11.4.0")> _
Partial Public Class frmHtsYoteiNofushoDofukenKakuteiOutput
    Inherits frmFwkPrintShijiBase

    ''' <summary>帳表リストに合わせてクラス変数を変更</summary>
    Const m_HtsYoteiNofuDofukenEdit As String = "HtsYoteiNofuDofukenEdit"

    ' データセット値設定中
    Protected isSettingData As Boolean = False

    '地方税関連データ
    Private chihoPrintSetData As HtsChihoPrintSetData

    Public Sub New()
        MyBase.New()
        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

    End Sub


    '----------------------------------------------------------------------
    ' メソッド    ：Load
    ' 機能        ：フォームのロードイベント
    ' 補足        ：
    '----------------------------------------------------------------------
    Private Sub frmHtsYoteiNofushoDofukenKakuteiOutput_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Order matters here: chihoPrintSetData must be fetched before SetData, because
        ' SetDataChihoPrintSet reads its table. Any exception in this block shows one generic
        ' message, and every step after the failing one is skipped.
        Try
            Dim chihoPrintSetLogic As New HtsChihoPrintSetBusinessLogicGW
            chihoPrintSetData = chihoPrintSetLogic.GetData(UserContext)

            '地方税関連データの設定
            SetData()

            '地方税用の設定
            optFormPrint.Checked = True
            InitFunctionButton()
            SetReportList()
            SetCaptionBusu()

            '----------事業識別区分：出力対象表示処理----------

            '地方税データ検索
            Dim hts3000OutputLogic As New HtsShinkokushoYoteiOutputBusinessLogicGW
            ' This second fetch supplies the basic info, which holds the classification value, and
            ' both prefecture tables used to fill the sheet.
            Dim Hts3000OutputResultData As HtsShinkokushoYoteiOutputResultData = hts3000OutputLogic.GetData(UserContext)

            '対象表示用データ作成
            Dim strJigyoYoshiki As String = Hts3000OutputResultData.HtsBasicInfoData.M_HtsBasicInfo(0).JigyoYoshikiKbn
            Dim getHtsDataRow As HtsYoteiDofukenData = Hts3000OutputResultData.HtsYoteiDofukenData
            Dim getHtsSono2DataRow As HtsYoteiDofukenSono2Data = Hts3000OutputResultData.HtsYoteiDofukenSono2Data

            '事業識別区分に応じて検索を実行
            Select Case strJigyoYoshiki
                Case "1"
                    shtTodohuken.MaxRows = getHtsSono2DataRow.M_HtsYoteiDofukenSono2.Rows.Count
                Case Else
                    shtTodohuken.MaxRows = getHtsDataRow.M_HtsYoteiDofuken.Rows.Count
            End Select

            ' When MaxRows is 0 the range is 0 To -1, so the body never runs.
            For intIdx As Integer = 0 To shtTodohuken.MaxRows - 1
                Select Case strJigyoYoshiki
                    Case "1"
                        ' Column 0 holds the code and column 1 the name; F9 reads only column 0 to
                        ' build its row filter.
                        shtTodohuken(0, intIdx).Text = getHtsSono2DataRow.M_HtsYoteiDofukenSono2(intIdx).TodofukenCode
                        shtTodohuken(1, intIdx).Text = getHtsSono2DataRow.M_HtsYoteiDofukenSono2(intIdx).TodofukenName
                    Case Else
                        shtTodohuken(0, intIdx).Text = getHtsDataRow.M_HtsYoteiDofuken(intIdx).TodofukenCode
                        shtTodohuken(1, intIdx).Text = getHtsDataRow.M_HtsYoteiDofuken(intIdx).TodofukenName
                End Select

            Next

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面を開く時の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    '----------------------------------------------------------------------
    ' メソッド    ：Closing
    ' 機能        ：フォームのクロージングイベント
    ' 補足        ：
    '----------------------------------------------------------------------
    Private Sub frmHtsYoteiNofushoDofukenKakuteiOutput_Closing(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.FormClosing
        ' GetData copies the current option buttons into chihoPrintSetData before it is saved, so
        ' the choices persist even when the form is closed without printing.
        Try
            '情報をＤＢに保存
            GetData()
            Dim chihoPrintSetLogic As New HtsChihoPrintSetBusinessLogicGW
            chihoPrintSetLogic.SetData(UserContext, chihoPrintSetData)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面を閉じる時の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' F6キー押下メソッドの終了
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmHtsYoteiNofushoDofukenKakuteiOutput_F6KeyDown() Handles MyBase.F6KeyDown
        Try
            ' DataHolder is passed to the dialog and read back afterwards as an
            ' HtsReportDataHolder. A cast failure ends in the catch below.
            FormController.Instance.ShowDialog(New frmHtsShinkokushoYoteiDofukenSelect, Me, DataHolder)

            '都道府県データ保持用
            Dim dofuken As ArrayList = New ArrayList

            ' If DataHolder or its SelectMeisaiList is Nothing, the rows filled at Load are left
            ' as they were.
            If Not IsNothing(DataHolder) Then
                dofuken = CType(DataHolder, HtsReportDataHolder).SelectMeisaiList

                If Not IsNothing(dofuken) Then
                    ' An empty list sets MaxRows to 0, and F9 then refuses to print with its
                    ' prefecture-choice message.
                    shtTodohuken.MaxRows = dofuken.Count
                    For intIdx As Integer = 0 To dofuken.Count - 1
                        shtTodohuken(0, intIdx).Text = ((CType(dofuken.Item(intIdx), HtsReportDataHolder.rowStatus)).TodofukenCode)
                        shtTodohuken(1, intIdx).Text = ((CType(dofuken.Item(intIdx), HtsReportDataHolder.rowStatus)).TodofukenName)
                    Next
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("ファンクションキー押下時の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' F9キー押下メソッドの終了
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmHtsYoteiNofushoDofukenKakuteiOutput_F9KeyDown() Handles MyBase.F9KeyDown
        Dim printShijiData As PrintShijiDataInfo

        '法人道府県民税申告書――専用のデータを検索
        Dim newRow As DataRow
        Dim newRowSono2 As DataRow
        Dim getHtsData As HtsYoteiDofukenData
        Dim getHtsSono2Data As HtsYoteiDofukenSono2Data
        Dim getHtsDataRow As HtsYoteiDofukenData.M_HtsYoteiDofukenRow()
        Dim getHtsSono2DataRow As HtsYoteiDofukenSono2Data.M_HtsYoteiDofukenSono2Row()
        Dim srcHtsData As HtsYoteiDofukenData
        Dim srcHtsSono2Data As HtsYoteiDofukenSono2Data
        Dim komonsakiInfoData As CmmKomonsakiInfoData
        Dim basicInfoData As HtsBasicInfoData
        Dim jigyoshoInfoData As HtsJigyoshoInfoData
        Dim strGetData As String

        Try
            getHtsData = New HtsYoteiDofukenData
            getHtsSono2Data = New HtsYoteiDofukenSono2Data

            ' This guard returns before anything is saved or queried. With rows present, the
            ' settings are saved next, ahead of the data gathering, so they persist even if the
            ' report steps below fail.
            If shtTodohuken.MaxRows <= 0 Then
                ShowMessageBox(UserContext, "Hts_Con_TodofukenChoice", MessageBoxButtons.OK, MessageBoxIcon.Error, False)
                Return
            End If

            '編集前情報に現在の入力情報を保持
            GetData()

            '地方税パラメータ保存
            Dim chihoPrintSetLogic As New HtsChihoPrintSetBusinessLogicGW
            chihoPrintSetLogic.SetData(UserContext, chihoPrintSetData)

            '都道府県UNION
            For intIdx As Integer = 0 To shtTodohuken.MaxRows - 1
                strGetData = strGetData + " or TodofukenCode = '" + shtTodohuken(0, intIdx).Text + "'"
            Next

            ' mSet collects every table the report needs, merged in by table name.
            Dim mSet As New DataSet()

            ' When DataHolder is set, its tables are used as the source. Otherwise a fresh query
            ' supplies the same five datasets.
            If Not IsNothing(DataHolder) Then
                srcHtsData = CType(DataHolder, HtsReportDataHolder).HtsYoteiDofukenData
                srcHtsSono2Data = CType(DataHolder, HtsReportDataHolder).HtsYoteiDofukenSono2Data
                komonsakiInfoData = CType(DataHolder, HtsReportDataHolder).CmmKomonsakiInfoData
                basicInfoData = CType(DataHolder, HtsReportDataHolder).HtsBasicInfoData
                jigyoshoInfoData = CType(DataHolder, HtsReportDataHolder).HtsJigyoshoInfoData
            Else
                '法人税申告書データ取得
                Dim htsFormLogic As New HtsYoteiNofushoDofukenKakuteiOutputBusinessLogicGW
                Dim htsData As HtsYoteiNofushoDofukenKakuteiOutputResultData = htsFormLogic.GetData(UserContext)

                srcHtsData = htsData.HtsYoteiDofukenData
                srcHtsSono2Data = htsData.HtsYoteiDofukenSono2Data
                komonsakiInfoData = htsData.CmmKomonsakiInfoData
                basicInfoData = htsData.HtsBasicInfoData
                jigyoshoInfoData = htsData.HtsJigyoshoInfoData
            End If

            'データ取得
            getHtsDataRow = srcHtsData.M_HtsYoteiDofuken.Select(strGetData.Substring(4))
            For intIdx As Integer = 0 To getHtsDataRow.Length - 1
                newRow = getHtsData.M_HtsYoteiDofuken.NewRow()
                newRow.ItemArray = getHtsDataRow(intIdx).ItemArray
                getHtsData.M_HtsYoteiDofuken.Rows.Add(newRow)
            Next

            ' The Sono2 table is filtered with the same expression, whatever the classification
            ' value, so the report receives both tables. Either table may end up empty.
            getHtsSono2DataRow = srcHtsSono2Data.M_HtsYoteiDofukenSono2.Select(strGetData.Substring(4))
            For intIdx As Integer = 0 To getHtsSono2DataRow.Length - 1
                newRowSono2 = getHtsSono2Data.M_HtsYoteiDofukenSono2.NewRow()
                newRowSono2.ItemArray = getHtsSono2DataRow(intIdx).ItemArray
                getHtsSono2Data.M_HtsYoteiDofukenSono2.Rows.Add(newRowSono2)
            Next

            'マスタ検索結果をDataSetに追加
            mSet.Merge(getHtsData)
            ' Both filtered tables, the client, basic and office info, and the local-tax settings
            ' all go into one DataSet.
            mSet.Merge(getHtsSono2Data)
            mSet.Merge(komonsakiInfoData)
            mSet.Merge(basicInfoData)
            mSet.Merge(jigyoshoInfoData)

            '地方税パラメータの設定値
            mSet.Merge(chihoPrintSetData.HtsChihoBasicInfoData)

            '帳表マスタデータをセット
            printShijiData = New PrintShijiDataInfo
            ' The DataSet is registered under the m_HtsYoteiNofuDofukenEdit report key, with
            ' Nothing as the third argument.
            printShijiData.Add(m_HtsYoteiNofuDofukenEdit, mSet, Nothing)

            ReportStartCallingAuto(printShijiData)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("F9押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' F12キー押下メソッドの終了
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmHtsYoteiNofushoDofukenKakuteiOutput_F12KeyDown() Handles MyBase.F12KeyDown
        Try
            '終了
            Me.Close()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("F12押下時の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' SF12キー押下メソッドの終了
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmHtsYoteiNofushoDofukenKakuteiOutput_SF12KeyDown() Handles MyBase.SF12KeyDown
        Try
            '全画面終了
            FormController.Instance.AllClose()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面を閉じる時の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub


    ''' <summary>
    ''' 地方税の帳表リストを取得して設定するメソッド
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetReportList()

        ' The list is fetched with the key "HtsYoteiNofuDofuken", while F9 registers its data
        ' under the longer key held in m_HtsYoteiNofuDofukenEdit.
        GetReportList("HtsYoteiNofuDofuken")

    End Sub

    ''' <summary>
    ''' 部数キャプションを設定するメソッド
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetCaptionBusu()
        ' Only the Etc1 count column is shown, captioned as copies; the other count columns are
        ' hidden.
        Etc1Visible = True
        Etc1Caption = "部数"
        TeishutsuVisible = False
        JumenVisible = False
        Etc2Visible = False
        HikaeVisible = False
        JimushoHikaeVisible = False
    End Sub

    ''' <summary>
    ''' データの設定
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetData()
        ' While this flag is True, any GetData call returns early. This keeps partly changed
        ' option buttons from being copied back into the settings while they are being set.
        isSettingData = True

        '地方税用の設定
        SetDataChihoPrintSet()


        isSettingData = False
        Return
    End Sub

    ''' <summary>
    ''' データの設定
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetDataChihoPrintSet()

        ' With no saved row, the option buttons keep their designer defaults. GetDataChihoPrintSet
        ' creates the row the first time settings are read back.
        If 0 = chihoPrintSetData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo.Count() Then
            '初回を考慮
        Else
            Dim hcbRow As HtsChihoBasicInfoData.M_HtsChihoBasicInfoRow = chihoPrintSetData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo(0)

            ' "0" maps to A4 and "1" to A4Mishin, and any other value falls back to A4. Both
            ' buttons are set explicitly in every branch.
            If "0" = hcbRow.NofuFormKbn Then
                optA4.Checked = True
                optA4Mishin.Checked = False
            ElseIf "1" = hcbRow.NofuFormKbn Then
                optA4.Checked = False
                optA4Mishin.Checked = True
            Else
                optA4.Checked = True
                optA4Mishin.Checked = False
            End If

            ' "0" through "3" each check exactly one of the four address options, and any other
            ' value is treated like "0".
            If "0" = hcbRow.NofuAddressKbn Then
                optHonshaNozeichi.Checked = True
                optHonshaJigyosho.Checked = False
                optShisha.Checked = False
                optShishaHonsha.Checked = False
            ElseIf "1" = hcbRow.NofuAddressKbn Then
                optHonshaNozeichi.Checked = False
                optHonshaJigyosho.Checked = True
                optShisha.Checked = False
                optShishaHonsha.Checked = False
            ElseIf "2" = hcbRow.NofuAddressKbn Then
                optHonshaNozeichi.Checked = False
                optHonshaJigyosho.Checked = False
                optShisha.Checked = True
                optShishaHonsha.Checked = False
            ElseIf "3" = hcbRow.NofuAddressKbn Then
                optHonshaNozeichi.Checked = False
                optHonshaJigyosho.Checked = False
                optShisha.Checked = False
                optShishaHonsha.Checked = True
            Else
                optHonshaNozeichi.Checked = True
                optHonshaJigyosho.Checked = False
                optShisha.Checked = False
                optShishaHonsha.Checked = False
            End If
        End If
    End Sub


    ''' <summary>
    ''' データの設定
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub GetData()
        ' This check skips the read-back while SetData is filling the controls.
        If isSettingData = True Then
            Return
        End If

        '地方税データ取得
        GetDataChihoPrintSet()

        Return
    End Sub

    ''' <summary>
    ''' データの取得
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub GetDataChihoPrintSet()

        'データがない場合は作成
        Dim hbcRow As HtsChihoBasicInfoData.M_HtsChihoBasicInfoRow
        ' On first use a new row is built with the office and internal IDs from UserContext. The
        ' row is not added to the table until its fields are filled.
        If 0 = chihoPrintSetData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo.Count() Then
            hbcRow = chihoPrintSetData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo.NewM_HtsChihoBasicInfoRow()
            hbcRow.JimushoID = UserContext.JimushoID
            hbcRow.NaibuID = UserContext.Komonsaki.NaibuID
        Else
            hbcRow = chihoPrintSetData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo(0)
        End If

        With hbcRow

            ' If neither button is checked, NofuFormKbn is left as it was. The mapping mirrors
            ' SetDataChihoPrintSet, so a saved "1" shows as A4Mishin and is written back as "1".
            If optA4.Checked = True Then
                .NofuFormKbn = "0"
            ElseIf optA4Mishin.Checked = True Then
                .NofuFormKbn = "1"
            End If

            ' The four address options write "0" to "3", in the same order SetDataChihoPrintSet
            ' reads them.
            If optHonshaNozeichi.Checked = True Then
                .NofuAddressKbn = "0"
            ElseIf optHonshaJigyosho.Checked = True Then
                .NofuAddressKbn = "1"
            ElseIf optShisha.Checked = True Then
                .NofuAddressKbn = "2"
            ElseIf optShishaHonsha.Checked = True Then
                .NofuAddressKbn = "3"
            End If
        End With

        'データがない場合は作成
        If 0 = chihoPrintSetData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo.Count() Then
            ' The count is still 0 here because the new row has not been added yet. Adding it
            ' gives the table the single row that later reads take at index 0.
            chihoPrintSetData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo.AddM_HtsChihoBasicInfoRow(hbcRow)
        End If

        Return
    End Sub

    ''' <summary>
    ''' ファンクションボタンの設定
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub InitFunctionButton()
        ' Only F1, F2, F3, F5, F6, F8, F9, F12, SF1 and SF12 are enabled and labelled; every other
        ' key is disabled with blank text. Of these, this form handles F6, F9, F12 and SF12.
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
        Me.uclFunction.F6KeyText = "都道府県"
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

        ' IME input is disabled on the report list sheet.
        ReportListSheet.ImeMode = Windows.Forms.ImeMode.Disable
    End Sub

End Class

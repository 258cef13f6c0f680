' Lets the user pick municipalities and paper and address settings, then sends a per-municipality
' report to the report engine. Load fetches the local-tax print settings into chihoPrintSetData,
' copies their form and address codes onto the option buttons, and fills the municipality grid
' from the output result data. F6 replaces the grid with the list a selection dialog leaves in
' DataHolder. F9 and form closing both read the option buttons back into chihoPrintSetData and
' save it through the gateway. F9 then filters the result rows to the grid's codes, merges them
' with the related datasets and starts the report.
Imports System.Data
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.Report.Engine
Imports Jalnorex.Pap05.Hts.Data2025

Public Class frmHtsYoteiNofushoShichosonOutput
#Region "定数"
    ''' <summary>
    ''' HtsYoteiNofuShityoEdit
    ''' </summary>
    ''' <remarks></remarks>
    Private Const m_HtsYoteiNofuShityoEdit As String = "HtsYoteiNofuShityoEdit"
#End Region

#Region "フォームデータ"
    ''' <summary>
    ''' データ設定中フラグ
    ''' </summary>
    ''' <remarks></remarks>
    Protected isSettingData As Boolean = False

#End Region

#Region "他画面で受渡す時に配列する対象情報"

    ''' <summary>
    ''' 地方税印刷設定データ
    ''' </summary>
    ''' <remarks></remarks>
    Private chihoPrintSetData As HtsChihoPrintSetData

#End Region

#Region "初期処理"

    Public Sub New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。

    End Sub

#End Region

#Region "フォームイベント"

    ''' <summary>
    ''' 画面を開く時の処理。
    ''' </summary>
    ''' <param name="sender">イベントソース</param>
    ''' <param name="e">イベントパラメータ</param>
    ''' <remarks></remarks>
    Private Sub frmHtsYoteiNofushoShichosonOutput_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles MyBase.Load
        Try
            '地方税印刷設定データの取得
            Dim bl As New Hts.UI.ServiceGateway2025.HtsChihoPrintSetBusinessLogicGW()
            ' Loaded before SetData, which reads M_HtsChihoBasicInfo from it; the same object is
            ' later updated by GetData and written back on F9 and on closing.
            Me.chihoPrintSetData = bl.GetData(Me.UserContext)
            'データ設定     
            SetData()

            ' Set after SetData, which never touches optFormPrint, so this choice does not depend
            ' on the saved codes.
            Me.optFormPrint.Checked = True
            '********************************
            'ファンクションボタン制御
            '********************************
            '初期表示時処理
            InitFunctionButton()

            '**********************************
            '帳票一覧シートの制御
            '**********************************
            SetReportList()

            '**********************************
            'グリッドキャプション変更
            '**********************************
            SetCaptionBusu()

            'Sheetに部数を表示
            Dim blShinkokushoResult As New Hts.UI.ServiceGateway2025.HtsShinkokushoYoteiOutputBusinessLogicGW
            Dim dsShinkokushoResult As HtsShinkokushoYoteiOutputResultData = blShinkokushoResult.GetData(Me.UserContext)
            Dim dtResult As HtsC20x03Data = dsShinkokushoResult.HtsC20x03xData

            ' The grid gets one row per result row; columns 0 to 2 hold municipality code,
            ' prefecture name and municipality name, and column 0 is what F9 later filters on.
            Me.shtShichoson.MaxRows = dtResult.M_HtsC20x03.Rows.Count
            For i As Integer = 0 To Me.shtShichoson.MaxRows - 1
                Me.shtShichoson(0, i).Text = dtResult.M_HtsC20x03(i).ShikuchosonCode
                Me.shtShichoson(1, i).Text = dtResult.M_HtsC20x03(i).TodofukenName
                Me.shtShichoson(2, i).Text = dtResult.M_HtsC20x03(i).ShichosonName
            Next i

        Catch ex As Exception
            ' Any failure during loading, including a gateway error, only shows a message without
            ' the exception details; the form still opens with whatever was filled before the
            ' failure.
            Framework.UI.UIUtil.ShowErrorMessage("画面を開く時の処理でエラーが発生しました。", Windows.Forms.MessageBoxButtons.OK, Windows.Forms.MessageBoxIcon.Error, False)
        End Try

    End Sub

    ''' <summary>
    ''' 画面を閉じる時の処理。
    ''' </summary>
    ''' <param name="sender">イベントソース</param>
    ''' <param name="e">イベントパラメータ</param>
    ''' <remarks></remarks>
    Private Sub frmHtsYoteiNofushoShichosonOutput_Closing(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles MyBase.FormClosing
        ' Settings are saved on every close, including the one F12 triggers; an error here shows a
        ' message but does not cancel closing.
        Try
            'コントロールの値を退避
            GetData()

            '地方税印刷設定データの更新
            Dim bl As New Hts.UI.ServiceGateway2025.HtsChihoPrintSetBusinessLogicGW
            bl.SetData(Me.UserContext, chihoPrintSetData)

        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage("画面を閉じる時の処理でエラーが発生しました。", Windows.Forms.MessageBoxButtons.OK, Windows.Forms.MessageBoxIcon.Error, False)
        End Try

    End Sub

    ''' <summary>
    ''' F6押下時の処理。
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmHtsYoteiNofushoShichosonOutput_F6KeyDown() Handles Me.F6KeyDown
        Try
            ' Modal call; once the dialog returns, the code below reads the selection from
            ' DataHolder.
            Framework.UI.FormController.Instance.ShowDialog(New frmHtsShinkokushoChihoCx20x03Select(), Me, Me.DataHolder)

            Dim ArrrowState As ArrayList
            Dim realKensu As Boolean

            ArrrowState = New ArrayList
            realKensu = False
            ' If DataHolder or its SelectMeisaiList is Nothing, the grid keeps its current rows.
            If Not IsNothing(Me.DataHolder) Then
                ArrrowState = CType(DataHolder, HtsReportDataHolder).SelectMeisaiList
                If IsNothing(ArrrowState) Then
                    Exit Sub
                End If

                ' An empty list sets MaxRows to 0, which F9 then rejects with the
                ' Hts_Con_ShichosonChoice message.
                Me.shtShichoson.MaxRows = ArrrowState.Count
                For i As Integer = 0 To ArrrowState.Count - 1
                    '- 市町村コード
                    Me.shtShichoson(0, i).Text = CType(ArrrowState(i), HtsReportDataHolder.rowStatusShichoson).ShikuchosonCode
                    '- 都道府県名
                    Me.shtShichoson(1, i).Text = CType(ArrrowState(i), HtsReportDataHolder.rowStatusShichoson).TodofukenName
                    '- 市町村名
                    Me.shtShichoson(2, i).Text = CType(ArrrowState(i), HtsReportDataHolder.rowStatusShichoson).ShichosonName
                Next
            End If

        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage("ファンクションキー押下時の処理でエラーが発生しました。", Windows.Forms.MessageBoxButtons.OK, Windows.Forms.MessageBoxIcon.Error, False)
        End Try

    End Sub

    ''' <summary>
    ''' F9押下時の処理。
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmHtsYoteiNofushoShichosonOutput_F9KeyDown() Handles Me.F9KeyDown
        Try
            Dim jumin As HtsC20x03Data = New HtsC20x03Data()

            '選択情報なしの場合は処理終了
            If Me.shtShichoson.MaxRows <= 0 Then
                ' This check must come before the filter is built: with no rows strWhereKakomi
                ' stays empty and Substring(4) below would throw.
                mdlCommon.ShowMessageBox(Me.UserContext, "Hts_Con_ShichosonChoice", MessageBoxButtons.OK, MessageBoxIcon.Error, False)
                Return
            End If

            '-- 住民税（地方税）習性印刷設定 --'
            GetData()

            '地方税印刷設定データの更新
            Dim bl As New Hts.UI.ServiceGateway2025.HtsChihoPrintSetBusinessLogicGW
            ' Settings are saved before printing so the stored codes match the
            ' HtsChihoBasicInfoData merged into the report dataset below.
            bl.SetData(Me.UserContext, chihoPrintSetData)

            '0.発行処理条件WHEREを作成
            Dim strWhereKakomi As String = String.Empty
            ' Each grid code appends an "or" clause with single quotes doubled for DataTable
            ' filter syntax; for codes 01100 and 13101 the string becomes " or ShikuchosonCode =
            ' '01100' or ShikuchosonCode = '13101'", and Substring(4) below drops the leading " or
            ' ".
            For i As Integer = 0 To Me.shtShichoson.MaxRows - 1
                strWhereKakomi += " or ShikuchosonCode = '" & Replace(Me.shtShichoson(0, i).Text, "'", "''") & "'"
            Next

            Dim ds As New DataSet
            Dim shinkokushoResult As HtsC20x03Data
            Dim tempKomonsakiData As CmmKomonsakiInfoData
            Dim tempKihonData As HtsBasicInfoData
            Dim tempShinkokushoMeisai As HtsC20x03MeisaiData
            Dim tempJigyoshoData As HtsJigyoshoInfoData

            '1.各帳票に印字
            If Not IsNothing(Me.DataHolder) Then
                ' When DataHolder is set, the data cached there is used as is; otherwise the whole
                ' result is fetched again from the gateway.
                shinkokushoResult = CType(DataHolder, HtsReportDataHolder).HtsC20x03xData
                tempKomonsakiData = CType(DataHolder, HtsReportDataHolder).CmmKomonsakiInfoData
                tempKihonData = CType(DataHolder, HtsReportDataHolder).HtsBasicInfoData
                tempShinkokushoMeisai = CType(DataHolder, HtsReportDataHolder).HtsC20x03xMeisaiData
                tempJigyoshoData = CType(DataHolder, HtsReportDataHolder).HtsJigyoshoInfoData
            Else
                Dim shinkokushoResultGW As New Hts.UI.ServiceGateway2025.HtsShinkokushoYoteiOutputBusinessLogicGW
                Dim dsShinkokushoResult As HtsShinkokushoYoteiOutputResultData = shinkokushoResultGW.GetData(Me.UserContext)
                shinkokushoResult = dsShinkokushoResult.HtsC20x03xData
                tempKomonsakiData = dsShinkokushoResult.CmmKomonsakiInfoData
                tempKihonData = dsShinkokushoResult.HtsBasicInfoData
                tempShinkokushoMeisai = dsShinkokushoResult.HtsC20x03xMeisaiData
                tempJigyoshoData = dsShinkokushoResult.HtsJigyoshoInfoData
            End If

            Dim dr As DataRow
            ' Select returns rows that still belong to shinkokushoResult, so each is copied by
            ' ItemArray into a new row of jumin's table, because a DataRow cannot be added to a
            ' second table. Duplicate grid codes still yield each matching row once, since Select
            ' tests each row once.
            Dim C2003RowData() As HtsC20x03Data.M_HtsC20x03Row = _
            CType(shinkokushoResult.M_HtsC20x03.Select(strWhereKakomi.Substring(4)), HtsC20x03Data.M_HtsC20x03Row())

            For i As Integer = 0 To C2003RowData.Length - 1
                dr = jumin.M_HtsC20x03.NewRow
                dr.ItemArray = C2003RowData(i).ItemArray
                jumin.M_HtsC20x03.Rows.Add(dr)
            Next
            ' Merge adds each table to ds by table name, so the report gets only the selected
            ' municipalities' rows plus the unfiltered related data.
            ds.Merge(jumin)

            ds.Merge(tempKomonsakiData)
            ds.Merge(tempKihonData)
            ds.Merge(tempShinkokushoMeisai)
            ds.Merge(tempJigyoshoData)
            ' Carries the NofuFormKbn and NofuAddressKbn codes just saved by GetData.
            ds.Merge(Me.chihoPrintSetData.HtsChihoBasicInfoData)

            '2.集めた書類の印刷
            Dim writer As New PrintShijiDataInfo
            '参考書類
            writer.Add(m_HtsYoteiNofuShityoEdit, ds, Nothing)
            ' Starts the report through the base form with the single entry keyed by
            ' m_HtsYoteiNofuShityoEdit.
            MyBase.ReportStartCallingAuto(writer)

        Catch ex As Exception
            ' Unlike the other handlers, this message also receives the exception.
            Framework.UI.UIUtil.ShowErrorMessage("F9押下時の処理でエラーが発生しました。", ex, Windows.Forms.MessageBoxButtons.OK, Windows.Forms.MessageBoxIcon.Error, False)
        End Try

    End Sub


    ''' <summary>
    ''' F12押下時の処理。
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmHtsYoteiNofushoShichosonOutput_F12KeyDown() Handles Me.F12KeyDown
        Try
            ' Close raises FormClosing, so the Closing handler saves the settings.
            Me.Close() '終了
        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage("F12押下時の処理でエラーが発生しました。", Windows.Forms.MessageBoxButtons.OK, Windows.Forms.MessageBoxIcon.Error, False)
        End Try

    End Sub

    ''' <summary>
    ''' SF12押下時の処理。
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmHtsYoteiNofushoShichosonOutput_SF12KeyDown() Handles Me.SF12KeyDown
        Try
            Framework.UI.FormController.Instance.AllClose()
        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage("画面を閉じる時の処理でエラーが発生しました。", Windows.Forms.MessageBoxButtons.OK, Windows.Forms.MessageBoxIcon.Error, False)
        End Try

    End Sub
#End Region

#Region "ファンクション・部数制御"

    ''' <summary>
    ''' 帳票一覧シート制御
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetReportList()

        '帳票一覧の制御
        Me.GetReportList(New String() {"HtsYoteiNofuShityo"})

    End Sub


    ''' <summary>
    ''' 部数グリッドキャプションの設定
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetCaptionBusu() '現在は部数（基本）のみ
        'Etc(部数)設定
        Etc1Visible = True
        ' Only the Etc1 column is shown, captioned as the copy count; the other count columns are
        ' hidden below.
        Etc1Caption = "部数"


        '提出部数なし
        Me.TeishutsuVisible = False
        Me.JumenVisible = False
        Me.Etc2Visible = False

        Me.HikaeVisible = False
        Me.JimushoHikaeVisible = False

    End Sub

#End Region

#Region "データ格納、保存処理関係"

#Region "データ設定"

    ''' <summary>
    ''' データ設定
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetData()
        ' The flag is raised for the whole call so that GetData ignores the option buttons while
        ' they are being set.
        Me.isSettingData = True

        '地方税印刷設定データ
        SetDataChihoPrintSet()

        Me.isSettingData = False
    End Sub

    ''' <summary>
    ''' 地方税印刷設定データの設定
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetDataChihoPrintSet()

        ' With no saved row, the option buttons keep their designer defaults; only the first row
        ' of M_HtsChihoBasicInfo is read.
        If Me.chihoPrintSetData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo.Count <> 0 Then

            Dim data As HtsChihoBasicInfoData.M_HtsChihoBasicInfoRow
            data = Me.chihoPrintSetData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo(0)

            ' NofuFormKbn "0" selects optA4 and "1" selects optA4Mishin; any other value falls
            ' back to optA4, the same as "0".
            If data.NofuFormKbn = "0" Then
                optA4.Checked = True
                optA4Mishin.Checked = False
            ElseIf data.NofuFormKbn = "1" Then
                optA4.Checked = False
                optA4Mishin.Checked = True
            Else
                optA4.Checked = True
                optA4Mishin.Checked = False
            End If

            ' NofuAddressKbn "0" to "3" maps to optHonshaNozeichi, optHonshaJigyosho, optShisha
            ' and optShishaHonsha in that order; any other value falls back to optHonshaNozeichi.
            If data.NofuAddressKbn = "0" Then
                optHonshaNozeichi.Checked = True
                optHonshaJigyosho.Checked = False
                optShisha.Checked = False
                optShishaHonsha.Checked = False
            ElseIf data.NofuAddressKbn = "1" Then
                optHonshaNozeichi.Checked = False
                optHonshaJigyosho.Checked = True
                optShisha.Checked = False
                optShishaHonsha.Checked = False
            ElseIf data.NofuAddressKbn = "2" Then
                optHonshaNozeichi.Checked = False
                optHonshaJigyosho.Checked = False
                optShisha.Checked = True
                optShishaHonsha.Checked = False
            ElseIf data.NofuAddressKbn = "3" Then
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

#End Region

#Region "データ取得"

    ''' <summary>
    ''' データ取得
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub GetData()
        ' Returns without reading when called during SetData.
        If (Me.isSettingData) Then
            Exit Sub
        End If

        '地方税印刷設定データ
        GetDataChihoPrintSet()

    End Sub

    ''' <summary>
    ''' 地方税印刷設定データの取得
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub GetDataChihoPrintSet()

        Dim data As HtsChihoBasicInfoData.M_HtsChihoBasicInfoRow
        ' With no saved row a new one is created, keyed by the user's JimushoID and the current
        ' Komonsaki's NaibuID, and it is added to the table only after its codes are filled at the
        ' end of this method.
        If Me.chihoPrintSetData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo.Count = 0 Then
            data = Me.chihoPrintSetData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo.NewM_HtsChihoBasicInfoRow
            data.JimushoID = Me.UserContext.JimushoID
            data.NaibuID = Me.UserContext.Komonsaki.NaibuID
        Else
            data = Me.chihoPrintSetData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo(0)
        End If

        With data
            ' If neither paper option is checked, NofuFormKbn keeps its current value, which for a
            ' new row is the row's initial value.
            If optA4.Checked = True Then
                .NofuFormKbn = "0"      'A4白紙
            ElseIf optA4Mishin.Checked = True Then
                .NofuFormKbn = "1"      'A4白紙（ミシン目入り）
            End If

            ' Likewise, with no address option checked NofuAddressKbn is left unchanged.
            If optHonshaNozeichi.Checked = True Then
                .NofuAddressKbn = "0"      '本社（法人税納税地）
            ElseIf optHonshaJigyosho.Checked = True Then
                .NofuAddressKbn = "1"     '本社（事業所情報）
            ElseIf optShisha.Checked = True Then
                .NofuAddressKbn = "2"     '支社
            ElseIf optShishaHonsha.Checked = True Then
                .NofuAddressKbn = "3"     '支社＋本社（事業所情報）
            End If

        End With

        ' Count is still 0 only when data is the row created above, so that row is added exactly
        ' once.
        If Me.chihoPrintSetData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo.Count = 0 Then
            Me.chihoPrintSetData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo.AddM_HtsChihoBasicInfoRow(data)
        End If

    End Sub

#End Region

#End Region

#Region "処理関連"

    ''' <summary>
    ''' ファンクションボタン初期設定
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub InitFunctionButton()

        '**********************************
        'ファンクション制御
        '**********************************
        'Ｆ１
        Me.uclFunction.F1Enabled = True
        ' Keys with empty text are the disabled ones; of the enabled keys, only F6, F9, F12 and
        ' SF12 have handlers in this class.
        Me.uclFunction.F1KeyText = "ヘルプ"

        'Ｆ２
        Me.uclFunction.F2Enabled = True
        Me.uclFunction.F2KeyText = "部数加算"
        'Ｆ３
        Me.uclFunction.F3Enabled = True
        Me.uclFunction.F3KeyText = "部数ｸﾘｱ"
        'Ｆ４
        Me.uclFunction.F4Enabled = False
        Me.uclFunction.F4KeyText = ""
        'Ｆ５
        Me.uclFunction.F5Enabled = True
        Me.uclFunction.F5KeyText = "プリンタ"
        'Ｆ６
        Me.uclFunction.F6Enabled = True
        Me.uclFunction.F6KeyText = "市町村"
        'Ｆ７
        Me.uclFunction.F7Enabled = False
        Me.uclFunction.F7KeyText = ""
        'Ｆ８
        Me.uclFunction.F8Enabled = True
        Me.uclFunction.F8KeyText = "位置調整"
        'Ｆ９
        Me.uclFunction.F9Enabled = True
        Me.uclFunction.F9KeyText = "出力開始"
        'Ｆ10
        Me.uclFunction.F10Enabled = False
        Me.uclFunction.F10KeyText = ""
        'Ｆ11
        Me.uclFunction.F11Enabled = False
        Me.uclFunction.F11KeyText = ""
        'Ｆ12
        Me.uclFunction.F12Enabled = True
        Me.uclFunction.F12KeyText = "終了"
        '★ｼﾌﾄＦｷｰ
        'ｼﾌﾄＦ１
        Me.uclFunction.SF1Enabled = True
        Me.uclFunction.SF1KeyText = "項目ﾍﾙﾌﾟ"
        'ｼﾌﾄＦ２
        Me.uclFunction.SF2Enabled = False
        Me.uclFunction.SF2KeyText = ""
        'ｼﾌﾄＦ３
        Me.uclFunction.SF3Enabled = False
        Me.uclFunction.SF3KeyText = ""
        'ｼﾌﾄＦ４
        Me.uclFunction.SF4Enabled = False
        Me.uclFunction.SF4KeyText = ""
        'ｼﾌﾄＦ５
        Me.uclFunction.SF5Enabled = False
        Me.uclFunction.SF5KeyText = ""
        'ｼﾌﾄＦ６
        Me.uclFunction.SF6Enabled = False
        Me.uclFunction.SF6KeyText = ""
        'ｼﾌﾄＦ７
        Me.uclFunction.SF7Enabled = False
        Me.uclFunction.SF7KeyText = ""
        'ｼﾌﾄＦ８
        Me.uclFunction.SF8Enabled = False
        Me.uclFunction.SF8KeyText = ""
        'ｼﾌﾄＦ９
        Me.uclFunction.SF9Enabled = False
        Me.uclFunction.SF9KeyText = ""
        'ｼﾌﾄＦ１０
        Me.uclFunction.SF10Enabled = False
        Me.uclFunction.SF10KeyText = ""
        'ｼﾌﾄＦ１１
        Me.uclFunction.SF11Enabled = False
        Me.uclFunction.SF11KeyText = ""
        'ｼﾌﾄＦ１２
        Me.uclFunction.SF12Enabled = True
        Me.uclFunction.SF12KeyText = "全終了"

        'IME制御
        Me.ReportListSheet.ImeMode = Windows.Forms.ImeMode.Disable

    End Sub

#End Region

End Class

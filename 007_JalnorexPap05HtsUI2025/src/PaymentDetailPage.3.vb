' Edits land rent paid and land rent received for each business type. Each list has ten lines, and
' there are three totals, all on one tree page. SetData copies the rows that match the current
' JigyoYoshikiKbn from the shared input data into the controls, and GetData writes the controls
' back under that same key. So nowJigyoYoshikiKbn.editRow must still name the type on screen
' whenever GetData runs. The combo handler saves the old type, switches editRow, then fills the
' new one. PageBeforeSelect checks the contract periods and saves before the page is left, and
' each line control is looked up by name through an indexed property.
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Hts.Data2025

Partial Public Class frmHtsC06x05x05
    Inherits frmHtsTreePageBase

#Region " コントロール "
#End Region

#Region " 宣言 "

#End Region

#Region " 入力データの取得 "
    Private ReadOnly Property ShinkokushoInputData() As HtsShinkokushoInputData
        Get
            ' CType throws InvalidCastException if HtsData holds another type, so every caller
            ' here relies on the page being bound to shinkoku input data.
            Return CType(Me.HtsData, HtsShinkokushoInputData)
        End Get
    End Property
#End Region

#Region " PageCheck "
    ''' <summary>
    ''' 画面チェック
    ''' </summary>
    ''' <returns>True：エラー,False:正常</returns>
    Protected Overrides Function PageCheck() As Boolean

        ' The base checks run first, and their error stops the page checks here, so only one error
        ' message is shown at a time.
        If MyBase.PageCheck() Then
            Return True
        End If
        Dim i As Integer

        Dim fwkMessageInfoDta As New MessageInfoData
        Dim fwkMessageInfoGWLogic As New Framework.UI.ServiceGateway.FwkMessageInfoLogicGW
        Dim ErrFlg As Boolean = False


        '一覧チェック
        fwkMessageInfoDta = fwkMessageInfoGWLogic.GetMessageInfo(Me.UserContext, "Hts_Err_KeiyakuRange", "", "", "", "", "", "")

        ' Error marks from an earlier check are cleared on all ten lines of both lists before
        ' anything is marked again.
        For i = 0 To 9

            Me.txtShiharaiFrom(i).ClearError()
            Me.txtShiharaiTo(i).ClearError()
            Me.txtUketoriFrom(i).ClearError()
            Me.txtUketoriTo(i).ClearError()

        Next

        For i = 0 To 9

            ' Xor is true when exactly one end of the period is empty. For example, a From date
            ' with no To date is an error, while both empty or both filled passes to the order
            ' check.
            If Me.txtShiharaiFrom(i).DBValue Is DBNull.Value Xor Me.txtShiharaiTo(i).DBValue Is DBNull.Value Then
                Me.txtShiharaiFrom(i).SetError()
                Me.txtShiharaiTo(i).SetError()
                Me.txtShiharaiFrom(i).Select()
                ErrFlg = True
                Exit For
            End If

            ' A period whose start is later than its end is rejected. Only the first failing line
            ' is marked and focused, because Exit For stops at it.
            If Me.txtShiharaiFrom(i).Value > Me.txtShiharaiTo(i).Value Then
                Me.txtShiharaiFrom(i).SetError()
                Me.txtShiharaiTo(i).SetError()
                Me.txtShiharaiFrom(i).Select()
                ErrFlg = True
                Exit For
            End If
        Next

        ' The receipt lines are checked only when all payment lines passed, so at most one line
        ' across both lists is marked per check.
        If Not ErrFlg Then
            For i = 0 To 9

                If Me.txtUketoriFrom(i).DBValue Is DBNull.Value Xor Me.txtUketoriTo(i).DBValue Is DBNull.Value Then
                    Me.txtUketoriFrom(i).SetError()
                    Me.txtUketoriTo(i).SetError()
                    Me.txtUketoriFrom(i).Select()
                    ErrFlg = True
                    Exit For
                End If

                If Me.txtUketoriFrom(i).Value > Me.txtUketoriTo(i).Value Then
                    Me.txtUketoriFrom(i).SetError()
                    Me.txtUketoriTo(i).SetError()
                    Me.txtUketoriFrom(i).Select()
                    ErrFlg = True
                    Exit For
                End If
            Next
        End If

        If ErrFlg Then
            ' One message serves every case: a missing end, a reversed range, payments or
            ' receipts. It was fetched before the loops whether or not an error occurs.
            UIUtil.ShowErrorMessage(fwkMessageInfoDta.MessageContents, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            Return True
        End If

        Return False
    End Function

#End Region

#Region " PageAfterSelect PageBeforeSelect "

    ''' <summary>
    ''' 後処理
    ''' </summary>
    Protected Overrides Sub PageAfterSelect()
        Try

            ' BusinessTypeCombo_SelectedIndexChanged reads this flag and skips its GetData while
            ' it is set, so control values are not written back during the
            ' recalculate-and-redisplay step.
            Me.isPageAfterSelect = True
            'データが存在する場合に算定処理
            If (Not ShinkokushoInputData Is Nothing AndAlso Not ShinkokushoInputData.HtsC06x05x05ShiharaiMeisaiData Is Nothing) Or
               (Not ShinkokushoInputData Is Nothing AndAlso Not ShinkokushoInputData.HtsC06x05x05UketoriMeisaiData Is Nothing) Or
               (Not ShinkokushoInputData Is Nothing AndAlso Not ShinkokushoInputData.HtsC06x05x05Data Is Nothing) Then

                '算定処理
                HtsCommon.CalcHtsAllNoLimitCheck(UserContext, ShinkokushoInputData)
                ' Controls are filled only after CalcHtsAllNoLimitCheck has updated the input
                ' data, so the totals shown reflect the recalculation.
                SetData()
            End If

            Me.SetF9KeyEnable() '登記情報取込ボタン更正
            Me.isPageAfterSelect = False

        Catch ex As Exception
            ' Any failure in the recalculation or redisplay is reported in a message box instead
            ' of being raised to the caller.
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 前処理
    ''' </summary>
    ''' <returns>True：エラー,False:正常</returns>
    Protected Overrides Function PageBeforeSelect() As Boolean
        Try

            '画面チェック
            If PageCheck() Then
                ' True tells the caller that page input is invalid. Nothing is saved in that case,
                ' and the error marks set by PageCheck stay visible.
                Return True
            End If

            '一時保存処理
            PageSave()

            '前処理でF9を禁止する
            Me.SetF9KeyDisable()

        Catch ex As Exception
            ' On an exception the message is shown, and the function reaches End Function without
            ' a Return. It then yields Boolean's default False, the same result as the normal
            ' path.
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Function

    ''' <summary>
    ''' 一時保存処理
    ''' </summary>
    ''' <returns>True：エラー,False:正常</returns>
    Protected Overrides Function PageSave() As Boolean
        ' GetData runs before CalcControlHtsC06x05x05, so that call sees the detail and header
        ' rows just written from the controls. The result is always False.
        GetData()
        CalcControlHtsC06x05x05()
        Return False
    End Function

#End Region

#Region " SetData 関連処理 "

    Private Sub SetData()
        ' While this flag is True, GetData exits at once, so filling the controls cannot write
        ' them back into the input data halfway through.
        Me.IsSettingData = True

        SetDataC06x05x05ShiharaiMeisai() '支払明細
        SetDataC06x05x05UketoriMeisai() '受取明細
        SetTotalControls()

        Me.IsSettingData = False
    End Sub

#Region "'支払明細"

    Private Sub SetDataC06x05x05ShiharaiMeisai()
        Dim index As Integer = 0

        ' All ten lines are cleared first, so a type without rows shows empty lines.
        For i As Integer = 0 To 9
            HtsCommon.SetNValue(Me.txtShiYoto(i), DBNull.Value)
            HtsCommon.SetNValue(Me.txtShiYotoAdr(i), DBNull.Value)
            HtsCommon.SetNValue(Me.txtKashiName(i), DBNull.Value)
            HtsCommon.SetNValue(Me.txtKashiAdr(i), DBNull.Value)
            HtsCommon.SetNValue(Me.txtShiharaiFrom(i), DBNull.Value)
            HtsCommon.SetNValue(Me.txtShiharaiTo(i), DBNull.Value)
            HtsCommon.SetNValue(Me.txtShiharaiChinshaku(i), DBNull.Value)
            HtsCommon.SetNValue(Me.txtShiharaiBiko(i), DBNull.Value)
        Next
        If Me.ShinkokushoInputData.HtsC06x05x05ShiharaiMeisaiData.M_HtsC06x05x05ShiharaiMeisai.Select("JigyoYoshikiKbn = '" & Me.nowJigyoYoshikiKbn.editRow.ToString() & "'", "MeisaiID").Length > 0 Then
            For Each pcRow As HtsC06x05x05ShiharaiMeisaiData.M_HtsC06x05x05ShiharaiMeisaiRow In Me.ShinkokushoInputData.HtsC06x05x05ShiharaiMeisaiData.M_HtsC06x05x05ShiharaiMeisai.Select("JigyoYoshikiKbn = '" & Me.nowJigyoYoshikiKbn.editRow.ToString() & "'", "MeisaiID")
                With pcRow
                    HtsCommon.SetNValue(Me.txtShiYoto(index), .NTochiYoto) '土地所在用途
                    HtsCommon.SetNValue(Me.txtShiYotoAdr(index), .NTochiAddress) '土地所在住所
                    HtsCommon.SetNValue(Me.txtKashiName(index), .NKashinushiName) '貸主氏名
                    HtsCommon.SetNValue(Me.txtKashiAdr(index), .NKashinushiAddress) '貸主住所
                    HtsCommon.SetNValue(Me.txtShiharaiFrom(index), .NKeiyakuKikanDateFrom) '契約期間From
                    HtsCommon.SetNValue(Me.txtShiharaiTo(index), .NKeiyakuKikanDateTo) '契約期間To
                    HtsCommon.SetNValue(Me.txtShiharaiChinshaku(index), .NShiharaiChinshakuGaku) '支払賃借料額
                    HtsCommon.SetNValue(Me.txtShiharaiBiko(index), .NShiharaiBiko) '備考
                End With
                index += 1 '行インクリメント
            Next
        End If

    End Sub

#End Region

#Region "受取明細"
    Private Sub SetDataC06x05x05UketoriMeisai()

        Dim index As Integer = 0

        ' All ten lines are cleared first, as for the payments.
        For i As Integer = 0 To 9
            HtsCommon.SetNValue(Me.txtUkeYoto(i), DBNull.Value)
            HtsCommon.SetNValue(Me.txtUkeYotoAdr(i), DBNull.Value)
            HtsCommon.SetNValue(Me.txtKariName(i), DBNull.Value)
            HtsCommon.SetNValue(Me.txtKariAdr(i), DBNull.Value)
            HtsCommon.SetNValue(Me.txtUketoriFrom(i), DBNull.Value)
            HtsCommon.SetNValue(Me.txtUketoriTo(i), DBNull.Value)
            HtsCommon.SetNValue(Me.txtUketoriKin(i), DBNull.Value)
            HtsCommon.SetNValue(Me.txtUketoriBiko(i), DBNull.Value)
        Next
        ' Same key and MeisaiID ordering as the payment lines, applied to the receipt table.
        If Me.ShinkokushoInputData.HtsC06x05x05UketoriMeisaiData.M_HtsC06x05x05UketoriMeisai.Select("JigyoYoshikiKbn = '" & Me.nowJigyoYoshikiKbn.editRow.ToString() & "'", "MeisaiID").Length > 0 Then

            For Each pcRow As HtsC06x05x05UketoriMeisaiData.M_HtsC06x05x05UketoriMeisaiRow In Me.ShinkokushoInputData.HtsC06x05x05UketoriMeisaiData.M_HtsC06x05x05UketoriMeisai.Select("JigyoYoshikiKbn = '" & Me.nowJigyoYoshikiKbn.editRow.ToString() & "'", "MeisaiID")
                With pcRow
                    HtsCommon.SetNValue(Me.txtUkeYoto(index), .NTochiYoto) '土地所在用途
                    HtsCommon.SetNValue(Me.txtUkeYotoAdr(index), .NTochiAddress) '土地所在住所
                    HtsCommon.SetNValue(Me.txtKariName(index), .NKarinushiName) '借主氏名
                    HtsCommon.SetNValue(Me.txtKariAdr(index), .NKarinushiAddress) '借主住所
                    HtsCommon.SetNValue(Me.txtUketoriFrom(index), .NKeiyakuKikanDateFrom) '契約期間From
                    HtsCommon.SetNValue(Me.txtUketoriTo(index), .NKeiyakuKikanDateTo) '契約期間To
                    HtsCommon.SetNValue(Me.txtUketoriKin(index), .NUketoriChinshakuGaku) '受取賃借料額
                    HtsCommon.SetNValue(Me.txtUketoriBiko(index), .NUketoriBiko) '備考
                End With
                index += 1 '行インクリメント
            Next

        End If
    End Sub
#End Region

#Region "'支払額計、受取額計、（差引）賃借料"

    Private Sub SetTotalControls()
        ' The three totals are cleared first, so a type without a header row shows them empty.
        HtsCommon.SetNValue(Me.txtShiharaiChinshakuTotal, DBNull.Value)
        HtsCommon.SetNValue(Me.txtUketoriKinTotal, DBNull.Value)
        HtsCommon.SetNValue(Me.txtChinshakuCalc, DBNull.Value)
        '【該当行がある場合】
        If Me.ShinkokushoInputData.HtsC06x05x05Data.M_HtsC06x05x05.Select("JigyoYoshikiKbn = '" & Me.nowJigyoYoshikiKbn.editRow.ToString() & "'").Length > 0 Then

            Dim pcRow As HtsC06x05x05Data.M_HtsC06x05x05Row

            Dim i As Integer = 0
            For Each pcRow In Me.ShinkokushoInputData.HtsC06x05x05Data.M_HtsC06x05x05.Select("JigyoYoshikiKbn = '" & Me.nowJigyoYoshikiKbn.editRow.ToString() & "'")
                With pcRow
                    HtsCommon.SetNValue(Me.txtShiharaiChinshakuTotal, .NShiharaiChinshakuTotal) '支払額計
                    HtsCommon.SetNValue(Me.txtUketoriKinTotal, .NUketoriChinshakuTotal) '受取額計
                    HtsCommon.SetNValue(Me.txtChinshakuCalc, .NSashihikiChinshakuTotal) '（差引）賃借料
                End With
                i += 1 '行インクリメント
            Next
        End If


    End Sub

#End Region

#End Region

#Region " GetData 関連処理 "

    Private Sub GetData()
        If Me.IsSettingData Then
            Exit Sub
        End If

        ' Payments, receipts and then the header are written, all tagged with the type in editRow
        ' at the moment of the call.
        GetDataC06x05x05ShiharaiMeisai()
        GetDataC06x05x05UketoriMeisai()
        GetHeaderData()
    End Sub


    Private Sub GetDataC06x05x05ShiharaiMeisai()
        Dim i As Integer
        Dim MeisaiId As Integer
        Dim pcRow As HtsC06x05x05ShiharaiMeisaiData.M_HtsC06x05x05ShiharaiMeisaiRow
        Dim delRow As HtsC06x05x05ShiharaiMeisaiData.M_HtsC06x05x05ShiharaiMeisaiRow
        i = 0
        MeisaiId = 0

        '全件削除
        For Each delRow In Me.ShinkokushoInputData.HtsC06x05x05ShiharaiMeisaiData.M_HtsC06x05x05ShiharaiMeisai.Select("JigyoYoshikiKbn = '" & Me.nowJigyoYoshikiKbn.editRow.ToString() & "'")
            Me.ShinkokushoInputData.HtsC06x05x05ShiharaiMeisaiData.M_HtsC06x05x05ShiharaiMeisai.RemoveM_HtsC06x05x05ShiharaiMeisaiRow(delRow)
        Next
        '各行にて処理する
        For i = 0 To 9

            '-- new row --
            pcRow = Me.ShinkokushoInputData.HtsC06x05x05ShiharaiMeisaiData.M_HtsC06x05x05ShiharaiMeisai.NewM_HtsC06x05x05ShiharaiMeisaiRow

            With pcRow
                ' Office ID and internal ID come from the user context, so every row written here
                ' belongs to the current client.
                .NJimushoID = UserContext.JimushoID '事務所ＩＤ
                .NNaibuID = UserContext.Komonsaki.NaibuID '内部ID
                .JigyoYoshikiKbn = Me.nowJigyoYoshikiKbn.editRow.ToString  '事業様式区分
                .NMeisaiID = MeisaiId '明細ID

                .NTochiYoto = HtsCommon.GetNValue(txtShiYoto(i)) '土地_所在_用途
                .NTochiAddress = HtsCommon.GetNValue(txtShiYotoAdr(i)) '土地_所在_住所
                .NKashinushiName = HtsCommon.GetNValue(txtKashiName(i)) '貸主_名称
                .NKashinushiAddress = HtsCommon.GetNValue(txtKashiAdr(i)) '貸主_住所
                .NKeiyakuKikanDateFrom = HtsCommon.GetNValue(txtShiharaiFrom(i)) '期間From
                .NKeiyakuKikanDateTo = HtsCommon.GetNValue(txtShiharaiTo(i)) '期間To
                .NShiharaiChinshakuGaku = HtsCommon.GetNValue(txtShiharaiChinshaku(i)) '支払賃借料_額
                .NShiharaiBiko = HtsCommon.GetNValue(txtShiharaiBiko(i)) '支払賃借料_備考
            End With

            '行の追加
            Me.ShinkokushoInputData.HtsC06x05x05ShiharaiMeisaiData.M_HtsC06x05x05ShiharaiMeisai.AddM_HtsC06x05x05ShiharaiMeisaiRow(pcRow)
            MeisaiId += 1
        Next
    End Sub


    Private Sub GetDataC06x05x05UketoriMeisai()

        Dim i As Integer
        Dim MeisaiId As Integer
        Dim pcRow As HtsC06x05x05UketoriMeisaiData.M_HtsC06x05x05UketoriMeisaiRow
        Dim delRow As HtsC06x05x05UketoriMeisaiData.M_HtsC06x05x05UketoriMeisaiRow
        i = 0
        MeisaiId = 0

        '全件削除
        For Each delRow In Me.ShinkokushoInputData.HtsC06x05x05UketoriMeisaiData.M_HtsC06x05x05UketoriMeisai.Select("JigyoYoshikiKbn = '" & Me.nowJigyoYoshikiKbn.editRow.ToString() & "'")
            Me.ShinkokushoInputData.HtsC06x05x05UketoriMeisaiData.M_HtsC06x05x05UketoriMeisai.RemoveM_HtsC06x05x05UketoriMeisaiRow(delRow)
        Next

        '各行にて処理する
        For i = 0 To 9
            pcRow = Me.ShinkokushoInputData.HtsC06x05x05UketoriMeisaiData.M_HtsC06x05x05UketoriMeisai.NewM_HtsC06x05x05UketoriMeisaiRow

            With pcRow
                .NJimushoID = UserContext.JimushoID '事務所ＩＤ
                .NNaibuID = UserContext.Komonsaki.NaibuID '内部ID
                .JigyoYoshikiKbn = Me.nowJigyoYoshikiKbn.editRow.ToString  '事業様式区分
                .NMeisaiID = MeisaiId '明細ID

                .NTochiYoto = HtsCommon.GetNValue(txtUkeYoto(i)) '土地_所在_用途
                .NTochiAddress = HtsCommon.GetNValue(txtUkeYotoAdr(i)) '土地_所在_住所
                .NKarinushiName = HtsCommon.GetNValue(txtKariName(i)) '借主_名称
                .NKarinushiAddress = HtsCommon.GetNValue(txtKariAdr(i)) '借主_住所
                .NKeiyakuKikanDateFrom = HtsCommon.GetNValue(txtUketoriFrom(i)) '期間From
                .NKeiyakuKikanDateTo = HtsCommon.GetNValue(txtUketoriTo(i)) '期間To
                .NUketoriChinshakuGaku = HtsCommon.GetNValue(txtUketoriKin(i)) '受取賃借料_額
                .NUketoriBiko = HtsCommon.GetNValue(txtUketoriBiko(i)) '受取賃借料_備考
            End With

            '行の追加
            Me.ShinkokushoInputData.HtsC06x05x05UketoriMeisaiData.M_HtsC06x05x05UketoriMeisai.AddM_HtsC06x05x05UketoriMeisaiRow(pcRow)
            MeisaiId += 1
        Next
        pcRow = Nothing
    End Sub

    Private Sub GetHeaderData()
        Dim pcRow As HtsC06x05x05Data.M_HtsC06x05x05Row

        ' Only the key fields are set in this method. The total columns of the header row are not
        ' written from the total controls here.
        Dim hdrRows As System.Data.DataRow() = Me.ShinkokushoInputData.HtsC06x05x05Data.M_HtsC06x05x05.Select("JigyoYoshikiKbn = '" & Me.nowJigyoYoshikiKbn.editRow.ToString() & "'")

        ' A header row is created only when the current type has none. Otherwise the row found
        ' by JigyoYoshikiKbn is used.
        If hdrRows.Length = 0 Then
            pcRow = Me.ShinkokushoInputData.HtsC06x05x05Data.M_HtsC06x05x05.NewM_HtsC06x05x05Row

            '事務所ＩＤ
            pcRow.NJimushoID = UserContext.JimushoID
            '内部ID
            pcRow.NNaibuID = UserContext.Komonsaki.NaibuID
            '事業様式区分
            pcRow.JigyoYoshikiKbn = Me.nowJigyoYoshikiKbn.editRow.ToString
        Else
            ' When more than one header row matches, only the first is used.
            pcRow = DirectCast(hdrRows(0), HtsC06x05x05Data.M_HtsC06x05x05Row)
        End If

        If hdrRows.Length = 0 Then
            ' The new row has not been added yet. It is added once its
            ' key fields are set.
            Me.ShinkokushoInputData.HtsC06x05x05Data.M_HtsC06x05x05.AddM_HtsC06x05x05Row(pcRow)
        End If
        pcRow = Nothing

    End Sub
#End Region

#Region " 事業様式　コンボボックス設定関連 "

    Private Sub SetCboJigyoYoshikiKbn()
        ' Type 0 is the starting choice. When BasicInfo's JigyoYoshikiKbn is "0", the combo is
        ' hidden and stays at 0. Otherwise, when DenkiKyokyuGyoKbn is set, it is hidden and forced
        ' to 1. In every other case it stays visible at 0.
        Me.BusinessTypeCombo.SelectedIndex = 0
        Dim BasicInfoRow As HtsBasicInfoData.M_HtsBasicInfoRow

        ' Only the first basic-info row is read, so the table must already hold at least one row
        ' when the page loads.
        BasicInfoRow = Me.ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0)

        If BasicInfoRow.JigyoYoshikiKbn.Equals("0") Then
            Me.BusinessTypeLabel.Visible = False
            Me.BusinessTypeCombo.Visible = False
        ElseIf BasicInfoRow.DenkiKyokyuGyoKbn = True Then
            Me.BusinessTypeLabel.Visible = False
            Me.BusinessTypeCombo.Visible = False
            Me.BusinessTypeCombo.SelectedIndex = 1
        End If
        BasicInfoRow = Nothing

        ' Setting SelectedIndex above can already have raised the change handler. Assigning
        ' editRow here keeps it equal to the final selection either way.
        nowJigyoYoshikiKbn.editRow = Me.BusinessTypeCombo.SelectedIndex
    End Sub

#End Region

#Region " 日付項目初期化 "
    ''' <summary>
    ''' 和暦を初期化します
    ''' </summary>
    ''' <param name="dateTimeEditor3">初期化する日付項目</param>
    Private Sub InitDateTimeEditor3(ByVal dateTimeEditor3 As JalnorexDateTimeEditor3)
        Dim cnvCtrl As New DateUtil
        ' The editor value is cleared before its era is chosen, so each date field starts empty
        ' with a default era.
        dateTimeEditor3.DBValue = DBNull.Value

        With dateTimeEditor3
            If UserContext Is Nothing OrElse Not .EraSetting Then
                '和暦設定がなしの場合
                '最後の元号をセットする
                .cmbEra.Text = cnvCtrl.JapaneseEraInfoCollectionInfo(cnvCtrl.JapaneseEraInfoCollectionCount - 1).Name
            Else
                ' The default era follows the client's fiscal year, taking either its start date
                ' or its end date as the editor's setting directs. Any other setting falls back to
                ' the last era.
                Select Case .DefaultEra
                    Case JalnorexDateTimeEditor3.DefaultEraSetting.FromJigyonendo
                        '開始事業年度の元号
                        .cmbEra.Text = cnvCtrl.ToJapaneseEra(UserContext.Komonsaki.FromJigyoNendo).Era
                    Case JalnorexDateTimeEditor3.DefaultEraSetting.ToJigyoNendo
                        '終了事業年度の元号
                        .cmbEra.Text = cnvCtrl.ToJapaneseEra(UserContext.Komonsaki.ToJigyoNendo).Era
                    Case Else
                        '未設定の場合最終元号
                        .cmbEra.Text = cnvCtrl.JapaneseEraInfoCollectionInfo(cnvCtrl.JapaneseEraInfoCollectionCount - 1).Name
                End Select
            End If
        End With
    End Sub
#End Region

#Region " Form Event "
    ''' <summary>
    ''' 初期表示時
    ''' </summary>
    Private Sub PaymentDetailPage_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        Try
            ' -1 means no type is being edited yet. The first selection change then skips GetData,
            ' because the guard requires editRow >= 0, and only fills the controls.
            nowJigyoYoshikiKbn.editRow = -1
            SetCboJigyoYoshikiKbn()
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 事業様式区分コンボボックス選択変更時処理
    ''' </summary>
    Private Sub BusinessTypeCombo_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles BusinessTypeCombo.SelectedIndexChanged

        '変更していない場合は処理を行わない
        If Me.BusinessTypeCombo.SelectedIndex = nowJigyoYoshikiKbn.editRow Then
            ' Resetting the selection after a failed check raises this event again. This equality
            ' test makes that second call return at once.
            Exit Sub
        End If

        '画面チェック
        If PageCheck() Then
            ' An invalid page keeps the old type selected, so the lines on screen stay under the
            ' type they were entered for.
            Me.BusinessTypeCombo.SelectedIndex = nowJigyoYoshikiKbn.editRow
            Exit Sub
        End If

        '編集行がある場合かつ画面後処理中ではない場合
        If nowJigyoYoshikiKbn.editRow >= 0 AndAlso Not Me.isPageAfterSelect Then
            '値の保持
            GetData() '値の保持
        End If

        ' editRow must change only after GetData. Changed earlier, the previous type's lines would
        ' be written under the new type's key.
        nowJigyoYoshikiKbn.editRow = Me.BusinessTypeCombo.SelectedIndex

        '日付項目初期化
        Dim index As Integer = 0
        ' All forty date editors are reset before SetData, so lines without stored rows show an
        ' empty date with a default era.
        For index = 0 To 9
            InitDateTimeEditor3(Me.txtShiharaiFrom(index))
            InitDateTimeEditor3(Me.txtShiharaiTo(index))
            InitDateTimeEditor3(Me.txtUketoriFrom(index))
            InitDateTimeEditor3(Me.txtUketoriTo(index))
        Next

        '値の取得
        SetData()
    End Sub
#End Region

#Region " Property "
    Private ReadOnly Property txtShiharaiFrom(ByVal index As Integer) As JalnorexDateTimeEditor3
        Get
            ' Control names are the prefix plus the one-based index padded to two digits. Index 0
            ' gives txtShiharaiFrom01 and index 9 gives txtShiharaiFrom10. A control of another
            ' type makes DirectCast throw InvalidCastException.
            Return DirectCast(UIUtil.FindControl(Me.DetailPanel, "txtShiharaiFrom" & (index + 1).ToString("0#")), JalnorexDateTimeEditor3)
        End Get
    End Property
    Private ReadOnly Property txtShiharaiTo(ByVal index As Integer) As JalnorexDateTimeEditor3
        Get
            Return DirectCast(UIUtil.FindControl(Me.DetailPanel, "txtShiharaiTo" & (index + 1).ToString("0#")), JalnorexDateTimeEditor3)
        End Get
    End Property
    Private ReadOnly Property txtShiYoto(ByVal index As Integer) As JalnorexMultiLineTextBox
        Get
            Return DirectCast(UIUtil.FindControl(Me.DetailPanel, "txtShiYoto" & (index + 1).ToString("0#")), JalnorexMultiLineTextBox)
        End Get
    End Property
    Private ReadOnly Property txtShiYotoAdr(ByVal index As Integer) As JalnorexMultiLineTextBox
        Get
            Return DirectCast(UIUtil.FindControl(Me.DetailPanel, "txtShiYotoAdr" & (index + 1).ToString("0#")), JalnorexMultiLineTextBox)
        End Get
    End Property
    Private ReadOnly Property txtKashiName(ByVal index As Integer) As JalnorexMultiLineTextBox
        Get
            Return DirectCast(UIUtil.FindControl(Me.DetailPanel, "txtKashiName" & (index + 1).ToString("0#")), JalnorexMultiLineTextBox)
        End Get
    End Property
    Private ReadOnly Property txtKashiAdr(ByVal index As Integer) As JalnorexMultiLineTextBox
        Get
            Return DirectCast(UIUtil.FindControl(Me.DetailPanel, "txtKashiAdr" & (index + 1).ToString("0#")), JalnorexMultiLineTextBox)
        End Get
    End Property
    Private ReadOnly Property txtShiharaiChinshaku(ByVal index As Integer) As JalnorexNumericEditor
        Get
            Return DirectCast(UIUtil.FindControl(Me.DetailPanel, "txtShiharaiChinshaku" & (index + 1).ToString("0#")), JalnorexNumericEditor)
        End Get
    End Property
    Private ReadOnly Property txtShiharaiBiko(ByVal index As Integer) As JalnorexMultiLineTextBox
        Get
            Return DirectCast(UIUtil.FindControl(Me.DetailPanel, "txtShiharaiBiko" & (index + 1).ToString("0#")), JalnorexMultiLineTextBox)
        End Get
    End Property
    Private ReadOnly Property txtUketoriFrom(ByVal index As Integer) As JalnorexDateTimeEditor3
        Get
            Return DirectCast(UIUtil.FindControl(Me.DetailPanel, "txtUketoriFrom" & (index + 1).ToString("0#")), JalnorexDateTimeEditor3)
        End Get
    End Property
    Private ReadOnly Property txtUketoriTo(ByVal index As Integer) As JalnorexDateTimeEditor3
        Get
            Return DirectCast(UIUtil.FindControl(Me.DetailPanel, "txtUketoriTo" & (index + 1).ToString("0#")), JalnorexDateTimeEditor3)
        End Get
    End Property
    Private ReadOnly Property txtUkeYoto(ByVal index As Integer) As JalnorexMultiLineTextBox
        Get
            Return DirectCast(UIUtil.FindControl(Me.DetailPanel, "txtUkeYoto" & (index + 1).ToString("0#")), JalnorexMultiLineTextBox)
        End Get
    End Property
    Private ReadOnly Property txtUkeYotoAdr(ByVal index As Integer) As JalnorexMultiLineTextBox
        Get
            Return DirectCast(UIUtil.FindControl(Me.DetailPanel, "txtUkeYotoAdr" & (index + 1).ToString("0#")), JalnorexMultiLineTextBox)
        End Get
    End Property
    Private ReadOnly Property txtKariName(ByVal index As Integer) As JalnorexMultiLineTextBox
        Get
            Return DirectCast(UIUtil.FindControl(Me.DetailPanel, "txtKariName" & (index + 1).ToString("0#")), JalnorexMultiLineTextBox)
        End Get
    End Property
#End Region
End Class

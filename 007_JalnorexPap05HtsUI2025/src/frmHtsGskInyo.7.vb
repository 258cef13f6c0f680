' Builds the HtsB16x08 rows of the shared ShinkokushoInputData from the Gsk16x8x19 source rows,
' summing two amounts along the way. It then posts those sums into the B04 addition/subtraction
' detail tables and the 05x01 detail table when auto-transfer settings 9 and 10 are enabled. The
' other methods manage an exclusion lock for the current client and validate the end date entered
' in txtHaniTo. ExclusionRegist fills the form-level exParam with a new GUID and the client's IDs
' and fiscal ranges, and ExclusionRelease passes that exParam to the check and release calls.
' ErrorCheck also sets KubunNumberInyo as a side effect.
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.UI.ServiceGateway
Imports Jalnorex.Pap05.Gsk.Data
Imports Jalnorex.Pap05.Gsk.UI.ServiceGateway
Imports Jalnorex.Pap05.Hts.Data2025
Partial Public Class frmHtsGskInyo
    Inherits FormBase

#Region "変数定義"

    '*****************************************************
    '*パラメータ
    '*****************************************************

#End Region

#Region "メソッド"

    ''' <summary>
    ''' データをセットする
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub GskData_B16x8Inyo()

        ' Running totals across all source rows. ZenkouSashihikiGaku sums the excess amounts and
        ' NinyoGaku sums the ChokaTokiNinyoGaku values. Both start at zero, so if no source row
        ' carries a value, the four posting blocks after the loop write zero.
        Dim ZenkouSashihikiGaku As Decimal = 0
        Dim NinyoGaku As Decimal = 0

        ' The target table is emptied on every call so its rows are rebuilt from scratch. With no
        ' source rows the method exits right after this, leaving HtsB16x08 empty and the B04 and
        ' 05x01 tables untouched.
        ShinkokushoInputData.HtsB16x08Data.M_HtsB16x08.Clear()

        If Gsk16x8x19Data.C_Gsk16x8x19.Count = 0 Then
            Exit Sub
        End If

        Dim HtsB16x08Row As HtsB16x08Data.M_HtsB16x08Row

        For i As Integer = 0 To Gsk16x8x19Data.C_Gsk16x8x19.Count - 1

            '項目16x08のデータをセットする｡
            HtsB16x08Row = ShinkokushoInputData.HtsB16x08Data.M_HtsB16x08.NewM_HtsB16x08Row()

            HtsB16x08Row.JimushoID = UserContext.JimushoID
            HtsB16x08Row.NaibuID = UserContext.Komonsaki.NaibuID
            ' MeisaiID is the zero-based loop index as text, so rows are numbered "0", "1", "2" in
            ' source order.
            HtsB16x08Row.MeisaiID = i.ToString()
            HtsB16x08Row.RoundKbn = "0"

            ' Each nullable source column is copied only when it holds a value; otherwise the new
            ' row's column keeps whatever default the table gives it.
            If Gsk16x8x19Data.C_Gsk16x8x19(i).IsJigyoNendoFromNull = False Then
                HtsB16x08Row.JigyoNendoFrom = Gsk16x8x19Data.C_Gsk16x8x19(i).JigyoNendoFrom
            End If

            If Gsk16x8x19Data.C_Gsk16x8x19(i).IsJigyoNendoToNull = False Then
                HtsB16x08Row.JigyoNendoTo = Gsk16x8x19Data.C_Gsk16x8x19(i).JigyoNendoTo
            End If

            '一括取得額合計
            If Gsk16x8x19Data.C_Gsk16x8x19(i).IsIkkatsuShutokuTotalNull = False Then
                HtsB16x08Row.ShutokuKingakuTotal = Gsk16x8x19Data.C_Gsk16x8x19(i).IkkatsuShutokuTotal
            End If

            '*****************************************************
            '*債務保証
            '*****************************************************
            '期中事業月
            HtsB16x08Row.TokiTsukiKbn = True
            ' The Kbn flags in this block and the ones below are set True whether or not the
            ' matching value is present in the source row.
            If Gsk16x8x19Data.C_Gsk16x8x19(i).IsTokiJigyoTsukiNull = False Then
                HtsB16x08Row.TokiTsuki = Gsk16x8x19Data.C_Gsk16x8x19(i).TokiJigyoTsuki
            End If
            '期中純資産の部に算入すべき額の制限に係る金額
            HtsB16x08Row.SonkinSannyuLimitKbn = True
            If Gsk16x8x19Data.C_Gsk16x8x19(i).IsTokiSonkinLimitGakuNull = False Then
                HtsB16x08Row.SonkinSannyuLimit = Gsk16x8x19Data.C_Gsk16x8x19(i).TokiSonkinLimitGaku
            End If
            '期中純資産計上額又は期末貯蔵品価額の範囲に係る金額（減額する場合を除く）
            If Gsk16x8x19Data.C_Gsk16x8x19(i).IsTokiSonkinGakuNull = False Then
                HtsB16x08Row.SonkinKeiriGaku = Gsk16x8x19Data.C_Gsk16x8x19(i).TokiSonkinGaku
            End If
            '差し引き純資産の部に算入すべき額が不足する金額
            HtsB16x08Row.SonkinSannyuFusokuGakuKbn = True
            If Gsk16x8x19Data.C_Gsk16x8x19(i).IsSashihikiSonkinFusokuGakuNull = False Then
                HtsB16x08Row.SonkinSannyuFusokuGaku = Gsk16x8x19Data.C_Gsk16x8x19(i).SashihikiSonkinFusokuGaku
            End If

            '*****************************************************
            '*調整勘定等
            '*****************************************************
            '差し引き純資産の部に算入すべき額が超過する金額
            HtsB16x08Row.SonkinSannyuChokaGakuKbn = True
            If Gsk16x8x19Data.C_Gsk16x8x19(i).IsSashihikiSonkinChokaGakuNull = False Then
                HtsB16x08Row.SonkinSannyuChokaGaku = Gsk16x8x19Data.C_Gsk16x8x19(i).SashihikiSonkinChokaGaku
                ' Only non-null excess amounts are added to the total. For example, rows holding
                ' 100, null and 50 give ZenkouSashihikiGaku = 150.
                ZenkouSashihikiGaku = ZenkouSashihikiGaku + Gsk16x8x19Data.C_Gsk16x8x19(i).SashihikiSonkinChokaGaku
            End If
            '前期繰越額（単年度）
            If Gsk16x8x19Data.C_Gsk16x8x19(i).IsChokaZenkiKurikoshiGakuNull = False Then
                HtsB16x08Row.ZenkiKurikoshiGaku = Gsk16x8x19Data.C_Gsk16x8x19(i).ChokaZenkiKurikoshiGaku
            End If
            '期中純資産に算入した額のうち繰越任意し額
            HtsB16x08Row.TokiSonkinNinyoGakuKbn = True
            If Gsk16x8x19Data.C_Gsk16x8x19(i).IsChokaTokiNinyoGakuNull = False Then
                HtsB16x08Row.TokiSonkinNinyoGaku = Gsk16x8x19Data.C_Gsk16x8x19(i).ChokaTokiNinyoGaku
                ' Same rule for the second total. For example, rows holding 20 and 30 give
                ' NinyoGaku = 50, and a null row adds nothing.
                NinyoGaku = NinyoGaku + Gsk16x8x19Data.C_Gsk16x8x19(i).ChokaTokiNinyoGaku
            End If
            '期中純資産に算入した額のうち翌期へ繰り越す額
            HtsB16x08Row.YokukiKurikoshiGakuKbn = True
            If Gsk16x8x19Data.C_Gsk16x8x19(i).IsChokaYokukiKurikoshiGakuNull = False Then
                HtsB16x08Row.YokukiKurikoshiGaku = Gsk16x8x19Data.C_Gsk16x8x19(i).ChokaYokukiKurikoshiGaku
            End If

            'HtsB16x08Row.ZenkiShokyakuGaku = 一括取得額合計 - 既収納分未納付額
            Dim ikkatsu As Decimal
            Dim kishu As Decimal
            ' ZenkiShokyakuGaku is IkkatsuShutokuTotal minus KishuSonkinMisannyuGaku, with a null
            ' on either side treated as zero. For example, 1,000,000 and 300,000 give 700,000.
            ' With only the second value present, the result is -300,000.
            ikkatsu = 0
            kishu = 0
            If Gsk16x8x19Data.C_Gsk16x8x19(i).IsIkkatsuShutokuTotalNull = False Then
                ikkatsu = Gsk16x8x19Data.C_Gsk16x8x19(i).IkkatsuShutokuTotal
            End If
            If Gsk16x8x19Data.C_Gsk16x8x19(i).IsKishuSonkinMisannyuGakuNull = False Then
                kishu = Gsk16x8x19Data.C_Gsk16x8x19(i).KishuSonkinMisannyuGaku
            End If
            HtsB16x08Row.ZenkiShokyakuGaku = ikkatsu - kishu

            'テーブルへ格納
            ShinkokushoInputData.HtsB16x08Data.M_HtsB16x08.AddM_HtsB16x08Row(HtsB16x08Row)

        Next

        Dim flg As Boolean
        Dim KasanMeisaiRow As HtsB04KasanMeisaiData.M_HtsB04KasanMeisaiRow
        Dim GenzanMeisaiRow As HtsB04GenzanMeisaiData.M_HtsB04GenzanMeisaiRow
        Dim shushiCalc01MeisaiRow As HtsB05x01MeisaiData.M_HtsB05x01MeisaiRow

        '期中純資産放棄額（前年調整勘定等額）
        '項目テーブルで設定されているMEISAIテーブルのG欄に反映する
        If ShinkokushoInputData.HtsBeppyoAutoTenkiData.M_HtsBeppyoAutoTenki(9).TenkiKbn = True Then
            flg = False
            For i As Integer = 0 To ShinkokushoInputData.HtsB04KasanMeisaiData.M_HtsB04KasanMeisai.Count - 1

                Dim kasanMeisaiKbn As String = ShinkokushoInputData.HtsB04KasanMeisaiData.M_HtsB04KasanMeisai(i).KasanMeisaiKbn
                If ShinkokushoInputData.HtsBeppyoAutoTenkiData.M_HtsBeppyoAutoTenki(9).ShotokuCalcName.Equals(kasanMeisaiKbn) = True _
                    AndAlso ShinkokushoInputData.HtsB04KasanMeisaiData.M_HtsB04KasanMeisai(i).KasanMeisaiTenkiKbn = True Then
                    ShinkokushoInputData.HtsB04KasanMeisaiData.M_HtsB04KasanMeisai(i).KasanMeisaiRyuho = ZenkouSashihikiGaku
                    flg = True
                    Exit For
                End If
            Next

            If flg = False Then
                KasanMeisaiRow = ShinkokushoInputData.HtsB04KasanMeisaiData.M_HtsB04KasanMeisai.NewM_HtsB04KasanMeisaiRow()
                KasanMeisaiRow.JimushoID = UserContext.JimushoID
                KasanMeisaiRow.NaibuID = UserContext.Komonsaki.NaibuID
                ' The new ID is the row count before the add. For example, three existing rows
                ' give an ID of 3.
                KasanMeisaiRow.KasanMeisaiID = ShinkokushoInputData.HtsB04KasanMeisaiData.M_HtsB04KasanMeisai.Count
                KasanMeisaiRow.KasanMeisaiKbn = ShinkokushoInputData.HtsBeppyoAutoTenkiData.M_HtsBeppyoAutoTenki(9).ShotokuCalcName
                KasanMeisaiRow.KasanMeisaiRyuho = ZenkouSashihikiGaku
                KasanMeisaiRow.KasanMeisaiTenkiKbn = True
                ShinkokushoInputData.HtsB04KasanMeisaiData.M_HtsB04KasanMeisai.AddM_HtsB04KasanMeisaiRow(KasanMeisaiRow)
            End If
        End If

        '期中純資産繰入額（前年調整勘定等額）
        '項目テーブルで設定されているMEISAIテーブルのH欄に反映する
        If ShinkokushoInputData.HtsBeppyoAutoTenkiData.M_HtsBeppyoAutoTenki(10).TenkiKbn = True Then
            flg = False
            For i As Integer = 0 To ShinkokushoInputData.HtsB04GenzanMeisaiData.M_HtsB04GenzanMeisai.Count - 1

                Dim genzanMeisaiKbn As String = ShinkokushoInputData.HtsB04GenzanMeisaiData.M_HtsB04GenzanMeisai(i).GenzanMeisaiKbn
                If ShinkokushoInputData.HtsBeppyoAutoTenkiData.M_HtsBeppyoAutoTenki(10).ShotokuCalcName.Equals(genzanMeisaiKbn) = True _
                    AndAlso ShinkokushoInputData.HtsB04GenzanMeisaiData.M_HtsB04GenzanMeisai(i).GenzanMeisaiTenkiKbn = True Then
                    ShinkokushoInputData.HtsB04GenzanMeisaiData.M_HtsB04GenzanMeisai(i).GenzanMeisaiRyuho = NinyoGaku
                    flg = True
                    Exit For
                End If
            Next

            If flg = False Then
                GenzanMeisaiRow = ShinkokushoInputData.HtsB04GenzanMeisaiData.M_HtsB04GenzanMeisai.NewM_HtsB04GenzanMeisaiRow()
                GenzanMeisaiRow.JimushoID = UserContext.JimushoID
                GenzanMeisaiRow.NaibuID = UserContext.Komonsaki.NaibuID
                GenzanMeisaiRow.GenzanMeisaiID = ShinkokushoInputData.HtsB04GenzanMeisaiData.M_HtsB04GenzanMeisai.Count
                GenzanMeisaiRow.GenzanMeisaiKbn = ShinkokushoInputData.HtsBeppyoAutoTenkiData.M_HtsBeppyoAutoTenki(10).ShotokuCalcName
                GenzanMeisaiRow.GenzanMeisaiRyuho = NinyoGaku
                GenzanMeisaiRow.GenzanMeisaiTenkiKbn = True
                ShinkokushoInputData.HtsB04GenzanMeisaiData.M_HtsB04GenzanMeisai.AddM_HtsB04GenzanMeisaiRow(GenzanMeisaiRow)
            End If
        End If
        KasanMeisaiRow = Nothing
        GenzanMeisaiRow = Nothing


        '期中純資産放棄額（前年調整勘定等額）
        '項目テーブルで設定されているMEISAI_05x01テーブルのC欄に反映する
        If ShinkokushoInputData.HtsBeppyoAutoTenkiData.M_HtsBeppyoAutoTenki(9).TenkiKbn = True Then
            flg = False
            For i As Integer = 0 To ShinkokushoInputData.HtsB05x01MeisaiData.M_HtsB05x01Meisai.Count - 1

                Dim riekiTsumitateName As String = ShinkokushoInputData.HtsB05x01MeisaiData.M_HtsB05x01Meisai(i).KbnName
                If ShinkokushoInputData.HtsBeppyoAutoTenkiData.M_HtsBeppyoAutoTenki(9).RiekiTsumitateName.Equals(riekiTsumitateName) = True Then
                    ShinkokushoInputData.HtsB05x01MeisaiData.M_HtsB05x01Meisai(i).KichuZoka = ZenkouSashihikiGaku
                    flg = True
                    Exit For
                End If
            Next

            If flg = False Then
                shushiCalc01MeisaiRow = ShinkokushoInputData.HtsB05x01MeisaiData.M_HtsB05x01Meisai.NewM_HtsB05x01MeisaiRow()
                shushiCalc01MeisaiRow.JimushoID = UserContext.JimushoID
                shushiCalc01MeisaiRow.NaibuID = UserContext.Komonsaki.NaibuID
                ' As in the B04 tables, the appended MeisaiID equals the row count before the add.
                shushiCalc01MeisaiRow.MeisaiID = ShinkokushoInputData.HtsB05x01MeisaiData.M_HtsB05x01Meisai.Count
                shushiCalc01MeisaiRow.KbnName = ShinkokushoInputData.HtsBeppyoAutoTenkiData.M_HtsBeppyoAutoTenki(9).RiekiTsumitateName
                shushiCalc01MeisaiRow.KichuZoka = ZenkouSashihikiGaku
                ShinkokushoInputData.HtsB05x01MeisaiData.M_HtsB05x01Meisai.AddM_HtsB05x01MeisaiRow(shushiCalc01MeisaiRow)
            End If
        End If

        '期中純資産繰入額（前年調整勘定等額）
        '項目テーブルで設定されているMEISAI_05x01テーブルのE欄に反映する
        If ShinkokushoInputData.HtsBeppyoAutoTenkiData.M_HtsBeppyoAutoTenki(10).TenkiKbn = True Then
            flg = False
            For i As Integer = 0 To ShinkokushoInputData.HtsB05x01MeisaiData.M_HtsB05x01Meisai.Count - 1

                Dim riekiTsumitateName As String = ShinkokushoInputData.HtsB05x01MeisaiData.M_HtsB05x01Meisai(i).KbnName
                If ShinkokushoInputData.HtsBeppyoAutoTenkiData.M_HtsBeppyoAutoTenki(10).RiekiTsumitateName.Equals(riekiTsumitateName) = True Then
                    ShinkokushoInputData.HtsB05x01MeisaiData.M_HtsB05x01Meisai(i).KichuGensho = NinyoGaku
                    flg = True
                    Exit For
                End If
            Next

            If flg = False Then
                shushiCalc01MeisaiRow = ShinkokushoInputData.HtsB05x01MeisaiData.M_HtsB05x01Meisai.NewM_HtsB05x01MeisaiRow()
                shushiCalc01MeisaiRow.JimushoID = UserContext.JimushoID
                shushiCalc01MeisaiRow.NaibuID = UserContext.Komonsaki.NaibuID
                shushiCalc01MeisaiRow.MeisaiID = ShinkokushoInputData.HtsB05x01MeisaiData.M_HtsB05x01Meisai.Count
                shushiCalc01MeisaiRow.KbnName = ShinkokushoInputData.HtsBeppyoAutoTenkiData.M_HtsBeppyoAutoTenki(10).RiekiTsumitateName
                shushiCalc01MeisaiRow.KichuGensho = NinyoGaku
                ShinkokushoInputData.HtsB05x01MeisaiData.M_HtsB05x01Meisai.AddM_HtsB05x01MeisaiRow(shushiCalc01MeisaiRow)
            End If
        End If
        shushiCalc01MeisaiRow = Nothing
        HtsB16x08Row = Nothing
    End Sub

    ''' <summary>
    ''' 排他制御登録
    ''' </summary>
    ''' <remarks></remarks>
    Protected Sub ExclusionRegist()
        Dim ex As New ExclusionController
        Dim msgData As New MessageInfoData
        Dim msgLogic As New FwkMessageInfoLogicGW
        Dim exData As ExclusionResultData
        ' Each registration gets a new GUID, so every call identifies a separate lock entry.
        exParam.ExclusionGuid = System.Guid.NewGuid.ToString()
        exParam.JimushoID = UserContext.JimushoID
        exParam.UserID = UserContext.User.UserID
        exParam.NaibuID = UserContext.Komonsaki.NaibuID
        exParam.FromNendo = UserContext.Komonsaki.FromBasicJigyoNendo
        exParam.ToNendo = UserContext.Komonsaki.ToBasicJigyoNendo
        exParam.SystemFromNendo = UserContext.Komonsaki.FromJigyoNendo
        exParam.SystemToNendo = UserContext.Komonsaki.ToJigyoNendo
        exParam.SubSystemID = UserContext.SubSystemID
        exParam.DetailesFuncID = "HtsF"
        Try
            ' Any exception from the register call is rethrown as a Pap05Exception with the
            ' original as its inner exception, so exData is never read after a failure.
            exData = ex.ExclusionRegister(UserContext, exParam, ExclusionResultData.ExclusionLevel.Komonsaki, False)
        Catch fe As Exception
            Throw New Pap05Exception("排他制御でエラーが発生しました。", fe)
        End Try
        ' A False check result means the client-level lock was not obtained. The message is looked
        ' up by key and shown, IsExclusionError is set for the caller, and the form closes itself.
        If exData.CheckResult = False Then '排他制御エラー
            msgData = msgLogic.GetMessageInfo(UserContext, "Exclusion_Err_Komonsaki", "", "", "", "", "", "")
            UIUtil.ShowErrorMessage(msgData.MessageContents, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            IsExclusionError = True
            CloseMe()
        End If
    End Sub

    ''' <summary>
    ''' 排他制御実行
    ''' </summary>
    ''' <remarks></remarks>
    Protected Sub ExclusionRelease()
        Dim ex As New ExclusionController
        Dim exData As ExclusionResultData
        Dim ret As Boolean
        ' The check uses ExclusionLevel.None. The release, with its True argument, runs only when
        ' that check returns False.
        exData = ex.ExclusionCheck(UserContext, exParam, ExclusionResultData.ExclusionLevel.None, False)
        If exData.CheckResult = False Then
            'ロールバック
            ret = ex.ExclusionRelease(UserContext, exParam, True)
        End If
    End Sub

    ''' <summary>
    ''' エラーチェック処理
    ''' </summary>
    ''' <returns>True:エラーなし/False:エラーあり</returns>
    ''' <remarks>エラーチェックを行う</remarks>
    Private Function ErrorCheck() As Boolean
        ' The previous error mark is cleared first, so a passing check leaves the field unmarked.
        txtHaniTo.ClearError()

        '期間指定を入力なしで「検索」ボタンが押された場合
        If txtHaniTo.DBValue Is DBNull.Value Then
            Return True
        End If

        '期間指定において、「開始年月～終了年月」（月は無視）の期間が12ヶ月以内でない場合エラー
        Dim Day As Date = DateAdd("yyyy", 1, UserContext.Komonsaki.FromJigyoNendo)
        If Day <= txtHaniTo.Value Then
            txtHaniTo.SetError()
            UIUtil.ShowMessage(UserContext, "Hts_Err_Hani", "", "", "", "", "", "")
            txtHaniTo.Focus()
            Return False
        End If


        Dim hGskData As New GskReportDataHolderData
        Dim GskGW As New GskOut16x1BusinessLogicGW
        Dim GskSourceData As New C_Gsk16x1Data
        hGskData.kikanFrom = UserContext.Komonsaki.FromJigyoNendo
        hGskData.kikanTo = UserContext.Komonsaki.ToJigyoNendo
        ' GetData fills hGskData. The period bounds below are read from the first row of its
        ' CmmKomonsakiShoriKbnData, so that table must hold at least one row or the index access
        ' throws.
        Dim GskReportData = GskGW.GetData(Me.UserContext, hGskData, True)
        GskSourceData.Merge(GskReportData.ReportData)

        GskGW = Nothing
        GskSourceData = Nothing
        Dim endday As DateTime = hGskData.CmmKomonsakiShoriKbnData.M_CmmKomonsakiShoriKbn(0).ToJigyoNendo

        Dim startday As DateTime = hGskData.CmmKomonsakiShoriKbnData.M_CmmKomonsakiShoriKbn(0).FromJigyoNendo


        hGskData = Nothing

        ' The selector is the literal "1", so every call that reaches here sets KubunNumberInyo to
        ' True.
        Select Case "1"
            Case "1"
                KubunNumberInyo = True
            Case Else
                KubunNumberInyo = False
        End Select

        '期中事業月
        If (txtHaniTo.Value < startday) OrElse (endday < txtHaniTo.Value) Then
            txtHaniTo.SetError()
            UIUtil.ShowMessage(UserContext, "Hts_Err_GskHani", "", "", "", "", "", "")
            txtHaniTo.Focus()
            Return False
        End If

        Return True

    End Function

    ''' <summary>
    ''' 月末日取得処理
    ''' </summary>
    ''' <param name="year">年</param>
    ''' <param name="month">月</param>
    ''' <returns>月末日</returns>
    ''' <remarks>年,月から月末日を取得し返す</remarks>
    Private Function GetMonthEndDay(ByVal year As Integer, ByVal month As Integer) As Integer
        ' Months 4, 6, 9 and 11 fall to Case Else and give 30, but so does any value outside 1 to
        ' 12, such as 0 or 13. For February, Date.IsLeapYear decides between 29 and 28 and throws
        ' for years outside 1 to 9999.
        Dim retEndDay As Integer
        Select Case month
            Case 1, 3, 5, 7, 8, 10, 12
                retEndDay = 31
            Case 2
                If Date.IsLeapYear(year) = True Then
                    retEndDay = 29
                Else
                    retEndDay = 28
                End If
            Case Else
                retEndDay = 30
        End Select
        Return retEndDay
    End Function


#End Region

End Class

' Partial form page for the frmHtsY20x03 input screen. Initialize sets up the function keys and
' the fixed guide label, then points the form's table properties at the typed tables in
' HtsShinkokushoYoteiInputData. It runs CalcClass(False) to get an initial calculation, fills the
' municipality combo from the refreshed M_HtsC20x03 rows, and enables the corporate-number field
' by fiscal-year start. CalcClass is the round trip to HtsY20x03CalcLogicGW: it packs the shared
' tables into a DataSet, calls CalcControl or CalcBeppyo, and refills the same local tables from
' the result. In Beppyo mode it first writes the screen into those tables and afterwards pushes
' the result back onto the screen. Exceptions in both paths end in a generic message box and are
' not rethrown.
Option Strict On
Option Explicit On

Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.Dao
Imports Jalnorex.Pap05.Framework.Library.Logic
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.UI.Form
Imports Jalnorex.Pap05.Framework.UI.ServiceGateway
Imports Jalnorex.Pap05.Framework.UI.Validator
Imports System.Math
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025
Imports Jalnorex.Pap05.Hts.Data2025
Imports Microsoft.Office.Interop

Partial Public Class frmHtsY20x03
    Inherits frmHtsShinkokushoYoteiInputTreePageBase

#Region "初期処理"
    ''' <summary>
    ''' 初期表示処理
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <param name="resData"></param>
    ''' <remarks></remarks>
    Public Overrides Sub Initialize(ByVal userContext As UserContextData, ByVal resData As ResultData)
        ' Any exception from here to the end of the block stops the remaining setup and shows only
        ' a generic message. Controls set up before the failure keep their state; the rest stay as
        ' designed.
        Try
            ' The base class is initialized first, so the shared input data and controls it
            ' prepares exist before this page reads them.
            MyBase.Initialize(userContext, resData)

            ' Kept on the form because CalcClass passes UserContext to the calculation gateway and
            ' the corporate-number check below reads the advisory client's fiscal-year start from
            ' it.
            Me.UserContext = userContext

            '画面制御用Function制御
            InitFunctionButton()

            ' The fixed guide text is looked up by this form's Name, so renaming the form changes
            ' which guide text is shown.
            Dim f As New HtsFixGuideLogicGW
            Dim d As HtsFixGuideData = f.GetGuideData(userContext, Me.Name)
            lblKoteiGuide.Text = d.GetGuideinfo(Me.Name)
            ' Font family and size come from HtsCommon, so every screen using that helper shows
            ' the guide in the same style.
            lblKoteiGuide.Font = New System.Drawing.Font(HtsCommon.GetKoteiGuideFontFamily(), HtsCommon.GetKoteiGuideFontSize())


            ' These properties take references to tables held in HtsShinkokushoYoteiInputData.
            ' CalcClass empties and refills those same table instances in place, so these
            ' references keep seeing the recalculated rows.
            Me.TblCmmKomonsakiInfo = HtsShinkokushoYoteiInputData.CmmKomonsakiInfoData.M_CmmKomonsakiInfo()
            Me.TblCmmKomonsakiKeiriTantosha = HtsShinkokushoYoteiInputData.CmmKomonsakiKeiriTantoshaData.M_CmmKomonsakiKeiriTantosha()
            Me.HtsC20x03 = HtsShinkokushoYoteiInputData.HtsC20x03Data.M_HtsC20x03()
            Me.HtsJigyoshoInfo = HtsShinkokushoYoteiInputData.HtsJigyoshoInfoData.M_HtsJigyoshoInfo
            Me.HtsBasicInfo = HtsShinkokushoYoteiInputData.HtsBasicInfoData.M_HtsBasicInfo()
            Me.HtsC20x03xMeisai = HtsShinkokushoYoteiInputData.HtsC20x03MeisaiData.M_HtsC20x03Meisai()

            Me.TblCmmKomonsakiKeiriTantosha = HtsShinkokushoYoteiInputData.CmmKomonsakiKeiriTantoshaData.M_CmmKomonsakiKeiriTantosha
            Me.TblCmmKomonsakiInfo = HtsShinkokushoYoteiInputData.CmmKomonsakiInfoData.M_CmmKomonsakiInfo

            ' The municipality-office table and the local basic-info table are read here but are
            ' not among the tables CalcClass clears and refills.
            Me.TblCmmShikuchosonYakuba = HtsShinkokushoYoteiInputData.CmmShikuchosonYakubaData.M_CmmShikuchosonYakuba()
            Me.TblHtsChihoBasicInfo = HtsShinkokushoYoteiInputData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo()

            ' This page always starts in the post-change layout: the flag is set to False, the new
            ' header panel is shown and the old one is hidden. The initial CalcClass(False) then
            ' runs before any list is built from the data.
            IsBeforeSeidoHenkouNendoKbn = False
            '表示条件
            pnlHeadNew.Show()
            ' Hiding the old header after showing the new one leaves only one header panel
            ' visible.
            pnlHeadOld.Hide()

            '計算処理（初期）
            '================================================================================
            CalcClass(False)
            '================================================================================

            '税務署名をコンボボックスにする
            If HtsShinkokushoYoteiInputData IsNot Nothing Then

                ' The combos are cleared before they are refilled. The order matters: the list is
                ' built after the initial calculation, so the combo reflects the rows returned by
                ' the gateway.
                cboTeishutsusakiName.Items.Clear()

                ' GetShichosonNameList clears cboShikuTyoson again itself, so clearing it here
                ' only matters if that call fails.
                cboShikuTyoson.Items.Clear()

                ' Fills cboShikuTyoson and the parallel name/code lists from the current
                ' M_HtsC20x03 rows.
                GetShichosonNameList()

                ' -1 lies outside the valid combo index range, which starts at 0, so no existing
                ' item counts as the previous selection.
                PreIndex = -1

            End If


            'フォーカス移動系　イベント作成
            '---------------------------------------------
            With guiEltaxTeishutsusaki

                ' The guide control gets its title and target text box before the observer is
                ' created on the next statement.
                .GuideTitle = HtsGuideObserver.GetEltaxTeishutsusakiGuidTitle()

                ' txtEltaxTeishutsusakiGuide is the text box that this guide control is attached
                ' to.
                .TargetControl = txtEltaxTeishutsusakiGuide

            End With

            ' The observer is created with this form and the configured guide control, and is kept
            ' in a field so it lives as long as the page.
            Me.guiTeishutsusakiObserver = New HtsGuideObserver(Me, guiEltaxTeishutsusaki)

            '全日の場合は法人番号を表示しない
            If Me.UserContext.Komonsaki.FromJigyoNendo < DateValue("2016/01/01") Then
                ' Worked example: a fiscal year starting 2015/04/01 is before 2016/01/01, so the
                ' label and text box are disabled and left unfilled. A start of 2016/04/01 takes
                ' the Else branch.
                Me.lblHojinNumber.Enabled = False
                UIUtil.SetEnable(Me.txtHojinNumber, False, UIUtil.TextState.All)
            Else
                ' The corporate number is read from row 0 of M_CmmKomonsakiInfo, which the initial
                ' CalcClass refilled. If that table came back empty, the index throws and control
                ' goes to the Catch.
                HtsCommon.SetNValue(Me.txtHojinNumber, HtsShinkokushoYoteiInputData.CmmKomonsakiInfoData.M_CmmKomonsakiInfo(0).NHojinNumber)
                Me.lblHojinNumber.Enabled = True
                UIUtil.SetEnable(Me.txtHojinNumber, True, UIUtil.TextState.All)
            End If


        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面を開く時の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try

    End Sub

    ''' <summary>
    ''' 市町村名リストを取得
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub GetShichosonNameList()
        '自治体カナコード（Arraylistのcode）
        arrListCode.Clear()
        '自治体カナ（Arraylistのtext）
        arrListName.Clear()

        'データテーブルにレコード情報を読み込む
        Dim dtblHtsC20x03DataTable As HtsC20x03Data.M_HtsC20x03DataTable = HtsShinkokushoYoteiInputData.HtsC20x03Data.M_HtsC20x03

        'レコード数分のデータをセレクト　 
        For i = 0 To dtblHtsC20x03DataTable.Count - 1

            'Null以外のデータがある場合
            If Not dtblHtsC20x03DataTable(i).IsShichosonNameNull Then
                ' A name and its code are added together, and rows with a null name are skipped
                ' whole. This keeps index i in arrListName, in arrListCode and in the combo
                ' pointing at the same municipality.
                arrListName.Add(dtblHtsC20x03DataTable(i).ShichosonName)
                arrListCode.Add(dtblHtsC20x03DataTable(i).ShikuchosonCode)
            End If

        Next

        'コンボボックス内にある中身をクリア
        cboShikuTyoson.Items.Clear()

        '市町村名の数分追加
        For i = 0 To arrListName.Count - 1
            ' Trailing blanks are trimmed only for display, so the combo text can be shorter than
            ' the matching untrimmed entry in arrListName.
            cboShikuTyoson.Items.Add(CStr(arrListName.Item(i)).TrimEnd())
        Next

    End Sub

    ''' <summary>
    ''' 画面データをもとにして計算処理
    ''' </summary>
    ''' <param name="IsBeppyo"></param>
    ''' <remarks></remarks>
    Private Sub CalcClass(ByVal IsBeppyo As Boolean)
        ' A failure in the gateway call leaves the local tables untouched. A failure during the
        ' copy-back, after the tables were cleared, can leave them empty or partly filled before
        ' the message is shown.
        Try

            ' Created per call; CalcClass keeps no gateway state between calculations.
            Dim Gw As New HtsY20x03CalcLogicGW

            ' In Beppyo mode the screen values are written into the shared tables first, so the
            ' calculation sees the user's current edits rather than the last loaded values.
            If IsBeppyo Then
                '別表系のファイルに書き込み
                UpdateData()
                UpdateMeisaiData()

            End If

            Dim dsSend As New DataSet
            Dim dsReceive As New DataSet

            dsSend.Clear()
            dsReceive.Clear()

            'データテーブルの統合
            dsSend.Merge(HtsShinkokushoYoteiInputData.HtsC20x03Data.M_HtsC20x03)
            ' Merge copies each table's schema and rows into dsSend. The gateway works on these
            ' copies, and the local tables are only changed by the refill further down.
            dsSend.Merge(HtsShinkokushoYoteiInputData.HtsC20x03MeisaiData.M_HtsC20x03Meisai)
            ' M_HtsC20Meisai, merged two lines below, is sent as input but is not among the tables
            ' cleared and refilled from the result.
            dsSend.Merge(HtsShinkokushoYoteiInputData.HtsC22x02MeisaiData.M_HtsC22x02Meisai)
            dsSend.Merge(HtsShinkokushoYoteiInputData.HtsC20MeisaiData.M_HtsC20Meisai)
            dsSend.Merge(HtsShinkokushoYoteiInputData.HtsC20JigyoshoMeisaiData.M_HtsC20JigyoshoMeisai)
            dsSend.Merge(HtsShinkokushoYoteiInputData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo)
            dsSend.Merge(HtsShinkokushoYoteiInputData.HtsBasicInfoData.M_HtsBasicInfo)
            dsSend.Merge(HtsShinkokushoYoteiInputData.CmmKomonsakiInfoData.M_CmmKomonsakiInfo)

            ' A DataTable can belong to only one DataSet, so each rate table is added as a Copy.
            ' Adding the original table would throw because it already belongs to the input
            ' dataset. The rate tables are sent only as calculation input.
            dsSend.Tables.Add(HtsShinkokushoYoteiInputData.CmmZeiritsuShiHojinData.M_CmmZeiritsuShiHojin.Copy)
            dsSend.Tables.Add(HtsShinkokushoYoteiInputData.CmmZeiritsuShiKintoData.M_CmmZeiritsuShiKinto.Copy)
            dsSend.Tables.Add(HtsShinkokushoYoteiInputData.CmmZeiritsuKenHojinData.M_CmmZeiritsuKenHojin.Copy)
            dsSend.Tables.Add(HtsShinkokushoYoteiInputData.CmmZeiritsuKenKintoData.M_CmmZeiritsuKenKinto.Copy)
            dsSend.Tables.Add(HtsShinkokushoYoteiInputData.CmmZeiritsuTokubetsukuKintoData.M_CmmZeiritsuTokubetsukuKinto.Copy)
            dsSend.Tables.Add(HtsShinkokushoYoteiInputData.CmmZeiritsuGaikeiGaiData.M_CmmZeiritsuGaikeiGai.Copy)
            dsSend.Tables.Add(HtsShinkokushoYoteiInputData.CmmZeiritsuGaikeiData.M_CmmZeiritsuGaikei.Copy)

            ' Beppyo mode calls CalcBeppyo after the screen was saved into the tables. The initial
            ' load and other callers passing False call CalcControl.
            If IsBeppyo Then
                dsReceive = Gw.CalcBeppyo(UserContext, dsSend)
            Else
                dsReceive = Gw.CalcControl(UserContext, dsSend)
            End If


            '書き込みデータをクリア
            HtsShinkokushoYoteiInputData.HtsC20x03Data.M_HtsC20x03.Clear()
            ' Clearing before the refill makes the returned rows replace the old ones instead of
            ' being appended. Clearing the existing instances, rather than swapping in new tables,
            ' keeps references such as Me.HtsC20x03 valid.
            HtsShinkokushoYoteiInputData.HtsC20x03MeisaiData.M_HtsC20x03Meisai.Clear()
            HtsShinkokushoYoteiInputData.HtsC22x02MeisaiData.M_HtsC22x02Meisai.Clear()
            HtsShinkokushoYoteiInputData.HtsC20JigyoshoMeisaiData.M_HtsC20JigyoshoMeisai.Clear()
            HtsShinkokushoYoteiInputData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo.Clear()
            HtsShinkokushoYoteiInputData.HtsBasicInfoData.M_HtsBasicInfo.Clear()
            HtsShinkokushoYoteiInputData.CmmKomonsakiInfoData.M_CmmKomonsakiInfo.Clear()

            'データの入れ替え
            For i As Integer = 0 To dsReceive.Tables("M_HtsC20x03").Rows.Count - 1
                ' Each returned row is copied into a new row of the local table because a DataRow
                ' cannot be added to a table other than its own.
                Dim htsC20x03Row As HtsC20x03Data.M_HtsC20x03Row
                htsC20x03Row = HtsShinkokushoYoteiInputData.HtsC20x03Data.M_HtsC20x03.NewM_HtsC20x03Row
                ' ItemArray copies values by column position, so the returned table must have the
                ' same column order as the local typed table. The DirectCast also needs the
                ' returned rows to be of the typed row class. A table name missing from dsReceive
                ' yields Nothing and ends in the Catch.
                htsC20x03Row.ItemArray = DirectCast(dsReceive.Tables("M_HtsC20x03").Rows(i), HtsC20x03Data.M_HtsC20x03Row).ItemArray
                HtsShinkokushoYoteiInputData.HtsC20x03Data.M_HtsC20x03.Rows.Add(htsC20x03Row)
            Next i
            ' The remaining loops repeat the same clear-then-copy pattern for the detail,
            ' office-detail, local basic-info, basic-info and advisory-client tables.
            For i As Integer = 0 To dsReceive.Tables("M_HtsC20x03Meisai").Rows.Count - 1
                Dim htsC20x03MeisaiRow As HtsC20x03MeisaiData.M_HtsC20x03MeisaiRow
                htsC20x03MeisaiRow = HtsShinkokushoYoteiInputData.HtsC20x03MeisaiData.M_HtsC20x03Meisai.NewM_HtsC20x03MeisaiRow
                htsC20x03MeisaiRow.ItemArray = DirectCast(dsReceive.Tables("M_HtsC20x03Meisai").Rows(i), HtsC20x03MeisaiData.M_HtsC20x03MeisaiRow).ItemArray
                HtsShinkokushoYoteiInputData.HtsC20x03MeisaiData.M_HtsC20x03Meisai.Rows.Add(htsC20x03MeisaiRow)
            Next i
            For i As Integer = 0 To dsReceive.Tables("M_HtsC22x02Meisai").Rows.Count - 1
                Dim htsC22x02MeisaiRow As HtsC22x02MeisaiData.M_HtsC22x02MeisaiRow
                htsC22x02MeisaiRow = HtsShinkokushoYoteiInputData.HtsC22x02MeisaiData.M_HtsC22x02Meisai.NewM_HtsC22x02MeisaiRow
                htsC22x02MeisaiRow.ItemArray = DirectCast(dsReceive.Tables("M_HtsC22x02Meisai").Rows(i), HtsC22x02MeisaiData.M_HtsC22x02MeisaiRow).ItemArray
                HtsShinkokushoYoteiInputData.HtsC22x02MeisaiData.M_HtsC22x02Meisai.Rows.Add(htsC22x02MeisaiRow)
            Next i
            For i As Integer = 0 To dsReceive.Tables("M_HtsC20JigyoshoMeisai").Rows.Count - 1
                Dim htsC20JigyoshoMeisaiRow As HtsC20JigyoshoMeisaiData.M_HtsC20JigyoshoMeisaiRow
                htsC20JigyoshoMeisaiRow = HtsShinkokushoYoteiInputData.HtsC20JigyoshoMeisaiData.M_HtsC20JigyoshoMeisai.NewM_HtsC20JigyoshoMeisaiRow
                htsC20JigyoshoMeisaiRow.ItemArray = DirectCast(dsReceive.Tables("M_HtsC20JigyoshoMeisai").Rows(i), HtsC20JigyoshoMeisaiData.M_HtsC20JigyoshoMeisaiRow).ItemArray
                HtsShinkokushoYoteiInputData.HtsC20JigyoshoMeisaiData.M_HtsC20JigyoshoMeisai.Rows.Add(htsC20JigyoshoMeisaiRow)
            Next i
            For i As Integer = 0 To dsReceive.Tables("M_HtsChihoBasicInfo").Rows.Count - 1
                Dim htsChihoBasicInfoRow As HtsChihoBasicInfoData.M_HtsChihoBasicInfoRow
                htsChihoBasicInfoRow = HtsShinkokushoYoteiInputData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo.NewM_HtsChihoBasicInfoRow
                htsChihoBasicInfoRow.ItemArray = DirectCast(dsReceive.Tables("M_HtsChihoBasicInfo").Rows(i), HtsChihoBasicInfoData.M_HtsChihoBasicInfoRow).ItemArray
                HtsShinkokushoYoteiInputData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo.Rows.Add(htsChihoBasicInfoRow)
            Next i
            For i As Integer = 0 To dsReceive.Tables("M_HtsBasicInfo").Rows.Count - 1
                Dim htsBasicInfoRow As HtsBasicInfoData.M_HtsBasicInfoRow
                htsBasicInfoRow = HtsShinkokushoYoteiInputData.HtsBasicInfoData.M_HtsBasicInfo.NewM_HtsBasicInfoRow
                htsBasicInfoRow.ItemArray = DirectCast(dsReceive.Tables("M_HtsBasicInfo").Rows(i), HtsBasicInfoData.M_HtsBasicInfoRow).ItemArray
                HtsShinkokushoYoteiInputData.HtsBasicInfoData.M_HtsBasicInfo.Rows.Add(htsBasicInfoRow)
            Next i
            For i As Integer = 0 To dsReceive.Tables("M_CmmKomonsakiInfo").Rows.Count - 1
                Dim cmmKomonsakiInfoRow As CmmKomonsakiInfoData.M_CmmKomonsakiInfoRow
                cmmKomonsakiInfoRow = HtsShinkokushoYoteiInputData.CmmKomonsakiInfoData.M_CmmKomonsakiInfo.NewM_CmmKomonsakiInfoRow
                cmmKomonsakiInfoRow.ItemArray = DirectCast(dsReceive.Tables("M_CmmKomonsakiInfo").Rows(i), CmmKomonsakiInfoData.M_CmmKomonsakiInfoRow).ItemArray
                HtsShinkokushoYoteiInputData.CmmKomonsakiInfoData.M_CmmKomonsakiInfo.Rows.Add(cmmKomonsakiInfoRow)
            Next i

            ' Only Beppyo mode pushes the refreshed tables back onto the screen. IsSettingData is
            ' raised around the municipality-change handling and the detail refresh so they run as
            ' programmatic updates. With no Finally, an exception between raising and clearing the
            ' flag leaves it True when the Catch runs.
            If IsBeppyo Then

                'データ設定中
                IsSettingData = True

                '市町村名変更イベント呼び出し

                cboShikuTyosonChanged()

                'データ設定中
                SetHtsC20x03Meisai()

                'データ設定中解除
                IsSettingData = False

            End If

            '（保存後・全消去後・前年情報複写後）起動時の情報で再計算チェックを行う
            UpdateZeiritsuChangeCheckData()


        Catch ex As Exception
            ' As in Initialize, the exception itself is not shown, only the generic message.
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try

    End Sub

    ''' <summary>
    ''' ファンクションボタン・入力項目の初期設定
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub InitFunctionButton()
        ' The function key bar is found on the parent form by the name uclBaseFunction and must be
        ' a JalnorexFunctionControl.
        Dim functionControl As JalnorexFunctionControl = DirectCast(UIUtil.FindControl(Me.ParentForm, "uclBaseFunction"), JalnorexFunctionControl)

        ' Layout of the function keys: F1–F3, F10, F12, SF1 and SF12 are enabled with captions.
        ' F4–F6, F8, F9 and SF2–SF11 are disabled with empty captions, and F11 is not touched
        ' here.
        functionControl.F1Enabled = True
        functionControl.F1KeyText = "ヘルプ"
        functionControl.F2Enabled = True
        functionControl.F2KeyText = "前へ"
        functionControl.F3Enabled = True
        functionControl.F3KeyText = "次へ"
        functionControl.F4Enabled = False
        functionControl.F4KeyText = ""
        functionControl.F5Enabled = False
        functionControl.F5KeyText = ""
        functionControl.F6Enabled = False
        functionControl.F6KeyText = ""
        ' F7's state is decided by SetF7KeyEnable rather than being fixed in this list.
        SetF7KeyEnable()
        functionControl.F8Enabled = False
        functionControl.F8KeyText = ""
        functionControl.F9Enabled = False
        functionControl.F9KeyText = ""
        functionControl.F10Enabled = True
        functionControl.F10KeyText = "確認へ"
        functionControl.F12Enabled = True
        functionControl.F12KeyText = "終了"
        functionControl.SF1Enabled = True
        functionControl.SF1KeyText = "分割表示"
        functionControl.SF2Enabled = False
        functionControl.SF2KeyText = ""
        functionControl.SF3Enabled = False
        functionControl.SF3KeyText = ""
        functionControl.SF4Enabled = False
        functionControl.SF4KeyText = ""
        functionControl.SF5Enabled = False
        functionControl.SF5KeyText = ""
        functionControl.SF6Enabled = False
        functionControl.SF6KeyText = ""
        functionControl.SF7Enabled = False
        functionControl.SF7KeyText = ""
        functionControl.SF8Enabled = False
        functionControl.SF8KeyText = ""
        functionControl.SF9Enabled = False
        functionControl.SF9KeyText = ""
        functionControl.SF10Enabled = False
        functionControl.SF10KeyText = ""
        functionControl.SF11Enabled = False
        functionControl.SF11KeyText = ""
        functionControl.SF12Enabled = True
        functionControl.SF12KeyText = "全終了"

        ' The panel is taken out of the Tab order. Below, amount, month and count fields get
        ' ImeMode.Disable so they take direct numeric input; name and address fields open in
        ' Hiragana; furigana fields open in half-width Katakana.
        pnlShoriJiko.TabStop = False
        txtKanyoZeirishi.ImeMode = ImeMode.Hiragana
        txtHojinzeiWarigaku1.ImeMode = ImeMode.Disable
        txtShozaichi1.ImeMode = ImeMode.Hiragana
        txtJugyoShumoku.ImeMode = ImeMode.Hiragana
        txtShozaichi2.ImeMode = ImeMode.Hiragana
        txtYoteiShinkokuZeigaku.ImeMode = ImeMode.Disable
        txtShihonShutsushiKingaku1.ImeMode = ImeMode.Disable
        txtZenJigyoNendoTsuki.ImeMode = ImeMode.Disable
        txtTokiHojinZeiWarigaku.ImeMode = ImeMode.Disable
        txtHojinFurigana.ImeMode = ImeMode.KatakanaHalf
        txtHojinName.ImeMode = ImeMode.Hiragana
        txtDaihyoFrigana.ImeMode = ImeMode.KatakanaHalf
        txtJimushoTsukisu.ImeMode = ImeMode.Disable
        txtKeiriSekininshaName.ImeMode = ImeMode.Hiragana
        txtDaihyoName.ImeMode = ImeMode.Hiragana
        ' Caps the representative's name at 30 characters as typed into the box.
        txtDaihyoName.MaxLength = 30
        txtKintoWarigakuCalc.ImeMode = ImeMode.Disable
        txtKintoWarigaku.ImeMode = ImeMode.Disable
        txtJimushoMeisho1.ImeMode = ImeMode.Hiragana
        txtJimushoShozaichi1.ImeMode = ImeMode.Hiragana
        txtJimushoMeisho2.ImeMode = ImeMode.Hiragana
        txtJimushoShozaichi2.ImeMode = ImeMode.Hiragana
        txtShitoHitokuKin.ImeMode = ImeMode.Disable
        txtHo15Jo4.ImeMode = ImeMode.Disable
        txtCalcHojinzei.ImeMode = ImeMode.Disable
        ' The district-name boxes for rows 1 to 8 are explicitly enabled here; row 9 only gets its
        ' IME mode.
        txtshiteiKumei1.ImeMode = ImeMode.Hiragana
        txtshiteiKumei1.Enabled = True
        txtShiteiTsukisu1.ImeMode = ImeMode.Disable
        txtShiteiJugyoshaSu1.ImeMode = ImeMode.Disable
        txtShiteiKintoWarigaku1.ImeMode = ImeMode.Disable
        txtshiteiKumei2.ImeMode = ImeMode.Hiragana
        txtshiteiKumei2.Enabled = True
        txtShiteiTsukisu2.ImeMode = ImeMode.Disable
        txtShiteiJugyoshaSu2.ImeMode = ImeMode.Disable
        txtShiteiKintoWarigaku2.ImeMode = ImeMode.Disable
        txtshiteiKumei3.ImeMode = ImeMode.Hiragana
        txtshiteiKumei3.Enabled = True
        txtShiteiTsukisu3.ImeMode = ImeMode.Disable
        txtShiteiJugyoshaSu3.ImeMode = ImeMode.Disable
        txtShiteiKintoWarigaku3.ImeMode = ImeMode.Disable
        txtshiteiKumei4.ImeMode = ImeMode.Hiragana
        txtshiteiKumei4.Enabled = True
        txtShiteiTsukisu4.ImeMode = ImeMode.Disable
        txtShiteiJugyoshaSu4.ImeMode = ImeMode.Disable
        txtShiteiKintoWarigaku4.ImeMode = ImeMode.Disable
        txtshiteiKumei5.ImeMode = ImeMode.Hiragana
        txtshiteiKumei5.Enabled = True
        txtShiteiTsukisu5.ImeMode = ImeMode.Disable
        txtShiteiJugyoshaSu5.ImeMode = ImeMode.Disable
        txtShiteiKintoWarigaku5.ImeMode = ImeMode.Disable
        txtshiteiKumei6.ImeMode = ImeMode.Hiragana
        txtshiteiKumei6.Enabled = True
        txtShiteiTsukisu6.ImeMode = ImeMode.Disable
        txtShiteiJugyoshaSu6.ImeMode = ImeMode.Disable
        txtShiteiKintoWarigaku6.ImeMode = ImeMode.Disable
        txtshiteiKumei7.ImeMode = ImeMode.Hiragana
        txtshiteiKumei7.Enabled = True
        txtShiteiTsukisu7.ImeMode = ImeMode.Disable
        txtShiteiJugyoshaSu7.ImeMode = ImeMode.Disable
        txtShiteiKintoWarigaku7.ImeMode = ImeMode.Disable
        txtshiteiKumei8.ImeMode = ImeMode.Hiragana
        txtshiteiKumei8.Enabled = True
        txtShiteiTsukisu8.ImeMode = ImeMode.Disable
        txtShiteiJugyoshaSu8.ImeMode = ImeMode.Disable
        txtShiteiKintoWarigaku8.ImeMode = ImeMode.Disable
        txtshiteiKumei9.ImeMode = ImeMode.Hiragana
        txtShiteiTsukisu9.ImeMode = ImeMode.Disable
        txtShiteiJugyoshaSu9.ImeMode = ImeMode.Disable
        txtShiteiKintoWarigaku9.ImeMode = ImeMode.Disable
        txtHojinzeiWarigaku.ImeMode = ImeMode.Disable
        txtZennenMeisaiShichosonTokuteiKifuKojo.ImeMode = ImeMode.Disable
        txtGaikokuHojinKojo.ImeMode = ImeMode.Disable
        txtKasoKeiriKojo.ImeMode = ImeMode.Disable
        txtSozeiJoyakuKojo.ImeMode = ImeMode.Disable
        txtZennenMeisaiNoufuHojinzeiKbn.ImeMode = ImeMode.Disable
        txtShitoHitokuKinWarigaku.ImeMode = ImeMode.Disable
        ' The difference amount is display-only: it cannot be edited and Tab skips it.
        txtSashihikiHojinzei.ReadOnly = True
        txtSashihikiHojinzei.TabStop = False
        txtShihonShutsushiKingaku2.ImeMode = ImeMode.Disable
        ' The phone number stays enabled but out of the Tab order, so it is reached only by
        ' clicking it.
        txtTelNo.Enabled = True
        txtTelNo.TabStop = False
    End Sub

#End Region

End Class

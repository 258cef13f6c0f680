' Drives the page for entering a return's basic data: the corporation type and its checkboxes, the
' small-corporation flag, the return type, the interim calculation period, and two fiscal-year
' month counts that are computed unless switched to overwrite. PageAfterSelect sets up the header,
' function keys and guide. SetData then copies row 0 of the basic-info table and the Komonsaki
' dates onto the controls, and DateKeisan and the two Enable helpers settle derived values and
' enabled states. Event handlers reapply those rules during editing. Leaving the page runs
' PageCheck, UpdateData (which writes row 0 back and calls the save gateways) and YearCheck, in
' that order.
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025
Imports Jalnorex.Pap05.Framework.UI.ServiceGateway


''' <summary>
''' 申告情報入力画面
''' </summary>
''' <remarks></remarks>
<ClassVersion("10.1.0")> _
Public Class frmHtsBasicInfoEntry
    Inherits frmHtsBasicTreePageBase

    ''' <summary>
    ''' ChushoHojin and HiChushoHojin are the two values kept in the HiChushoHojinKbn column.
    ''' SetData checks chkHiChushoHojinKbn only when the column equals HiChushoHojin, and UpdateData
    ''' writes one or the other from the checkbox.
    ''' </summary>
    Private Const ChushoHojin As String = "0" '中小法人


    Private Const HiChushoHojin As String = "1" '非中小法人

    Private Const TsujyoHojin As String = "0" '普通法人

    ''' <summary>
    ''' NashiKbn, KaisanKbn and SeisanKbn serve two columns. In ShinkokuKbn, "0", "1" and "2" go
    ''' with optShinkokuKbn0 to optShinkokuKbn2. SeisanHojinKbn is read through m_SeisanHojinKbn and
    ''' directly in UpdateData.
    ''' </summary>
    Private Const NashiKbn As String = "0" 'なし

    Private Const KaisanKbn As String = "1" '解散

    Private Const SeisanKbn As String = "2" '清算

    ''' <summary>
    ''' Assigned from HtsBasicInfoData by SetData, and every edit goes to row 0 of M_HtsBasicInfo.
    ''' The F5 handler and the overwrite handler reload these two fields before using them, so they
    ''' work even if SetData has not run.
    ''' </summary>
    Private TblCmmKomonsakiInfo As CmmKomonsakiInfoData  '顧問先情報

    Private TblHtsBasicInfo As HtsBasicInfoData  '基本情報

    ''' <summary>
    ''' UpdateData skips the B02, B05x02 and B11x01x02 save calls when the matching table has no
    ''' rows.
    ''' </summary>
    Private TblHtsB02Data As HtsB02Data 'B02表
    Private TblHtsB05x02Data As HtsB05x02Data  'B05x02表
    Private TblHtsB11x01x02Data As HtsB11x01x02Data
    Private TblHtsB11x01x02MeisaiData As HtsB11x01x02MeisaiData
    Private TblHtsB14x02Data As HtsB14x02Data
    Private TblHtsC06Data As HtsC06Data 'C06表

    Private m_JigyoNendoTsukiRoundUpKbn As Boolean
    ''' <summary>
    ''' Overwrite state of the round-down month box, held in m_JigyoNendoTsukiRoundDownkbn. SetData
    ''' loads it from JigyoNendoTsukiRoundDownKbn, using False when null. F5 and the overwrite
    ''' handler flip it together with the box's IsOverWrite, and UpdateData writes it back to the
    ''' same column.
    ''' </summary>
    Private Property JigyoNendoTsukiRoundDownkbn() As Boolean
        Get
            Return m_JigyoNendoTsukiRoundDownkbn
        End Get
        Set(value As Boolean)
            m_JigyoNendoTsukiRoundDownkbn = value
        End Set
    End Property

    ''' <summary>
    ''' Same role as JigyoNendoTsukiRoundDownkbn, for the round-up month box and the
    ''' JigyoNendoTsukiRoundUpKbn column.
    ''' </summary>
    Private Property JigyoNendoTsukiRoundUpKbn() As Boolean
        Get
            Return m_JigyoNendoTsukiRoundUpKbn
        End Get
        Set(value As Boolean)
            m_JigyoNendoTsukiRoundUpKbn = value
        End Set
    End Property


    Private m_JigyoNendoTsukiRoundDownkbn As Boolean
    Private boolShiftKey As Boolean

    ''' <summary>
    ''' Copied from SeisanHojinKbn in SetData and read by ShinkokuKbnAndSeisanHojinKbnEnable. It
    ''' stays empty until SetData has run, and an empty value matches none of the three codes tested
    ''' there.
    ''' </summary>
    Private m_SeisanHojinKbn As String = String.Empty

    Public Enum GyosyukbnKbn
        Seizougyou = 0
        Hiseizougyou = 1
    End Enum

    Public Enum Bunkatsu
        Jyuugyousyasuu = 0
        Koteisisan = 1
        Kidounoentyou = 3
    End Enum

    ''' <summary>
    ''' In-memory form of the selected return-type option. Kakuteisinkoku goes with optShinkokuKbn0
    ''' and code "0", Syuuseikakutei with optShinkokuKbn1 and "1", and Tyuukansinkoku with
    ''' optShinkokuKbn2 and "2".
    ''' </summary>
    Public Enum ShinkokuKbn
        Kakuteisinkoku
        Syuuseikakutei
        Tyuukansinkoku
    End Enum

    ''' <summary>
    ''' Selection as it stood before the current CheckedChanged. optShinkokuKbn_CheckedChanged
    ''' compares it with the newly checked option to decide whether to prompt, and its Finally block
    ''' brings it up to date.
    ''' </summary>
    Private m_SelectShinkokuKbn As ShinkokuKbn = ShinkokuKbn.Kakuteisinkoku
    ''' <summary>
    ''' When True, the next optShinkokuKbn_CheckedChanged skips prompts, recalculation and enabling,
    ''' and only resets this flag. SetData sets it to True before assigning the stored option and
    ''' False afterwards. The handler itself sets it after reverting a selection.
    ''' </summary>
    Private m_ShinkokuKbnMukou As Boolean = False

    ''法人区分列挙型
    Public Enum HojinKbn
        ''' <summary>
        ''' Stored in HojinKbn as the text of the value, "0" to "4", matching optHojinKbn0 to
        ''' optHojinKbn4.
        ''' </summary>
        Futuuhoujin = 0         ''普通法人
        Kouekihoujin = 1        ''公益法人
        Kyoudoukumiai = 2       ''協同組合
        Tokuteinokyoudoukumiai = 3    ''特定の協同組合
        Iryouhoujin = 4         ''医療法人
    End Enum

    Public Enum FutsuHojinIppanShadanKbn
        HiFutsuHojinIppanShadan = 0         ''非一般社団法人等
        FutsuHojinIppanShadan = 1           ''一般社団法人等
    End Enum

    Public Enum KoekiHojinKoekiShadanKbn
        HiKoekiHojinKoekiShadan = 0         ''非公益社団法人等
        KoekiHojinKoekiShadan = 1           ''公益社団法人等
    End Enum

    Public Enum KoekiHojinIppanShadanKbn
        HiKoekiHojinIppanShadan = 0         ''非一般社団法人等（非営利型法人）
        KoekiHojinIppanShadan = 1           ''一般社団法人等（非営利型法人）
    End Enum

    ''' <summary>
    '''     コンストラクタ
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub New()
        MyBase.New()

        '此の呼び出しは、Windows フォーム デザイナーで必要です。
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' 　ファンクションキー初期設定
    ''' </summary>
    ''' <remarks></remarks>
#Region "F1ハンドラ"
    ''' <summary>
    ''' Sets up the parent form's function bar for this page: F1, F2, F3, F10, F12 and Shift+F1 get
    ''' captions and are enabled, and the rest are disabled and blank. F5 starts off and is switched
    ''' on by txtF5Multi_Enter only while a month box has focus. If FindControl returns Nothing, the
    ''' With block fails, and the Catch only shows a message.
    ''' </summary>
    Private Sub InitFunctionButton()

        Dim uclBaseFuncAs As JalnorexFunctionControl = CType(UIUtil.FindControl(Me.ParentForm, "uclBaseFunction"), JalnorexFunctionControl)
        Try
            With uclBaseFuncAs
                .F1Enabled = True
                .F1KeyText = "ヘルプ"

                .F2Enabled = True
                .F2KeyText = "前ヘ"

                .F3Enabled = True
                .F3KeyText = "次ヘ"

                .F4Enabled = False
                .F4KeyText = ""

                .F5Enabled = False
                .F5KeyText = ""

                .F6Enabled = False
                .F6KeyText = ""

                .F7Enabled = False
                .F7KeyText = ""

                .F8Enabled = False
                .F8KeyText = ""

                .F9Enabled = False
                .F9KeyText = ""

                .F10Enabled = True
                .F10KeyText = "確認へ"

                .F11Enabled = False
                .F11KeyText = ""

                .F12Enabled = True
                .F12KeyText = "終了"
                .SF12KeyText = ""
                .SF12Enabled = False


                .SF1KeyText = "項目ﾍﾙﾌﾟ"
                .SF1Enabled = True
                .SF2Enabled = False
                .SF2KeyText = ""

                .SF3Enabled = False
                .SF3KeyText = ""

                .SF4Enabled = False
                .SF4KeyText = ""

                .SF5Enabled = False
                .SF5KeyText = ""

                .SF6Enabled = False
                .SF6KeyText = ""

                .SF7Enabled = False
                .SF7KeyText = ""

                .SF8Enabled = False
                .SF8KeyText = ""

                .SF9Enabled = False
                .SF9KeyText = ""

                .SF10Enabled = False
                .SF10KeyText = ""

                .SF11Enabled = False
                .SF11KeyText = ""
            End With
        Catch pExcept As Exception

            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。")
        End Try
    End Sub
#End Region

    ''' <summary>
    ''' Lets the base class initialise first, then keeps the context that later steps read through
    ''' UserContext: header load, guide, month calculation and messages.
    ''' </summary>
    Public Overloads Overrides Sub Initialize(ByVal userContextData As Framework.Data.UserContextData, ByVal resData As Framework.Data.ResultData)

        Try
            MyBase.Initialize(userContextData, resData)
            Me.UserContext = userContextData

        Catch pExcept As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。")
        End Try
    End Sub
#Region "select"
    ''' <summary>
    ''' Runs when the page is selected. Nothing is loaded unless HtsBasicInfoData, its basic-info
    ''' table and its Komonsaki table are all present. The header, function keys and fixed guide are
    ''' set up before SetData fills the controls.
    ''' </summary>
    Protected Overrides Sub PageAfterSelect()

        Try
            If Not Me.HtsBasicInfoData Is Nothing Then
                If Not Me.HtsBasicInfoData.HtsBasicInfoData Is Nothing Then
                    If Not Me.HtsBasicInfoData.CmmKomonsakiInfo Is Nothing Then
                        UclHtsHeader2.Load_control(Me.UserContext.JimushoID, _
                                                                  Me.UserContext.User.UserID, _
                                                                  Me.UserContext.User.Password, _
                                                                  Me.UserContext.SubSystemVersion, _
                                                                  Me.UserContext.Komonsaki.NaibuID)

                        InitFunctionButton()

                        'ヘルプガイド取得
                        Dim datGuide As Hts.Data2025.HtsFixGuideData
                        Dim GuideLogicGW As New HtsFixGuideLogicGW
                        ' The guide is fetched by this form's Name, so renaming the form changes
                        ' which guide text is found.
                        datGuide = GuideLogicGW.GetGuideData(UserContext, Me.Name)

                        lblKoteiGuide.Text = datGuide.GetGuideinfo(Me.Name)
                        '　Ｗｉｎｄｏｗｓフォームのみ記述
                        lblKoteiGuide.Font = New Font(Hts.UI2025.HtsCommon.GetKoteiGuideFontFamily, Hts.UI2025.HtsCommon.GetKoteiGuideFontSize)

                        '表示する
                        SetData()

                    End If
                End If
            End If
        Catch pExcept As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。")
        End Try
    End Sub

    ''' <summary>表示</summary>
    ''' <remarks></remarks>
    Private Sub SetData()
        Dim utilDis As DateUtil
        Dim RiStr As String
        Dim numDiNian As JapaneseEra
        Dim YueStr As String
        Dim NianNUM As Integer
        Dim NianStr As String

        ' Order matters here. The corporation-type and return-type options are set first, which
        ' raises their CheckedChanged handlers. Next, month boxes in overwrite mode are filled.
        ' Then DateKeisan fills the boxes not in overwrite mode, and the two Enable helpers apply
        ' the final enabled states.
        Try

            Me.UclHtsHeader2.TabStop = False

            '顧問先情報
            TblCmmKomonsakiInfo = Me.HtsBasicInfoData.CmmKomonsakiInfo
            '基本情報
            TblHtsBasicInfo = Me.HtsBasicInfoData.HtsBasicInfoData


            'B11x01x02表
            TblHtsB11x01x02Data = Me.HtsBasicInfoData.HtsB11x01x02Data
            TblHtsB11x01x02MeisaiData = Me.HtsBasicInfoData.HtsB11x01x02MeisaiData
            'B14x02表
            TblHtsB14x02Data = Me.HtsBasicInfoData.HtsB14x02Data

            'C06表
            TblHtsC06Data = Me.HtsBasicInfoData.HtsC06Data

            'B02表
            TblHtsB02Data = Me.HtsBasicInfoData.HtsB02Data

            'B05x02表
            TblHtsB05x02Data = Me.HtsBasicInfoData.HtsB05x02Data

            ' Both the basic-info table and the Komonsaki table need a row. Otherwise only the
            ' table fields above are assigned and the controls keep their designer state.
            If TblHtsBasicInfo.M_HtsBasicInfo.Count > 0 And TblCmmKomonsakiInfo.M_CmmKomonsakiInfo.Count > 0 Then
                '法人区分
                If Not Microsoft.VisualBasic.IsDBNull(TblHtsBasicInfo.M_HtsBasicInfo(0).HojinKbn) Then
                    ' HojinKbn holds the enum value as text, so "3" checks optHojinKbn3. Any other
                    ' value leaves through Exit Sub, so nothing below is set: no checkboxes,
                    ' dates, return type, month counts or enabled states.
                    Select Case TblHtsBasicInfo.M_HtsBasicInfo(0).HojinKbn
                        Case CStr(HojinKbn.Futuuhoujin)
                            optHojinKbn0.Checked = True
                        Case CStr(HojinKbn.Kouekihoujin)
                            optHojinKbn1.Checked = True
                        Case CStr(HojinKbn.Kyoudoukumiai)
                            optHojinKbn2.Checked = True
                        Case CStr(HojinKbn.Tokuteinokyoudoukumiai)
                            optHojinKbn3.Checked = True
                        Case CStr(HojinKbn.Iryouhoujin)
                            optHojinKbn4.Checked = True
                        Case Else
                            Exit Sub
                    End Select
                End If


                ' Each checkbox takes its Boolean column directly. A DBNull column leaves the
                ' checkbox as it was.
                If Not Microsoft.VisualBasic.IsDBNull(TblHtsBasicInfo.M_HtsBasicInfo(0).FutsuHojinIppanShadanKbn) Then
                    chkFutsuHojinIppanShadanKbn.Checked = TblHtsBasicInfo.M_HtsBasicInfo(0).FutsuHojinIppanShadanKbn
                End If

                If Not Microsoft.VisualBasic.IsDBNull(TblHtsBasicInfo.M_HtsBasicInfo(0).KoekiHojinKoekiShadanKbn) Then
                    chkKoekiHojinKoekiShadanKbn.Checked = TblHtsBasicInfo.M_HtsBasicInfo(0).KoekiHojinKoekiShadanKbn
                End If

                If Not Microsoft.VisualBasic.IsDBNull(TblHtsBasicInfo.M_HtsBasicInfo(0).KoekiHojinIppanShadanKbn) Then
                    chkKoekiHojinIppanShadanKbn.Checked = TblHtsBasicInfo.M_HtsBasicInfo(0).KoekiHojinIppanShadanKbn
                End If

                '非中小法人区分
                If HiChushoHojin.Equals(TblHtsBasicInfo.M_HtsBasicInfo(0).HiChushoHojinKbn) Then
                    chkHiChushoHojinKbn.Checked = True
                Else
                    chkHiChushoHojinKbn.Checked = False
                End If


                numDiNian = New JapaneseEra
                utilDis = New DateUtil

                '事業年度（自）
                If Not IsNothing(UserContext.Komonsaki.FromJigyoNendo) Then
                    ' The conversion gives era, year, month and day separately. Only the year is
                    ' padded below.
                    numDiNian = utilDis.ToJapaneseEra(UserContext.Komonsaki.FromJigyoNendo)
                    NianNUM = numDiNian.Year
                    YueStr = numDiNian.Month.ToString
                    RiStr = numDiNian.Day.ToString()

                    ' Pads the year to three characters. Year 5 becomes two spaces and "5", and
                    ' year 12 becomes one space and "12", so both lengths take the same width.
                    If NianNUM < 10 Then
                        NianStr = "  " + NianNUM.ToString()
                    Else
                        NianStr = " " + NianNUM.ToString()
                    End If
                    ' Month and day are not padded. For example, era year 5, month 4, day 1 gives
                    ' the era text followed by "  5年4月1日". A missing date clears the box instead.
                    txtNendoDateFrom.Text = numDiNian.Era.ToString() & "" & NianStr & "年" & YueStr & "月" & RiStr & "日"
                Else
                    txtNendoDateFrom.Text = ""
                End If

                '事業年度（至）
                If Not IsNothing(UserContext.Komonsaki.ToJigyoNendo) Then
                    ' ToJigyoNendo is formatted exactly as FromJigyoNendo above, into
                    ' txtNendoDateTo.
                    numDiNian = utilDis.ToJapaneseEra(UserContext.Komonsaki.ToJigyoNendo)
                    NianNUM = numDiNian.Year
                    YueStr = numDiNian.Month.ToString
                    RiStr = numDiNian.Day.ToString()

                    If NianNUM < 10 Then
                        NianStr = "  " + NianNUM.ToString()
                    Else
                        NianStr = " " + NianNUM.ToString()
                    End If
                    txtNendoDateTo.Text = numDiNian.Era.ToString() & "" & NianStr & "年" & YueStr & "月" & RiStr & "日"
                Else
                    txtNendoDateTo.Text = ""
                End If

                '中間計算期間(自)
                txtChukanCalcDateFrom.DBValue = TblHtsBasicInfo.M_HtsBasicInfo(0).NChukanCalcDateFrom
                '中間計算期間(至)
                txtChukanCalcDateTo.DBValue = TblHtsBasicInfo.M_HtsBasicInfo(0).NChukanCalcDateTo

                'clickイベントをOFF
                m_ShinkokuKbnMukou = True
                '申告区分
                If Not Microsoft.VisualBasic.IsDBNull(TblHtsBasicInfo.M_HtsBasicInfo(0).ShinkokuKbn) Then

                    ' Codes map onto the options and onto m_SelectShinkokuKbn as listed with the
                    ' ShinkokuKbn enum. An unknown code exits with m_ShinkokuKbnMukou still True,
                    ' so the next return-type click only resets the flag. In that case the month
                    ' counts and enabled states are not set.
                    Select Case TblHtsBasicInfo.M_HtsBasicInfo(0).ShinkokuKbn
                        Case NashiKbn
                            optShinkokuKbn0.Checked = True
                            m_SelectShinkokuKbn = ShinkokuKbn.Kakuteisinkoku
                        Case KaisanKbn
                            optShinkokuKbn1.Checked = True
                            m_SelectShinkokuKbn = ShinkokuKbn.Syuuseikakutei
                        Case SeisanKbn
                            optShinkokuKbn2.Checked = True
                            m_SelectShinkokuKbn = ShinkokuKbn.Tyuukansinkoku
                        Case Else
                            Exit Sub
                    End Select
                End If
                ' Cleared here as well, because assigning an option that is already checked raises
                ' no CheckedChanged to reset the flag.
                m_ShinkokuKbnMukou = False

                '仮決算による中間申告の前期基準額
                txtKaisanShihonkin.DBValue = TblHtsBasicInfo.M_HtsBasicInfo(0).NZenkikijungaku

                '清算中小法人区分
                m_SeisanHojinKbn = TblHtsBasicInfo.M_HtsBasicInfo(0).SeisanHojinKbn

                '☆事業年度月数☆

                '上書き状態取得
                If TblHtsBasicInfo.M_HtsBasicInfo(0).IsJigyoNendoTsukiRoundUpKbnNull Then
                    ' A null overwrite flag means computed mode.
                    JigyoNendoTsukiRoundUpKbn = False
                Else
                    JigyoNendoTsukiRoundUpKbn = TblHtsBasicInfo.M_HtsBasicInfo(0).JigyoNendoTsukiRoundUpKbn
                End If

                ' The stored flag sets the box's mode before any value goes in. DateKeisan later
                ' leaves boxes in this mode untouched.
                Me.txtJigyoNendoTsukiRoundUp.IsOverWrite = Me.JigyoNendoTsukiRoundUpKbn


                ' Only boxes in overwrite mode get their value here, and a stored month wins. With
                ' none stored, the month is computed as DateKeisan does: from the interim period
                ' when optShinkokuKbn2 is checked, otherwise from the Komonsaki fiscal year. A
                ' missing date, From after To, or a result above 12 leaves it empty, so 12 is
                ' shown but 13 is not.
                If Me.txtJigyoNendoTsukiRoundUp.IsOverWrite Then
                    If TblHtsBasicInfo.M_HtsBasicInfo(0).IsJigyoNendoTsukiRoundUpNull Then
                        If optShinkokuKbn2.Checked Then
                            'データ揃っていているかのチェック
                            If txtChukanCalcDateFrom.DBValue Is DBNull.Value Or txtChukanCalcDateTo.DBValue Is DBNull.Value Then
                                Me.txtJigyoNendoTsukiRoundUp.Value = Nothing

                            ElseIf txtChukanCalcDateFrom.Value.ToString.CompareTo(txtChukanCalcDateTo.Value.ToString) > 0 Then
                                Me.txtJigyoNendoTsukiRoundUp.Value = Nothing
                            ElseIf TsukisuUtil.TsukisuCalcUp(CType(txtChukanCalcDateFrom.Value.ToString, Date), CType(txtChukanCalcDateTo.Value.ToString, Date)) > 12 Then
                                Me.txtJigyoNendoTsukiRoundUp.Value = Nothing

                            Else
                                Me.txtJigyoNendoTsukiRoundUp.Value = TsukisuUtil.TsukisuCalcUp(CType(txtChukanCalcDateFrom.Value.ToString, Date), CType(txtChukanCalcDateTo.Value.ToString, Date))

                            End If

                        Else
                            If TsukisuUtil.TsukisuCalcUp(UserContext.Komonsaki.FromJigyoNendo, UserContext.Komonsaki.ToJigyoNendo) > 12 Then
                                Me.txtJigyoNendoTsukiRoundUp.Value = Nothing

                            Else
                                Me.txtJigyoNendoTsukiRoundUp.Value = TsukisuUtil.TsukisuCalcUp(UserContext.Komonsaki.FromJigyoNendo, UserContext.Komonsaki.ToJigyoNendo)


                            End If

                        End If
                    Else
                        ' A stored month in overwrite mode is shown as saved, whatever the current
                        ' dates give.
                        Me.txtJigyoNendoTsukiRoundUp.Value = TblHtsBasicInfo.M_HtsBasicInfo(0).JigyoNendoTsukiRoundUp
                    End If
                End If


                ''切り捨て月数の上書き状態取得
                If TblHtsBasicInfo.M_HtsBasicInfo(0).IsJigyoNendoTsukiRoundDownKbnNull Then
                    JigyoNendoTsukiRoundDownkbn = False
                Else
                    JigyoNendoTsukiRoundDownkbn = TblHtsBasicInfo.M_HtsBasicInfo(0).JigyoNendoTsukiRoundDownKbn
                End If

                ''txtJigyoNendoTsukiRoundDownの上書きモード設定
                Me.txtJigyoNendoTsukiRoundDown.IsOverWrite = Me.JigyoNendoTsukiRoundDownkbn


                '上書き月数
                If Me.txtJigyoNendoTsukiRoundDown.IsOverWrite Then

                    ' Round-down counterpart of the round-up steps above, using TsukisuCalcDown
                    ' and the RoundDown columns.
                    If TblHtsBasicInfo.M_HtsBasicInfo(0).IsJigyoNendoTsukiRoundDownNull Then
                        If optShinkokuKbn2.Checked Then
                            'データ揃っていているかのチェック

                            If txtChukanCalcDateFrom.DBValue Is DBNull.Value Or txtChukanCalcDateTo.DBValue Is DBNull.Value Then
                                Me.txtJigyoNendoTsukiRoundDown.Value = Nothing
                            ElseIf txtChukanCalcDateFrom.Value.ToString.CompareTo(txtChukanCalcDateTo.Value.ToString) > 0 Then
                                Me.txtJigyoNendoTsukiRoundDown.Value = Nothing
                            ElseIf TsukisuUtil.TsukisuCalcDown(CType(txtChukanCalcDateFrom.Value.ToString, Date), CType(txtChukanCalcDateTo.Value.ToString, Date)) > 12 Then
                                Me.txtJigyoNendoTsukiRoundDown.Value = Nothing

                            Else
                                Me.txtJigyoNendoTsukiRoundDown.Value = TsukisuUtil.TsukisuCalcDown(CType(txtChukanCalcDateFrom.Value.ToString, Date), CType(txtChukanCalcDateTo.Value.ToString, Date))
                            End If
                        Else
                            If TsukisuUtil.TsukisuCalcDown(UserContext.Komonsaki.FromJigyoNendo, UserContext.Komonsaki.ToJigyoNendo) > 12 Then
                                Me.txtJigyoNendoTsukiRoundDown.Value = Nothing
                            Else
                                Me.txtJigyoNendoTsukiRoundDown.Value = TsukisuUtil.TsukisuCalcDown(UserContext.Komonsaki.FromJigyoNendo, UserContext.Komonsaki.ToJigyoNendo)

                            End If
                        End If
                    Else
                        Me.txtJigyoNendoTsukiRoundDown.Value = TblHtsBasicInfo.M_HtsBasicInfo(0).JigyoNendoTsukiRoundDown
                    End If

                End If

                ' Fills the month boxes that are not in overwrite mode. The helpers then recompute
                ' enabled states from the loaded options and m_SeisanHojinKbn.
                DateKeisan()

                '中小法人区分　Enabled制御
                HiChushoHojinEnable()

                '申告区分/清算中小法人　Enabled制御
                ShinkokuKbnAndSeisanHojinKbnEnable()


            End If

        Catch pExcept As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。")
        End Try
    End Sub
#End Region

    ''' <summary>
    ''' F5 toggles overwrite mode of whichever month box has focus. The current mode is read from
    ''' ReadOnly, not IsOverWrite. An editable box becomes read-only with overwrite off, and a
    ''' read-only box becomes editable with overwrite on. The matching flag property follows so that
    ''' UpdateData stores it.
    ''' </summary>
    Private Sub frmHtsBasicInfoEntry_F5KeyDown() Handles MyBase.F5KeyDown

        Try

            '顧問先情報
            TblCmmKomonsakiInfo = Me.HtsBasicInfoData.CmmKomonsakiInfo
            '基本情報
            TblHtsBasicInfo = Me.HtsBasicInfoData.HtsBasicInfoData

            ' Without a Komonsaki row, F5 does nothing.
            If TblCmmKomonsakiInfo.M_CmmKomonsakiInfo.Count = 0 Then
                Exit Sub
            End If

            If Me.txtJigyoNendoTsukiRoundUp.Focused Then

                ''上書きモード中の場合
                If Not Me.txtJigyoNendoTsukiRoundUp.ReadOnly Then


                    ''上書きモードOFF
                    Me.txtJigyoNendoTsukiRoundUp.IsOverWrite = False


                    ''上書き不能
                    Me.txtJigyoNendoTsukiRoundUp.ReadOnly = True

                    ' Keeps the saved flag in step with the box, since UpdateData reads the
                    ' property and not the control.
                    JigyoNendoTsukiRoundUpKbn = False

                Else

                    '上書きモードON
                    Me.txtJigyoNendoTsukiRoundUp.IsOverWrite = True

                    '上書き可能
                    Me.txtJigyoNendoTsukiRoundUp.ReadOnly = False

                    JigyoNendoTsukiRoundUpKbn = True

                End If

            End If


            If Me.txtJigyoNendoTsukiRoundDown.Focused Then

                ''上書きモード中の場合
                If Not Me.txtJigyoNendoTsukiRoundDown.ReadOnly Then


                    ''上書きモードOFF
                    Me.txtJigyoNendoTsukiRoundDown.IsOverWrite = False


                    ''上書き不能
                    Me.txtJigyoNendoTsukiRoundDown.ReadOnly = True
                    JigyoNendoTsukiRoundDownkbn = False
                Else

                    '上書きモードON
                    Me.txtJigyoNendoTsukiRoundDown.IsOverWrite = True

                    '上書き可能
                    Me.txtJigyoNendoTsukiRoundDown.ReadOnly = False
                    JigyoNendoTsukiRoundDownkbn = True

                End If

            End If


        Catch pExcept As Exception
            UIUtil.ShowErrorMessage("ファンクションキー押下時の処理でエラーが発生しました。")

        End Try

    End Sub

    ''' <summary>
    '''     項目名　：上書き時イベント
    '''     処理概要：上書き時処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmHttNofushoInput2_OverWriteCheckedChanged() Handles txtJigyoNendoTsukiRoundUp.OverWriteCheckedChanged, txtJigyoNendoTsukiRoundDown.OverWriteCheckedChanged

        ' Runs when either month box's overwrite mode changes, and the Focused tests pick the box.
        ' If neither box has focus, only the tables are reloaded. Turning overwrite off puts
        ' JigyoTsukisu, or blank when null, into the text and clears the flag. Turning it on only
        ' sets the flag.
        Try

            '顧問先情報 
            TblCmmKomonsakiInfo = Me.HtsBasicInfoData.CmmKomonsakiInfo

            '基本情報
            TblHtsBasicInfo = Me.HtsBasicInfoData.HtsBasicInfoData


            ' No Komonsaki row means there is nothing to restore from, so nothing else runs.
            If 0 < TblCmmKomonsakiInfo.M_CmmKomonsakiInfo.Count Then
                If txtJigyoNendoTsukiRoundUp.Focused Then

                    If Not txtJigyoNendoTsukiRoundUp.IsOverWrite Then
                        '事業年度月数
                        If TblCmmKomonsakiInfo.M_CmmKomonsakiInfo(0).IsJigyoTsukisuNull Then
                            Me.txtJigyoNendoTsukiRoundUp.Text = ""
                        Else
                            Me.txtJigyoNendoTsukiRoundUp.Text = TblCmmKomonsakiInfo.M_CmmKomonsakiInfo(0).JigyoTsukisu
                        End If
                        '上書き状態取得
                        JigyoNendoTsukiRoundUpKbn = False
                    Else
                        JigyoNendoTsukiRoundUpKbn = True

                    End If

                    ' With overwrite now off, DateKeisan assigns the computed month to this box's
                    ' Value. With overwrite on, it leaves the box alone.
                    DateKeisan()

                End If

                If txtJigyoNendoTsukiRoundDown.Focused Then

                    If Not txtJigyoNendoTsukiRoundDown.IsOverWrite Then

                        '事業年度月数
                        If TblCmmKomonsakiInfo.M_CmmKomonsakiInfo(0).IsJigyoTsukisuNull Then
                            Me.txtJigyoNendoTsukiRoundDown.Text = ""
                        Else
                            Me.txtJigyoNendoTsukiRoundDown.Text = TblCmmKomonsakiInfo.M_CmmKomonsakiInfo(0).JigyoTsukisu
                        End If

                        '上書き状態取得
                        JigyoNendoTsukiRoundDownkbn = False

                    Else

                        JigyoNendoTsukiRoundDownkbn = True

                    End If

                    DateKeisan()
                End If

            End If

        Catch pExcept As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。")
        End Try

    End Sub
#Region "mode function "

    'Multiモード
    Private Sub txtF5Multi_Enter(sender As Object, e As System.EventArgs) Handles txtJigyoNendoTsukiRoundUp.Enter, txtJigyoNendoTsukiRoundDown.Enter

        ' Enables F5 as the overwrite toggle while a month box has focus, and txtF5Multi_Leave
        ' switches it off again. A failure here is rethrown wrapped in Pap05Exception rather than
        ' shown.
        Try


            Dim uclBaseFuncAs As JalnorexFunctionControl

            uclBaseFuncAs = CType(UIUtil.FindControl(Me.ParentForm, "uclBaseFunction"), JalnorexFunctionControl)

            With uclBaseFuncAs
                .F5Enabled = True
                .F5KeyText = "上書切替"
            End With


        Catch pExcept As Exception

            Throw New Framework.Library.Pap05Exception("F5KeyTextの処理でエラーが発生しました。", pExcept)

        End Try

    End Sub


    'Multiモード
    Private Sub txtF5Multi_Leave(sender As Object, e As System.EventArgs) Handles txtJigyoNendoTsukiRoundUp.Leave, txtJigyoNendoTsukiRoundDown.Leave

        ' Returns F5 to the disabled, blank state set by InitFunctionButton once focus leaves a
        ' month box. Errors are only shown, so leaving the field continues.
        Try

            Dim uclBaseFuncAs As JalnorexFunctionControl

            uclBaseFuncAs = CType(UIUtil.FindControl(Me.ParentForm, "uclBaseFunction"), JalnorexFunctionControl)

            With uclBaseFuncAs
                .F5Enabled = False
                .F5KeyText = ""
            End With

        Catch pExcept As Exception
            UIUtil.ShowErrorMessage("ファンクションキー押下時の処理でエラーが発生しました。")
            'ただし処理続行なのでThrowしない

        End Try

    End Sub
#End Region
#Region "update"
    ''' <summary>画面からデーターを更新</summary>
    ''' <remarks></remarks>
    Private Function UpdateData() As Boolean

        ' Writes the controls into row 0, then, if the interim period passes its check, calls the
        ' save gateways. Returns True only when everything ran. It returns False when the check
        ' fails, or when an exception is caught, since the result is then never assigned. Row 0 is
        ' changed before the check, so after False it already holds the edited values.
        Dim flg As Boolean = True
        Dim message As New MessageInfoData()
        Dim frameLogicGW As New FwkMessageInfoLogicGW()

        Dim HtsBasicInfoEntryLogiGW As HtsBasicInfoEntryBusinessLogicGW

        Try

            ''法人区分
            If optHojinKbn0.Checked Then
                TblHtsBasicInfo.M_HtsBasicInfo(0).HojinKbn = CStr(HojinKbn.Futuuhoujin)
            ElseIf optHojinKbn1.Checked Then
                TblHtsBasicInfo.M_HtsBasicInfo(0).HojinKbn = CStr(HojinKbn.Kouekihoujin)
            ElseIf optHojinKbn2.Checked Then
                TblHtsBasicInfo.M_HtsBasicInfo(0).HojinKbn = CStr(HojinKbn.Kyoudoukumiai)
            ElseIf optHojinKbn3.Checked Then
                TblHtsBasicInfo.M_HtsBasicInfo(0).HojinKbn = CStr(HojinKbn.Tokuteinokyoudoukumiai)
            ElseIf optHojinKbn4.Checked Then
                TblHtsBasicInfo.M_HtsBasicInfo(0).HojinKbn = CStr(HojinKbn.Iryouhoujin)
            End If


            'チェックボックス
            If chkFutsuHojinIppanShadanKbn.Checked Then
                TblHtsBasicInfo.M_HtsBasicInfo(0).FutsuHojinIppanShadanKbn = True
            Else
                TblHtsBasicInfo.M_HtsBasicInfo(0).FutsuHojinIppanShadanKbn = False
            End If

            If chkKoekiHojinKoekiShadanKbn.Checked Then
                TblHtsBasicInfo.M_HtsBasicInfo(0).KoekiHojinKoekiShadanKbn = True
            Else
                TblHtsBasicInfo.M_HtsBasicInfo(0).KoekiHojinKoekiShadanKbn = False
            End If

            If chkKoekiHojinIppanShadanKbn.Checked Then
                TblHtsBasicInfo.M_HtsBasicInfo(0).KoekiHojinIppanShadanKbn = True
            Else
                TblHtsBasicInfo.M_HtsBasicInfo(0).KoekiHojinIppanShadanKbn = False
            End If

            '非中小法人区分
            If chkHiChushoHojinKbn.Checked Then
                TblHtsBasicInfo.M_HtsBasicInfo(0).HiChushoHojinKbn = HiChushoHojin
            Else
                TblHtsBasicInfo.M_HtsBasicInfo(0).HiChushoHojinKbn = ChushoHojin
            End If

            '申告区分
            If optShinkokuKbn0.Checked Then
                TblHtsBasicInfo.M_HtsBasicInfo(0).ShinkokuKbn = NashiKbn
            ElseIf optShinkokuKbn1.Checked Then
                TblHtsBasicInfo.M_HtsBasicInfo(0).ShinkokuKbn = KaisanKbn
            ElseIf optShinkokuKbn2.Checked Then
                TblHtsBasicInfo.M_HtsBasicInfo(0).ShinkokuKbn = SeisanKbn
            End If

            '仮決算による中間申告の前期基準額
            TblHtsBasicInfo.M_HtsBasicInfo(0).NZenkikijungaku = txtKaisanShihonkin.DBValue

            '中間計算期間(自)
            TblHtsBasicInfo.M_HtsBasicInfo(0).NChukanCalcDateFrom = txtChukanCalcDateFrom.DBValue
            '中間計算期間(至)
            TblHtsBasicInfo.M_HtsBasicInfo(0).NChukanCalcDateTo = txtChukanCalcDateTo.DBValue

            ' An empty month box is saved as a database null rather than 0. The overwrite flag is
            ' saved beside it in both cases.
            If txtJigyoNendoTsukiRoundUp.Value Is Nothing Then
                'データベースに更新します。
                TblHtsBasicInfo.M_HtsBasicInfo(0).SetJigyoNendoTsukiRoundUpNull()
            Else
                TblHtsBasicInfo.M_HtsBasicInfo(0).JigyoNendoTsukiRoundUp = txtJigyoNendoTsukiRoundUp.Value
            End If

            TblHtsBasicInfo.M_HtsBasicInfo(0).JigyoNendoTsukiRoundUpKbn = JigyoNendoTsukiRoundUpKbn

            If txtJigyoNendoTsukiRoundDown.Value Is Nothing Then
                'データベースに更新します。
                TblHtsBasicInfo.M_HtsBasicInfo(0).SetJigyoNendoTsukiRoundDownNull()
            Else
                TblHtsBasicInfo.M_HtsBasicInfo(0).JigyoNendoTsukiRoundDown = txtJigyoNendoTsukiRoundDown.Value
            End If


            TblHtsBasicInfo.M_HtsBasicInfo(0).JigyoNendoTsukiRoundDownKbn = JigyoNendoTsukiRoundDownkbn

            '中間計算期間のチェック
            If txtChukanCalcDateFrom.Enabled AndAlso txtChukanCalcDateTo.Enabled Then
                ' The check only applies when both period boxes are enabled, which the type
                ' handlers allow for optHojinKbn0 and optHojinKbn4. Both empty passes. Showing
                ' Hts_Err_Date requires one box empty, or From after To by comparing the text of
                ' the two values. flg becomes False only if the dialog returns OK.
                If txtChukanCalcDateFrom.DBValue Is DBNull.Value AndAlso txtChukanCalcDateTo.DBValue Is DBNull.Value Then
                    '両方未入力の場合はチェックしない
                ElseIf txtChukanCalcDateFrom.DBValue Is DBNull.Value OrElse txtChukanCalcDateTo.DBValue Is DBNull.Value Then
                    message = frameLogicGW.GetMessageInfo(UserContext, "Hts_Err_Date")
                    If UIUtil.ShowErrorMessage(message.MessageContents) = Windows.Forms.DialogResult.OK Then
                        flg = False
                    End If
                ElseIf txtChukanCalcDateFrom.Value.ToString.CompareTo(txtChukanCalcDateTo.Value.ToString) > 0 Then
                    message = frameLogicGW.GetMessageInfo(UserContext, "Hts_Err_Date")
                    If UIUtil.ShowErrorMessage(message.MessageContents) = Windows.Forms.DialogResult.OK Then
                        flg = False
                    End If
                End If
            End If

            ' Returning here skips every gateway call, so nothing is saved when the period check
            ' fails.
            If Not flg Then
                Return False
            End If

            'データベースに更新します。
            HtsBasicInfoEntryLogiGW = New HtsBasicInfoEntryBusinessLogicGW()
            ' B01 is written whenever the date check above passed.
            HtsBasicInfoEntryLogiGW.HtsB01DataLogic(UserContext, Me.HtsBasicInfoData)

            '（次のいずれかに該当する）
            ' ※資本金が１億円以下かつ中小法人の場合
            ' 　もしくは清算中小法人の場合
            If (TblCmmKomonsakiInfo.M_CmmKomonsakiInfo(0).Shihonkin <= 100000000 AndAlso ChushoHojin.Equals(TblHtsBasicInfo.M_HtsBasicInfo(0).HiChushoHojinKbn)) OrElse SeisanKbn.Equals(TblHtsBasicInfo.M_HtsBasicInfo(0).SeisanHojinKbn) Then

                ' For example, Shihonkin 80,000,000 with HiChushoHojinKbn "0" saves B02, and so
                ' does exactly 100,000,000. At 150,000,000, B02 is saved only when SeisanHojinKbn
                ' is "2". Either way B02 needs at least one row.
                If TblHtsB02Data.M_HtsB02.Count <> 0 Then
                    'データベースに更新します。
                    HtsBasicInfoEntryLogiGW.HtsB02DataLogic(UserContext, Me.HtsBasicInfoData)

                End If
            End If


            '法人区分（公益、協同組合、特定の協同組合）または中間申告
            With TblHtsBasicInfo.M_HtsBasicInfo(0)
                ' HojinKbn is compared as the text of the enum value, as where the data is loaded.
                ' SeisanKbn is the ShinkokuKbn value written for optShinkokuKbn2.
                If .HojinKbn.Equals(CStr(HojinKbn.Kouekihoujin)) OrElse .HojinKbn.Equals(CStr(HojinKbn.Kyoudoukumiai)) OrElse .HojinKbn.Equals(CStr(HojinKbn.Tokuteinokyoudoukumiai)) OrElse .ShinkokuKbn.Equals(SeisanKbn) Then
                    ' B05x02 is saved when the type is optHojinKbn1, 2 or 3, or the return type is
                    ' code "2", and the table has rows. optHojinKbn0 and optHojinKbn4 with another
                    ' return type skip it.
                    If TblHtsB05x02Data.M_HtsB05x02.Count <> 0 Then
                        'データベースに更新します。
                        HtsBasicInfoEntryLogiGW.HtsB05x02DataLogic(UserContext, Me.HtsBasicInfoData)

                    End If
                End If
            End With

            '普通法人以外の場合
            If Not optHojinKbn0.Checked Then
                ' Any type other than optHojinKbn0 saves B11x01x02 when that table has rows.
                If TblHtsB11x01x02Data.M_HtsB11x01x02.Count <> 0 Then
                    'データベースに更新します。
                    HtsBasicInfoEntryLogiGW.HtsB11x01x02DataLogic1(UserContext, Me.HtsBasicInfoData)

                End If
            End If
            ' Reached only with flg True, since False returned earlier.
            UpdateData = flg

        Catch pExcept As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。")
        End Try

    End Function
#End Region
#Region "hojin and shinkoku checked change"
    'この場合：中間申告は出来ない
    Private Sub HojinAndShinkokuChecked()

        ' Used by the handlers for optHojinKbn1 to 3: moves a checked optShinkokuKbn2 back to
        ' optShinkokuKbn0 and disables optShinkokuKbn2. That move raises
        ' optShinkokuKbn_CheckedChanged. With the previous selection Tyuukansinkoku and the flag
        ' clear, the user is prompted.
        Try
            ''申告区分
            If optShinkokuKbn2.Checked Then
                optShinkokuKbn0.Checked = True
            End If

            ' Stays disabled until optHojinKbn0 or optHojinKbn4 re-enables it, subject to
            ' ShinkokuKbnAndSeisanHojinKbnEnable.
            optShinkokuKbn2.Enabled = False
        Catch pExcept As Exception

            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。")

        End Try
    End Sub
#End Region
#Region "beforeselect"
    ''' <summary>
    ''' Called before the page is left. True is returned whenever a check fails, so the user stays.
    ''' Success falls off the end and returns False, the Boolean default. The order is PageCheck,
    ''' UpdateData, then YearCheck.
    ''' </summary>
    Protected Overrides Function PageBeforeSelect() As Boolean

        Try

            '基本的なチェックをする
            If Me.PageCheck() Then

                ' PageCheck reports an error with True, so the page stays and UpdateData is not
                ' reached.
                Return True

            End If


            '' UpdateData()関数で、データーを更新
            If Not UpdateData() Then
                ' UpdateData returns False for a failed period check or a caught exception. In
                ' both cases focus and error marks go to the two period boxes.
                txtChukanCalcDateFrom.Focus()
                txtChukanCalcDateFrom.SetError()
                txtChukanCalcDateTo.SetError()
                Return True
            End If

            '入力した年度をチェックします
            If Not YearCheck() Then
                ' By now UpdateData has already made the gateway save calls, so False here keeps
                ' the user on the page after the data was sent.
                txtChukanCalcDateFrom.Focus()
                txtChukanCalcDateFrom.SetError()
                txtChukanCalcDateTo.SetError()
                Return True
            End If

        Catch pExcept As Exception

            ' An exception caught here also ends with a False result.
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。")

        End Try
    End Function
#End Region
#Region "hojin kbn change_check changed"
    ''''' 公益法人
    Private Sub optHojinKbn1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optHojinKbn1.CheckedChanged
        ' Choosing optHojinKbn1 clears and disables the interim period and moves the return type
        ' off optShinkokuKbn2. Only the two Koeki checkboxes stay usable, and
        ' chkFutsuHojinIppanShadanKbn is cleared. Checked is not tested, so this also runs when
        ' optHojinKbn1 is cleared by choosing another type.
        Try
            ''中間計算期間（自）
            txtChukanCalcDateFrom.DBValue = DBNull.Value
            ''中間計算期間（至）
            txtChukanCalcDateTo.DBValue = DBNull.Value

            txtChukanCalcDateFrom.ClearError()
            txtChukanCalcDateTo.ClearError()

            ''中間計算期間（自）
            txtChukanCalcDateFrom.Enabled = False
            ''中間計算期間（至）
            txtChukanCalcDateTo.Enabled = False

            ''申告区分制御
            HojinAndShinkokuChecked()

            '中小法人区分　Enabled制御
            HiChushoHojinEnable()

            ''申告区分/清算中小法人　Enabled制御
            ShinkokuKbnAndSeisanHojinKbnEnable()

            'チェックボックス制御

            ''一般社団法人等（非営利型法人以外）
            chkFutsuHojinIppanShadanKbn.Checked = False

            ''チェックボックス使用不能
            chkFutsuHojinIppanShadanKbn.Enabled = False

            ''チェックボックス使用可能
            ''公益社団法人等
            chkKoekiHojinKoekiShadanKbn.Enabled = True

            ''一般社団法人等（非営利型法人）
            chkKoekiHojinIppanShadanKbn.Enabled = True

        Catch pExcept As Exception
            UIUtil.ShowErrorMessage("ボタン押下時の処理でエラーが発生しました。")
        End Try
    End Sub
    ''''' 普通法人
    Private Sub optHojinKbn0_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optHojinKbn0.CheckedChanged
        Try
            ''中間計算期間(自)
            txtChukanCalcDateFrom.Enabled = True
            ''中間計算期間(至)
            txtChukanCalcDateTo.Enabled = True

            optShinkokuKbn2.Enabled = True

            '中小法人区分　Enabled制御
            HiChushoHojinEnable()

            ''申告区分/清算中小法人　Enabled制御
            ShinkokuKbnAndSeisanHojinKbnEnable()

            'チェックボックス制御

            ''一般社団法人等（非営利型法人以外）
            chkFutsuHojinIppanShadanKbn.Enabled = True

            ''チェックボックス使用不能
            ''公益社団法人等
            chkKoekiHojinKoekiShadanKbn.Checked = False
            chkKoekiHojinKoekiShadanKbn.Enabled = False
            ''一般社団法人等（非営利型法人）
            chkKoekiHojinIppanShadanKbn.Checked = False
            chkKoekiHojinIppanShadanKbn.Enabled = False

        Catch pExcept As Exception
            UIUtil.ShowErrorMessage("ボタン押下時の処理でエラーが発生しました。")

        End Try
    End Sub

    ''''' 協同組合
    Private Sub optHojinKbn2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optHojinKbn2.CheckedChanged

        ' optHojinKbn2 clears and disables the period and the interim option like optHojinKbn1,
        ' but clears and disables all three checkboxes. Unlike optHojinKbn1, it does not call
        ' ClearError on the period boxes.
        Try
            ''中間計算期間（自）
            txtChukanCalcDateFrom.DBValue = DBNull.Value
            ''中間計算期間（至）
            txtChukanCalcDateTo.DBValue = DBNull.Value
            ''中間計算期間（自）
            txtChukanCalcDateFrom.Enabled = False
            ''中間計算期間（至）
            txtChukanCalcDateTo.Enabled = False

            ''申告区分制御
            HojinAndShinkokuChecked()

            '中小法人区分　Enabled制御
            HiChushoHojinEnable()

            ''申告区分/清算中小法人　Enabled制御
            ShinkokuKbnAndSeisanHojinKbnEnable()

            'チェックボックス制御

            ''一般社団法人等（非営利型法人以外）
            chkFutsuHojinIppanShadanKbn.Checked = False

            ''チェックボックス使用不能
            chkFutsuHojinIppanShadanKbn.Enabled = False
            ''公益社団法人等
            chkKoekiHojinKoekiShadanKbn.Checked = False
            chkKoekiHojinKoekiShadanKbn.Enabled = False
            ''一般社団法人等（非営利型法人）
            chkKoekiHojinIppanShadanKbn.Checked = False
            chkKoekiHojinIppanShadanKbn.Enabled = False

        Catch pExcept As Exception
            UIUtil.ShowErrorMessage("ボタン押下時の処理でエラーが発生しました。")
        End Try

    End Sub

    ''''' 特定の協同組合
    Private Sub optHojinKbn3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optHojinKbn3.CheckedChanged

        ' Same steps as the optHojinKbn2 handler, for optHojinKbn3.
        Try
            ''中間計算期間（自）
            txtChukanCalcDateFrom.DBValue = DBNull.Value
            ''中間計算期間（至）
            txtChukanCalcDateTo.DBValue = DBNull.Value
            ''中間計算期間（自）
            txtChukanCalcDateFrom.Enabled = False
            ''中間計算期間（至）
            txtChukanCalcDateTo.Enabled = False

            ''申告区分制御
            HojinAndShinkokuChecked()

            '中小法人区分　Enabled制御
            HiChushoHojinEnable()

            ''申告区分/清算中小法人　Enabled制御
            ShinkokuKbnAndSeisanHojinKbnEnable()

            'チェックボックス制御

            ''一般社団法人等（非営利型法人以外）
            chkFutsuHojinIppanShadanKbn.Checked = False

            ''チェックボックス使用不能
            chkFutsuHojinIppanShadanKbn.Enabled = False
            ''公益社団法人等
            chkKoekiHojinKoekiShadanKbn.Checked = False
            chkKoekiHojinKoekiShadanKbn.Enabled = False
            ''一般社団法人等（非営利型法人）
            chkKoekiHojinIppanShadanKbn.Checked = False
            chkKoekiHojinIppanShadanKbn.Enabled = False

        Catch pExcept As Exception
            UIUtil.ShowErrorMessage("ボタン押下時の処理でエラーが発生しました。")
        End Try
    End Sub

    ''''' 医療法人
    Private Sub optHojinKbn4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optHojinKbn4.CheckedChanged

        ' optHojinKbn4 enables the period and the interim option like optHojinKbn0, but clears and
        ' disables all three checkboxes.
        Try
            ''中間計算期間(自)
            txtChukanCalcDateFrom.Enabled = True
            ''中間計算期間(至)
            txtChukanCalcDateTo.Enabled = True

            optShinkokuKbn2.Enabled = True

            '中小法人区分　Enabled制御
            HiChushoHojinEnable()

            ''申告区分/清算中小法人　Enabled制御
            ShinkokuKbnAndSeisanHojinKbnEnable()

            'チェックボックス制御

            ''一般社団法人等（非営利型法人以外）
            chkFutsuHojinIppanShadanKbn.Checked = False

            ''チェックボックス使用不能
            chkFutsuHojinIppanShadanKbn.Enabled = False
            ''公益社団法人等
            chkKoekiHojinKoekiShadanKbn.Checked = False
            chkKoekiHojinKoekiShadanKbn.Enabled = False
            ''一般社団法人等（非営利型法人）
            chkKoekiHojinIppanShadanKbn.Checked = False
            chkKoekiHojinIppanShadanKbn.Enabled = False

        Catch pExcept As Exception
            UIUtil.ShowErrorMessage("ボタン押下時の処理でエラーが発生しました。")
        End Try

    End Sub
#End Region
#Region "datekeisan"
    ''' <summary>
    ''' Computes the month boxes that are not in overwrite mode. With optShinkokuKbn2 checked, the
    ''' span is the interim period; otherwise it is the Komonsaki fiscal year. A missing date, From
    ''' after To, or a result above 12 empties the box. Otherwise TsukisuCalcUp fills the round-up
    ''' box and TsukisuCalcDown the round-down box. With no Try here, errors go to the caller's
    ''' handler.
    ''' </summary>
    Private Sub DateKeisan()


        ' The interim dates are compared as text, then converted from their text with CType. Both
        ' steps depend on how the date controls' Value turns into text.
        If optShinkokuKbn2.Checked Then
            '上書きではない
            If Not txtJigyoNendoTsukiRoundUp.IsOverWrite Then
                'データ揃っていているかのチェック
                If txtChukanCalcDateFrom.DBValue Is DBNull.Value Or txtChukanCalcDateTo.DBValue Is DBNull.Value Then
                    Me.txtJigyoNendoTsukiRoundUp.Value = Nothing

                    ''自>至の時
                ElseIf txtChukanCalcDateFrom.Value.ToString.CompareTo(txtChukanCalcDateTo.Value.ToString) > 0 Then
                    Me.txtJigyoNendoTsukiRoundUp.Value = Nothing

                ElseIf TsukisuUtil.TsukisuCalcUp(CType(txtChukanCalcDateFrom.Value.ToString, Date), CType(txtChukanCalcDateTo.Value.ToString, Date)) > 12 Then

                    Me.txtJigyoNendoTsukiRoundUp.Value = Nothing

                Else
                    ' The calculation runs twice, once for the test against 12 and once for the
                    ' value.
                    Me.txtJigyoNendoTsukiRoundUp.Value = TsukisuUtil.TsukisuCalcUp(CType(txtChukanCalcDateFrom.Value.ToString, Date), CType(txtChukanCalcDateTo.Value.ToString, Date))
                End If

            End If

            If Not txtJigyoNendoTsukiRoundDown.IsOverWrite Then
                'データ揃っていているかのチェック
                If txtChukanCalcDateFrom.DBValue Is DBNull.Value Or txtChukanCalcDateTo.DBValue Is DBNull.Value Then

                    Me.txtJigyoNendoTsukiRoundDown.Value = Nothing

                    ''自>至の時
                ElseIf txtChukanCalcDateFrom.Value.ToString.CompareTo(txtChukanCalcDateTo.Value.ToString) > 0 Then
                    Me.txtJigyoNendoTsukiRoundDown.Value = Nothing

                ElseIf TsukisuUtil.TsukisuCalcDown(CType(txtChukanCalcDateFrom.Value.ToString, Date), CType(txtChukanCalcDateTo.Value.ToString, Date)) > 12 Then
                    Me.txtJigyoNendoTsukiRoundDown.Value = Nothing

                Else
                    Me.txtJigyoNendoTsukiRoundDown.Value = TsukisuUtil.TsukisuCalcDown(CType(txtChukanCalcDateFrom.Value.ToString, Date), CType(txtChukanCalcDateTo.Value.ToString, Date))

                End If
            End If
        Else
            '上書きではない
            If Not txtJigyoNendoTsukiRoundUp.IsOverWrite Then
                ' For example, a span that gives 12 is shown, and one that gives 13 empties the
                ' box. YearCheck reports an empty box only when both interim dates are entered.
                If TsukisuUtil.TsukisuCalcUp(UserContext.Komonsaki.FromJigyoNendo, UserContext.Komonsaki.ToJigyoNendo) > 12 Then
                    Me.txtJigyoNendoTsukiRoundUp.Value = Nothing

                Else
                    Me.txtJigyoNendoTsukiRoundUp.Value = TsukisuUtil.TsukisuCalcUp(UserContext.Komonsaki.FromJigyoNendo, UserContext.Komonsaki.ToJigyoNendo)
                End If

            End If


            If Not txtJigyoNendoTsukiRoundDown.IsOverWrite Then
                If TsukisuUtil.TsukisuCalcDown(UserContext.Komonsaki.FromJigyoNendo, UserContext.Komonsaki.ToJigyoNendo) > 12 Then
                    Me.txtJigyoNendoTsukiRoundDown.Value = Nothing

                Else
                    Me.txtJigyoNendoTsukiRoundDown.Value = TsukisuUtil.TsukisuCalcDown(UserContext.Komonsaki.FromJigyoNendo, UserContext.Komonsaki.ToJigyoNendo)
                End If

            End If

        End If
    End Sub
#End Region
#Region "shinkoku kbn changed"
    ''' <summary>
    ''' 申告区分変更時にイベントを起こします
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub optShinkokuKbn_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optShinkokuKbn0.CheckedChanged, optShinkokuKbn2.CheckedChanged, optShinkokuKbn1.CheckedChanged
        ' Reacts to a change of return type. With m_ShinkokuKbnMukou clear, two moves prompt the
        ' user through ShowMessage2: from Kakuteisinkoku to optShinkokuKbn1, and from
        ' Tyuukansinkoku to optShinkokuKbn0. Other moves go straight on. With the flag set, the
        ' handler only clears it. Either way gpbZenkikijungaku follows optShinkokuKbn2, and the
        ' Finally block records the checked option.
        Try

            '申告区分変更によるクリックイベントでない場合
            If Not m_ShinkokuKbnMukou Then


                '申告区分が違う時は、画面遷移先の選択を行わせる
                If Not IsNothing(m_SelectShinkokuKbn) Then
                    Select Case m_SelectShinkokuKbn

                        Case ShinkokuKbn.Kakuteisinkoku
                            If optShinkokuKbn1.Checked Then
                                Dim messageResult As Integer

                                ' The reply decides the path. 11 sets the parent's
                                ' TrangisionScreen to ShuseiShinkoku, rechecks optShinkokuKbn0 and
                                ' closes the parent form. 12 keeps optShinkokuKbn1 and continues
                                ' below. 13 and 0 recheck optShinkokuKbn0 and set
                                ' m_ShinkokuKbnMukou, so the next event is skipped. Any other
                                ' value also continues below.
                                messageResult = CInt(UIUtil.ShowMessage2(UserContext, "Hts_Msg_KakuteiToShusei"))


                                Select Case messageResult

                                    Case 11
                                        '修正申告
                                        CType(Me.ParentForm, frmHtsBasicInfo).TrangisionScreen = frmHtsBasicInfo.TrangisionScreenKbn.ShuseiShinkoku
                                        optShinkokuKbn0.Checked = True
                                        CType(Me.ParentForm, frmHtsBasicTreeInputBase).Close()
                                        Exit Sub
                                    Case 12
                                        '何もしない
                                    Case 13
                                        '確定申告
                                        optShinkokuKbn0.Checked = True
                                        m_ShinkokuKbnMukou = True
                                        Exit Sub
                                    Case 0
                                        '確定申告
                                        optShinkokuKbn0.Checked = True
                                        m_ShinkokuKbnMukou = True
                                        Exit Sub
                                End Select

                            End If

                        Case ShinkokuKbn.Tyuukansinkoku

                            If optShinkokuKbn0.Checked Then

                                Dim UIMessage As Integer
                                ' Same handling for moving away from the interim option. 11 sets
                                ' TrangisionScreen to Tyukankakuteiiko, rechecks optShinkokuKbn2
                                ' and closes the parent. 13 and 0 recheck optShinkokuKbn2 and set
                                ' the flag. 12 keeps optShinkokuKbn0.
                                UIMessage = CInt(UIUtil.ShowMessage2(UserContext, "Hts_Msg_ChukanToKakutei"))
                                Select Case UIMessage
                                    Case 11
                                        '中間から確定へ
                                        CType(Me.ParentForm, frmHtsBasicInfo).TrangisionScreen = frmHtsBasicInfo.TrangisionScreenKbn.Tyukankakuteiiko
                                        optShinkokuKbn2.Checked = True
                                        CType(Me.ParentForm, frmHtsBasicTreeInputBase).Close()
                                        Exit Sub
                                    Case 12
                                        '何もしない
                                    Case 13
                                        '中間申告
                                        optShinkokuKbn2.Checked = True
                                        m_ShinkokuKbnMukou = True
                                        Exit Sub
                                    Case 0
                                        '中間申告
                                        optShinkokuKbn2.Checked = True
                                        m_ShinkokuKbnMukou = True
                                        Exit Sub
                                End Select


                            End If
                    End Select
                End If


                ' Recalculates only when one of these options has focus. Option changes made while
                ' focus is elsewhere, such as those from SetData or HojinAndShinkokuChecked, leave
                ' the month boxes as they are.
                If optShinkokuKbn0.Focused OrElse optShinkokuKbn1.Focused OrElse optShinkokuKbn2.Focused Then
                    '再度計算処理
                    DateKeisan()
                End If

                ''中間計算期間（自）
                ''中間計算期間（至）
                If sender Is optShinkokuKbn2 Then
                    ' Leaving the interim option clears the error marks that PageCheck or
                    ' PageBeforeSelect put on the period boxes.
                    If optShinkokuKbn2.Checked = False Then
                        txtChukanCalcDateFrom.ClearError()
                        txtChukanCalcDateTo.ClearError()
                    End If
                End If

                ''申告区分/清算中小法人　Enabled制御
                ShinkokuKbnAndSeisanHojinKbnEnable()
            Else
                'イベントを有効化
                m_ShinkokuKbnMukou = False
            End If


            ' Runs on the flag path as well, so the base-amount group always follows whether
            ' optShinkokuKbn2 is checked.
            If optShinkokuKbn2.Checked Then
                '仮決算による中間申告の前期基準額
                gpbZenkikijungaku.Enabled = True

            Else
                '仮決算による中間申告の前期基準額
                gpbZenkikijungaku.Enabled = False

            End If
        Catch pExcept As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。")
        Finally

            ' Runs even after an early Exit Sub or an exception, so the next event compares
            ' against the option now checked. If none is checked, the old value stays.
            If optShinkokuKbn0.Checked Then
                '確定申告
                m_SelectShinkokuKbn = ShinkokuKbn.Kakuteisinkoku

            ElseIf optShinkokuKbn1.Checked Then
                '修正確定
                m_SelectShinkokuKbn = ShinkokuKbn.Syuuseikakutei
            ElseIf optShinkokuKbn2.Checked Then
                '中間申告
                m_SelectShinkokuKbn = ShinkokuKbn.Tyuukansinkoku

            End If
        End Try
    End Sub

#End Region
#Region "chukanCalc Date_ change"
    ''' <summary>
    ''' 中間計算期間ー値変更処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtChukanCalcDate_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtChukanCalcDateTo.Validated, txtChukanCalcDateFrom.Validated

        ' Recomputes the month counts whenever a period date passes validation, so leaving a date
        ' box updates the boxes not in overwrite mode.
        Try

            DateKeisan()

        Catch pExcept As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。")
        End Try
    End Sub
#End Region
#Region "year check "

    ''' <summary>
    ''' 項目名　：入力した年度をチェックします
    ''' 処理概要：
    ''' 　中間計算期間が入力されているとき、事業年度の月数が
    ''' 　算出されているかどうかをチェックする処理を行う。
    ''' </summary>
    ''' <remarks></remarks>
    Private Function YearCheck() As Boolean

        ' Second interim check, run after UpdateData. When both period dates are entered, both
        ' month boxes must have text. DateKeisan blanks them for From after To or a span above 12.
        ' True means the page may be left, the opposite of PageCheck's convention. False comes
        ' only when the error dialog returns OK.
        Dim message As New MessageInfoData()
        Dim messageInfoGw As New FwkMessageInfoLogicGW()

        If txtChukanCalcDateFrom.DBValue IsNot DBNull.Value And txtChukanCalcDateTo.DBValue IsNot DBNull.Value Then

            ' Or evaluates both sides, and either blank box is enough to fail.
            If txtJigyoNendoTsukiRoundUp.Text = "" Or _
               txtJigyoNendoTsukiRoundDown.Text = "" Then
                message = messageInfoGw.GetMessageInfo(UserContext, "Hts_Err_Date")
                If UIUtil.ShowErrorMessage(message.MessageContents) = Windows.Forms.DialogResult.OK Then
                    Return False
                End If
            End If
        End If
        Return True
    End Function
#End Region
#Region "jigyo nendo tsuki roundup down_lost focus"
    ''' <summary>
    ''' 項目名　：事業年度月数（切り上げ・切り捨て）の検証後に呼ばれ、
    ''' 　　　　：中間計算期間（自　至）のエラー表示をクリアする
    ''' 処理概要：
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub txtJigyoNendoTsukiRound_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtJigyoNendoTsukiRoundUp.Validated, txtJigyoNendoTsukiRoundDown.Validated

        ' A revalidated month value removes the error marks that PageBeforeSelect placed on the
        ' period boxes.
        txtChukanCalcDateFrom.ClearError()
        txtChukanCalcDateTo.ClearError()
    End Sub
    ''' <summary>
    ''' Returns True when there is an error. The base check runs first. Then, for optShinkokuKbn2,
    ''' both period dates are required. The first empty one gets a message, an error mark and focus.
    ''' Without an error, the function falls off the end and returns False.
    ''' </summary>
    Protected Overrides Function PageCheck() As Boolean

        '基本的なチェックをする
        If MyBase.PageCheck Then

            Return True

        End If

        If Me.optShinkokuKbn2.Checked Then

            If txtChukanCalcDateFrom.DBValue Is DBNull.Value Then

                UIUtil.ShowMessage(UserContext, "Hts_Err_Date")
                txtChukanCalcDateFrom.SetError()

                txtChukanCalcDateFrom.Focus()

                ' Returning at the first empty date gives at most one message and one error mark
                ' per attempt.
                Return True

            End If

            If txtChukanCalcDateTo.DBValue Is DBNull.Value Then

                UIUtil.ShowMessage(UserContext, "Hts_Err_Date")
                txtChukanCalcDateTo.SetError()

                txtChukanCalcDateTo.Focus()

                Return True

            End If

        End If
    End Function
#End Region

    ''' <summary>
    '''     「中小法人区分」のEnabled制御
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub HiChushoHojinEnable()
        ' Does nothing until SetData has set TblCmmKomonsakiInfo. chkHiChushoHojinKbn is enabled
        ' only for optHojinKbn0 or optHojinKbn4 with Shihonkin up to 100,000,000. So 100,000,000
        ' enables it and 100,000,001 disables it. Only Enabled changes here; the checked state,
        ' which UpdateData saves, is left as it is.
        If Not TblCmmKomonsakiInfo Is Nothing Then

            ''普通法人か医療法人選択された時資本金額判定
            If optHojinKbn0.Checked OrElse optHojinKbn4.Checked Then
                If 100000000 < TblCmmKomonsakiInfo.M_CmmKomonsakiInfo(0).Shihonkin Then   ''資本金100,000,000円超
                    chkHiChushoHojinKbn.Enabled = False
                Else
                    chkHiChushoHojinKbn.Enabled = True
                End If
            Else
                chkHiChushoHojinKbn.Enabled = False
            End If
        End If

    End Sub

    ''' <summary>
    ''' 　「申告区分」「清算中小法人区分」のEnabled制御
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ShinkokuKbnAndSeisanHojinKbnEnable()
        '' 普通法人か医療法人選択された時
        If optHojinKbn0.Checked OrElse optHojinKbn4.Checked Then
            ' For types 0 and 4, SeisanHojinKbn "1" or "2" disables the interim option and "0"
            ' enables it. Any other value, including the empty value before SetData, leaves
            ' Enabled unchanged. Only Enabled is set; a checked optShinkokuKbn2 stays checked
            ' here.
            If m_SeisanHojinKbn.Equals(KaisanKbn) OrElse m_SeisanHojinKbn.Equals(SeisanKbn) Then
                optShinkokuKbn2.Enabled = False
            ElseIf m_SeisanHojinKbn.Equals(NashiKbn) Then
                optShinkokuKbn2.Enabled = True
            End If

        Else    ''それ以外の法人
            ' All other types disable the interim option, matching HojinAndShinkokuChecked.
            optShinkokuKbn2.Enabled = False

        End If
    End Sub

    ''' <summary>
    ''' Keeps the two Koeki checkboxes exclusive: checking one clears the other. Clearing raises the
    ''' other handler, which does nothing because its test needs both checked.
    ''' </summary>
    Private Sub chkKoekiHojinIppanShadanKbn_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles chkKoekiHojinIppanShadanKbn.CheckedChanged
        If chkKoekiHojinIppanShadanKbn.Checked = True AndAlso chkKoekiHojinKoekiShadanKbn.Checked = True Then
            chkKoekiHojinKoekiShadanKbn.Checked = False
        End If

    End Sub

    ''' <summary>
    ''' Mirror of the handler above, for when chkKoekiHojinKoekiShadanKbn is checked.
    ''' </summary>
    Private Sub chkKoekiHojinKoekiShadanKbn_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles chkKoekiHojinKoekiShadanKbn.CheckedChanged
        If chkKoekiHojinKoekiShadanKbn.Checked = True AndAlso chkKoekiHojinIppanShadanKbn.Checked = True Then
            chkKoekiHojinIppanShadanKbn.Checked = False
        End If
    End Sub

End Class

' Partial form code for the local-tax basic-information page. It copies the first row of
' M_HtsChihoBasicInfo into the page's text boxes, option buttons and date picker, and copies them
' back into that row, creating and adding the row when the table is empty. SetData and
' setUwagakiMode raise IsSettingData while they push values into controls, and GetData returns at
' once while that flag is up, so filling the screen never writes half-loaded values back.
' GetDataChihoBasicx saves each text box's IsOverWrite flag into the row, and setUwagakiMode later
' turns those flags into bold or standard text. The load handler uses the client's fiscal-year
' start date to pick which of two label sets stays visible.
Option Strict Off
Option Explicit On


Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Common.Data
Imports Jalnorex.Pap05.Common.UI
Imports Jalnorex.Pap05.Hts.Data2025

Partial Public Class frmHtsChihoBasic
    Inherits frmHtsTreePageBase

    ''' <summary>
    ''' Runs M_HtsBeppyoRelation_SetData first, then hides one of two parallel label sets by
    ''' comparing the client's starting fiscal year with the 2008-09-30 / 2008-10-01 boundary. For a
    ''' year starting 2008-04-01 the first branch hides the unnumbered labels and leaves the
    ''' numbered ones, such as lblShotokuGakuNo64, visible. For a year starting 2009-04-01 the
    ''' second branch hides the numbered labels instead.
    ''' </summary>
    Private Sub frmHtsChihoBasic_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        M_HtsBeppyoRelation_SetData()

        '2008.09.30以前
        If DateValue("2008/09/30") >= UserContext.Komonsaki.FromJigyoNendo Then
            lblShotokuGakuNo.Visible = False
            lblShotokuKasanShotokuZeiNo.Visible = False
            lblShotokuToshiKuriireGakuNo.Visible = False
            lblShotokuToshiModoshiGakuNo.Visible = False
            lblShotokuGaikokuHojinZeiNo.Visible = False
            lblShotokuToukiKojoGakuNo.Visible = False
            lblShotokuSashihikiTotalNo.Visible = False
            lblHojinShotokuGakuNo.Visible = False
            lblShunyuGakuNo.Visible = False
            '2008.10.01以後
        ElseIf DateValue("2008/10/01") <= UserContext.Komonsaki.FromJigyoNendo Then
            lblShotokuGakuNo64.Visible = False
            lblShotokuKasanShotokuZeiNo65.Visible = False
            lblShotokuToshiKuriireGakuNo66.Visible = False
            lblShotokuToshiModoshiGakuNo67.Visible = False
            lblShotokuGaikokuHojinZeiNo68.Visible = False
            lblShotokuToukiKojoGakuNo69.Visible = False
            lblShotokuSashihikiTotalNo70.Visible = False
            lblHojinShotokuGakuNo71.Visible = False
            lblShunyuGakuNo43.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Returns the inherited HtsData as HtsShinkokushoInputData. Every read and write of the
    ''' basic-info tables in this form goes through this property.
    ''' </summary>
    Private ReadOnly Property ShinkokushoInputData As HtsShinkokushoInputData
        Get
            Return HtsData
        End Get
    End Property

#Region "データの設定"

    ''' <summary>
    '''　入力データを表示する
    ''' </summary>
    Private Sub SetData()
        '初期動作ＯＮ
        IsSettingData = True
        '基本情報の項目を表示する
        SetDataBasicInfo()
        '初期動作ＯＦＦ
        IsSettingData = False
    End Sub

    ''' <summary>
    '''　基本情報の項目を表示する
    ''' </summary>
    Private Sub SetDataBasicInfo()

        ' (0 < Count) = True is just 0 < Count. When the table has no rows, nothing on the page is
        ' filled or locked. Otherwise only row 0 is ever shown, because the page treats this table
        ' as a single record.
        If 0 < ShinkokushoInputData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo.Count = True Then
            With ShinkokushoInputData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo(0)

                ''個人連動用法人
                If IsNHojinKojinRendoKbn Then
                    ' In the linked mode, the individual-taxes field is locked only when
                    ' JigyoYoshikiKbn of the first basic-info row is "0". The fields that follow
                    ' are locked whatever that value is.
                    If ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).JigyoYoshikiKbn = "0" Then
                        ' Every locked field gets the same treatment: no tab stop, read-only, the
                        ' lavender RGB(220,210,255) background, and its Format and DisplayFormat
                        ' passed through ConvertKingakuFormat with True.
                        txtShotokuKasanShotokuZei.TabStop = False
                        txtShotokuKasanShotokuZei.ReadOnly = True
                        txtShotokuKasanShotokuZei.TabStop = False
                        txtShotokuKasanShotokuZei.BackColor = Color.FromArgb(220, 210, 255)
                        txtShotokuKasanShotokuZei.Format = ConvertKingakuFormat(txtShotokuKasanShotokuZei.Format, True)
                        txtShotokuKasanShotokuZei.DisplayFormat = ConvertKingakuFormat(txtShotokuKasanShotokuZei.DisplayFormat, True)
                    End If
                    '課税標準額
                    txtKazeiStandardZeigaku.TabStop = False
                    txtKazeiStandardZeigaku.ReadOnly = True
                    txtKazeiStandardZeigaku.TabStop = False
                    txtKazeiStandardZeigaku.BackColor = Color.FromArgb(220, 210, 255)
                    txtKazeiStandardZeigaku.Format = ConvertKingakuFormat(txtKazeiStandardZeigaku.Format, True)
                    txtKazeiStandardZeigaku.DisplayFormat = ConvertKingakuFormat(txtKazeiStandardZeigaku.DisplayFormat, True)
                    txtKazeiStandardShitohitokuZeigaku.TabStop = False '対する法人税額
                    txtKazeiStandardShitohitokuZeigaku.ReadOnly = True
                    txtKazeiStandardShitohitokuZeigaku.TabStop = False
                    txtKazeiStandardShitohitokuZeigaku.BackColor = Color.FromArgb(220, 210, 255)
                    txtKazeiStandardShitohitokuZeigaku.Format = ConvertKingakuFormat(txtKazeiStandardShitohitokuZeigaku.Format, True)
                    txtKazeiStandardShitohitokuZeigaku.DisplayFormat = ConvertKingakuFormat(txtKazeiStandardShitohitokuZeigaku.DisplayFormat, True)
                    '法人所得額
                    txtHojinShotokuGaku.TabStop = False
                    txtHojinShotokuGaku.ReadOnly = True
                    txtHojinShotokuGaku.TabStop = False
                    txtHojinShotokuGaku.BackColor = Color.FromArgb(220, 210, 255)
                    txtHojinShotokuGaku.Format = ConvertKingakuFormat(txtHojinShotokuGaku.Format, True)
                    txtHojinShotokuGaku.DisplayFormat = ConvertKingakuFormat(txtHojinShotokuGaku.DisplayFormat, True)
                    txtTokiKakuteiGaku.TabStop = False
                    txtTokiKakuteiGaku.ReadOnly = True
                    txtTokiKakuteiGaku.TabStop = False
                    txtTokiKakuteiGaku.BackColor = Color.FromArgb(220, 210, 255)
                    txtTokiKakuteiGaku.Format = ConvertKingakuFormat(txtTokiKakuteiGaku.Format, True)
                    txtTokiKakuteiGaku.DisplayFormat = ConvertKingakuFormat(txtTokiKakuteiGaku.DisplayFormat, True)
                    ' Both next-period interim filing options are disabled in linked mode, so the
                    ' user cannot change which one is checked further down.
                    optYokukiChukanShinkokuKbn0.Enabled = False
                    optYokukiChukanShinkokuKbn1.Enabled = False
                End If

                ' Amounts and refund-account texts go through HtsCommon.SetNValue.
                ' GetDataChihoBasicx reads the same columns back with HtsCommon.GetNValue, so a
                ' field added here needs a matching line there or its edits are never saved.
                HtsCommon.SetNValue(txtKazeiStandardShitohitokuZeigaku, .NKazeiStandardShitohitokuZeigaku)
                HtsCommon.SetNValue(txtKazeiStandardZeigaku, .NKazeiStandardZeigaku)
                HtsCommon.SetNValue(txtKazeiStandardSpecialKojoGaku, .NKazeiStandardSpecialKojoGaku)
                HtsCommon.SetNValue(txtKazeiStandardKampuKojoGaku, .NKazeiStandardKampuKojoGaku)
                HtsCommon.SetNValue(txtKazeiStandardHojinSashihikiTotal, .NKazeiStandardHojinSashihikiTotal)

                HtsCommon.SetNValue(txtKampuKinyuBankName, .NKampuKinyuBankName)
                HtsCommon.SetNValue(txtKampuKinyuShitenName, .NKampuKinyuShitenName)
                HtsCommon.SetNValue(txtKampuKinyuYokinName, .NKampuKinyuYokinName)
                HtsCommon.SetNValue(txtKampuKinyuKozaNumber, .NKampuKinyuKozaNumber)

                ' The check box is bound directly to KampuKinyuOutputKbn, and GetDataChihoBasicx
                ' writes Checked back into the same column.
                chkKampuKinyuOutputKbn.Checked = .KampuKinyuOutputKbn
                HtsCommon.SetNValue(txtShotokuGaku, .NShotokuGaku)
                HtsCommon.SetNValue(txtShotokuKasanShotokuZei, .NShotokuKasanShotokuZei)

                HtsCommon.SetNValue(txtShotokuToshiKuriireGaku, .NShotokuToshiKuriireGaku)
                HtsCommon.SetNValue(txtShotokuToshiModoshiGaku, .NShotokuToshiModoshiGaku)
                HtsCommon.SetNValue(txtShotokuGaikokuHojinZei, .NShotokuGaikokuHojinZei)
                HtsCommon.SetNValue(txtShotokuToukiKojoGaku, .NShotokuToukiKojoGaku)
                HtsCommon.SetNValue(txtShotokuSashihikiTotal, .NShotokuSashihikiTotal)

                HtsCommon.SetNValue(txtHojinShotokuGaku, .NHojinShotokuGaku)
                HtsCommon.SetNValue(txtShunyuGaku, .NShunyuGaku)
                HtsCommon.SetNValue(txtTokiKakuteiGaku, .NTokiKakuteiGaku)

                '申告延長事業年度区分
                If .ShinkokuEnchoJigyoKbn = False Then
                    ' Each yes/no pair maps False to option 0 and True to option 1. For example, a
                    ' row with ChoshuYuyoTekiyoKbn = True checks optChoshuYuyoTekiyoKbn1.
                    ' GetDataChihoBasicx writes the choice back through the N-prefixed properties.
                    optShinkokuEnchoJigyoKbn0.Checked = True
                Else
                    optShinkokuEnchoJigyoKbn1.Checked = True
                End If
                '申告延長法人区分
                If .ShinkokuEnchoHojinKbn = False Then
                    optShinkokuEnchoHojinKbn0.Checked = True
                Else
                    optShinkokuEnchoHojinKbn1.Checked = True
                End If
                '翌期中間申告区分
                If .YokukiChukanShinkokuKbn = False Then
                    optYokukiChukanShinkokuKbn0.Checked = True
                Else
                    optYokukiChukanShinkokuKbn1.Checked = True
                End If
                '徴収猶予適用区分
                If .ChoshuYuyoTekiyoKbn = False Then
                    optChoshuYuyoTekiyoKbn0.Checked = True
                Else
                    optChoshuYuyoTekiyoKbn1.Checked = True
                End If
                '国外関連区分
                If .KokugaiKanrenshaKbn = False Then
                    optKokugaiKanrenshaKbn0.Checked = True
                Else
                    optKokugaiKanrenshaKbn1.Checked = True
                End If

                'Ver11.3.0.1.(2)　新様式情報の追加 表示切替時Enabled指定
                If 0 < ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo.Count AndAlso ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).ShinkokuKbn = "1" Then
                    ' The processing-matters group is editable only when the basic-info table has
                    ' a row whose ShinkokuKbn is "1". An empty table or any other code disables
                    ' it.
                    gpbShoriJiko.Enabled = True
                Else
                    gpbShoriJiko.Enabled = False
                End If

                '****** 202207インボイス対応 ADD START ******
                If Not IsDBNull(.NShinkokuKisoEra) Then
                    ' The era is applied only when it is present. Year, month and day, however,
                    ' are handed to the combo boxes' DBValue exactly as stored, DBNull included.
                    txtShinkokuKisoDate.EraNumber = .NShinkokuKisoEra
                End If
                txtShinkokuKisoDate.cmbYear.DBValue = .NShinkokuKisoYear
                txtShinkokuKisoDate.cmbMonth.DBValue = .NShinkokuKisoMonth
                txtShinkokuKisoDate.cmbDay.DBValue = .NShinkokuKisoDay

                '申告基礎区分
                Select Case .ShinkokuKisoKbn
                    ' Codes "0" to "4" each check the matching option, and GetDataChihoBasicx
                    ' turns the checked option back into the same code.
                    Case "0"
                        optShinkokuKisoKbn0.Checked = True
                    Case "1"
                        optShinkokuKisoKbn1.Checked = True
                    Case "2"
                        optShinkokuKisoKbn2.Checked = True
                    Case "3"
                        optShinkokuKisoKbn3.Checked = True
                    Case "4"
                        optShinkokuKisoKbn4.Checked = True
                    Case Else
                        optShinkokuKisoKbn0.Checked = True '未入力可とし、NULLでもデフォルトを0とする
                End Select
                '****** 202207インボイス対応 ADD END ******

            End With
        End If
    End Sub

#End Region

    ''' <summary>
    ''' Shows, for each field that can be overwritten, whether its saved value was overwritten: a
    ''' True flag gives TEXT_BOLD_NUM, and a False or null flag gives TEXT_STANDARD. The flags are
    ''' the IsOverWrite values that GetDataChihoBasicx stored. IsSettingData stays raised meanwhile,
    ''' so any GetData call made during the restyling returns without writing. With an empty table,
    ''' only the flag is toggled.
    ''' </summary>
    Private Sub setUwagakiMode()

        IsSettingData = True
        If 0 < ShinkokushoInputData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo.Count = True Then
            With ShinkokushoInputData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo(0)

                If Not .IsShotokuToukiKojoGakuKbnNull Then
                    If .ShotokuToukiKojoGakuKbn Then
                        UIUtil.SetResultTextState(txtShotokuToukiKojoGaku, UIUtil.TextState.TEXT_BOLD_NUM)
                    Else
                        UIUtil.SetResultTextState(txtShotokuToukiKojoGaku, UIUtil.TextState.TEXT_STANDARD)
                    End If
                Else
                    UIUtil.SetResultTextState(txtShotokuToukiKojoGaku, UIUtil.TextState.TEXT_STANDARD)
                End If
                If Not .IsKazeiStandardKampuKojoGakuKbnNull Then
                    If .KazeiStandardKampuKojoGakuKbn Then
                        UIUtil.SetResultTextState(txtKazeiStandardKampuKojoGaku, UIUtil.TextState.TEXT_BOLD_NUM)
                    Else
                        UIUtil.SetResultTextState(txtKazeiStandardKampuKojoGaku, UIUtil.TextState.TEXT_STANDARD)
                    End If
                Else
                    UIUtil.SetResultTextState(txtKazeiStandardKampuKojoGaku, UIUtil.TextState.TEXT_STANDARD)
                End If

                ' These three fields are styled from their flags only in the linked mode.
                ' Otherwise they get TEXT_NOMAL, whatever their flag holds.
                If IsNHojinKojinRendoKbn Then '***Ver11.4.4.0.(1)_法人__個人経由連動
                    If .ShotokuGakuKbn Then
                        UIUtil.SetResultTextState(txtShotokuGaku, UIUtil.TextState.TEXT_BOLD_NUM)
                    Else
                        UIUtil.SetResultTextState(txtShotokuGaku, UIUtil.TextState.TEXT_STANDARD)
                    End If
                Else
                    UIUtil.SetResultTextState(txtShotokuGaku, UIUtil.TextState.TEXT_NOMAL)
                End If
                If IsNHojinKojinRendoKbn Then '***Ver11.4.4.0.(1)_法人__個人経由連動
                    If .KazeiStandardSpecialKojoGakuKbn Then
                        UIUtil.SetResultTextState(txtKazeiStandardSpecialKojoGaku, UIUtil.TextState.TEXT_BOLD_NUM)
                    Else
                        UIUtil.SetResultTextState(txtKazeiStandardSpecialKojoGaku, UIUtil.TextState.TEXT_STANDARD)
                    End If
                Else
                    UIUtil.SetResultTextState(txtKazeiStandardSpecialKojoGaku, UIUtil.TextState.TEXT_NOMAL)
                End If

                If IsNHojinKojinRendoKbn Then '***Ver11.4.4.0.(1)_法人__個人経由連動
                    ' Unlike the two fields above, this flag is null-checked first, so a null
                    ' ShotokuGaikokuHojinZeiKbn falls to TEXT_STANDARD instead of being read.
                    If Not .IsShotokuGaikokuHojinZeiKbnNull AndAlso .ShotokuGaikokuHojinZeiKbn Then
                        UIUtil.SetResultTextState(txtShotokuGaikokuHojinZei, UIUtil.TextState.TEXT_BOLD_NUM)
                    Else
                        UIUtil.SetResultTextState(txtShotokuGaikokuHojinZei, UIUtil.TextState.TEXT_STANDARD)
                    End If
                Else
                    UIUtil.SetResultTextState(txtShotokuGaikokuHojinZei, UIUtil.TextState.TEXT_NOMAL)
                End If

            End With
        End If
        IsSettingData = False
    End Sub

    ''' <summary>
    ''' Entry point for copying the page back into the data set. It does nothing while SetData or
    ''' setUwagakiMode holds IsSettingData up, so loading and restyling never overwrite the row with
    ''' partly filled controls.
    ''' </summary>
    Private Sub GetData()
        If IsSettingData Then
            Return
        End If
        '設定
        GetDataChihoBasicx()
    End Sub

#Region "地方税　基本情報"

    ''' <summary>
    ''' Writes every control into row 0 of M_HtsChihoBasicInfo. Count = False holds when the count
    ''' is 0, and in that case a new row is built: it gets the office and client IDs from
    ''' UserContext, every yes/no flag False, and the output and division codes "0". The new row is
    ''' added to the table only at the end of this method, after all its columns are filled.
    ''' </summary>
    Private Sub GetDataChihoBasicx()

        Dim rowHtsChihoBasicInfo As HtsChihoBasicInfoData.M_HtsChihoBasicInfoRow
        If ShinkokushoInputData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo.Count = False Then
            rowHtsChihoBasicInfo = ShinkokushoInputData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo.NewM_HtsChihoBasicInfoRow
            rowHtsChihoBasicInfo.JimushoID = UserContext.JimushoID
            rowHtsChihoBasicInfo.NaibuID = UserContext.Komonsaki.NaibuID
            rowHtsChihoBasicInfo.ShotokuToukiKojoGakuKbn = False
            rowHtsChihoBasicInfo.ShinkokuEnchoJigyoKbn = False
            rowHtsChihoBasicInfo.ShinkokuEnchoHojinKbn = False
            rowHtsChihoBasicInfo.YokukiChukanShinkokuKbn = False
            rowHtsChihoBasicInfo.ChoshuYuyoTekiyoKbn = False
            rowHtsChihoBasicInfo.KokugaiKanrenshaKbn = False
            '****** 202310インボイス対応 ADD START ******
            rowHtsChihoBasicInfo.AddressOutputKbn = "0"
            rowHtsChihoBasicInfo.DaihyoshaNameOutputKbn = "0"
            rowHtsChihoBasicInfo.KeiriSekininshaOutputKbn = "0"
            rowHtsChihoBasicInfo.TodofukenBunkatukbn = "0"
            rowHtsChihoBasicInfo.ShichosonBunkatukbn = "0"
            '****** 202310インボイス対応 ADD END ******
        Else
            ' An existing first row is edited in place, so any column not written below keeps its
            ' stored value.
            rowHtsChihoBasicInfo = ShinkokushoInputData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo(0)
        End If

        ' Every amount and text is written whether or not the user changed it, so the row always
        ' mirrors the whole page after this call.
        rowHtsChihoBasicInfo.NKazeiStandardShitohitokuZeigaku = HtsCommon.GetNValue(txtKazeiStandardShitohitokuZeigaku)
        rowHtsChihoBasicInfo.NKazeiStandardZeigaku = HtsCommon.GetNValue(txtKazeiStandardZeigaku)
        rowHtsChihoBasicInfo.NKazeiStandardSpecialKojoGaku = HtsCommon.GetNValue(txtKazeiStandardSpecialKojoGaku)
        rowHtsChihoBasicInfo.NKazeiStandardKampuKojoGaku = HtsCommon.GetNValue(txtKazeiStandardKampuKojoGaku)
        rowHtsChihoBasicInfo.NKazeiStandardHojinSashihikiTotal = HtsCommon.GetNValue(txtKazeiStandardHojinSashihikiTotal)

        rowHtsChihoBasicInfo.NKampuKinyuBankName = HtsCommon.GetNValue(txtKampuKinyuBankName)
        rowHtsChihoBasicInfo.NKampuKinyuShitenName = HtsCommon.GetNValue(txtKampuKinyuShitenName)
        rowHtsChihoBasicInfo.NKampuKinyuYokinName = HtsCommon.GetNValue(txtKampuKinyuYokinName)
        rowHtsChihoBasicInfo.NKampuKinyuKozaNumber = HtsCommon.GetNValue(txtKampuKinyuKozaNumber)
        rowHtsChihoBasicInfo.KampuKinyuOutputKbn = chkKampuKinyuOutputKbn.Checked
        rowHtsChihoBasicInfo.NShotokuGaku = HtsCommon.GetNValue(txtShotokuGaku)
        rowHtsChihoBasicInfo.NShotokuKasanShotokuZei = HtsCommon.GetNValue(txtShotokuKasanShotokuZei)

        rowHtsChihoBasicInfo.NShotokuToshiKuriireGaku = HtsCommon.GetNValue(txtShotokuToshiKuriireGaku)
        rowHtsChihoBasicInfo.NShotokuToshiModoshiGaku = HtsCommon.GetNValue(txtShotokuToshiModoshiGaku)
        rowHtsChihoBasicInfo.NShotokuGaikokuHojinZei = HtsCommon.GetNValue(txtShotokuGaikokuHojinZei)
        rowHtsChihoBasicInfo.NShotokuToukiKojoGaku = HtsCommon.GetNValue(txtShotokuToukiKojoGaku)
        rowHtsChihoBasicInfo.NShotokuSashihikiTotal = HtsCommon.GetNValue(txtShotokuSashihikiTotal)
        rowHtsChihoBasicInfo.NHojinShotokuGaku = HtsCommon.GetNValue(txtHojinShotokuGaku)
        rowHtsChihoBasicInfo.NShunyuGaku = HtsCommon.GetNValue(txtShunyuGaku)
        rowHtsChihoBasicInfo.NTokiKakuteiGaku = HtsCommon.GetNValue(txtTokiKakuteiGaku)

        ' Each text box's IsOverWrite goes into its Kbn column, which setUwagakiMode reads on the
        ' next display to draw overwritten values in bold.
        rowHtsChihoBasicInfo.ShotokuToukiKojoGakuKbn = txtShotokuToukiKojoGaku.IsOverWrite
        rowHtsChihoBasicInfo.KazeiStandardSpecialKojoGakuKbn = txtKazeiStandardSpecialKojoGaku.IsOverWrite
        rowHtsChihoBasicInfo.KazeiStandardKampuKojoGakuKbn = txtKazeiStandardKampuKojoGaku.IsOverWrite
        rowHtsChihoBasicInfo.ShotokuGakuKbn = txtShotokuGaku.IsOverWrite
        rowHtsChihoBasicInfo.ShotokuGaikokuHojinZeiKbn = txtShotokuGaikokuHojinZei.IsOverWrite

        '申告延長事業年度区分  初期値=False
        If optShinkokuEnchoJigyoKbn0.Checked = True Then
            ' When neither option of a pair is checked, the N-prefixed property is not assigned at
            ' all, and the row keeps whatever it held.
            rowHtsChihoBasicInfo.NShinkokuEnchoJigyoKbn = False
        ElseIf optShinkokuEnchoJigyoKbn1.Checked = True Then
            rowHtsChihoBasicInfo.NShinkokuEnchoJigyoKbn = True
        End If
        '申告延長法人区分  初期値=False
        If optShinkokuEnchoHojinKbn0.Checked = True Then
            rowHtsChihoBasicInfo.NShinkokuEnchoHojinKbn = False
        ElseIf optShinkokuEnchoHojinKbn1.Checked = True Then
            rowHtsChihoBasicInfo.NShinkokuEnchoHojinKbn = True
        End If
        '翌期中間申告区分  初期値=False
        If optYokukiChukanShinkokuKbn0.Checked = True Then
            rowHtsChihoBasicInfo.NYokukiChukanShinkokuKbn = False
        ElseIf optYokukiChukanShinkokuKbn1.Checked = True Then
            rowHtsChihoBasicInfo.NYokukiChukanShinkokuKbn = True
        End If
        '徴収猶予適用区分  初期値=False
        If optChoshuYuyoTekiyoKbn0.Checked = True Then
            rowHtsChihoBasicInfo.NChoshuYuyoTekiyoKbn = False
        ElseIf optChoshuYuyoTekiyoKbn1.Checked = True Then
            rowHtsChihoBasicInfo.NChoshuYuyoTekiyoKbn = True
        End If
        '国外関連区分  初期値=False
        If optKokugaiKanrenshaKbn0.Checked = True Then
            rowHtsChihoBasicInfo.NKokugaiKanrenshaKbn = False
        ElseIf optKokugaiKanrenshaKbn1.Checked = True Then
            rowHtsChihoBasicInfo.NKokugaiKanrenshaKbn = True
        End If

        '****************************************************************
        '【申告基礎日】
        '****************************************************************
        '****** 202207インボイス対応 ADD START ******
        If Not IsDBNull(txtShinkokuKisoDate.cmbEra.DBValue) AndAlso Not IsDBNull(txtShinkokuKisoDate.cmbYear.DBValue) AndAlso Not IsDBNull(txtShinkokuKisoDate.cmbMonth.DBValue) Then
            ' The date is stored only when era, year and month all hold values, and the day is
            ' copied from cmbDay as it is. For example, an era and year chosen with the month left
            ' blank clears all four columns, whereas a full era-year-month stores whatever the day
            ' combo holds.
            rowHtsChihoBasicInfo.NShinkokuKisoEra = txtShinkokuKisoDate.EraNumber
            rowHtsChihoBasicInfo.NShinkokuKisoYear = txtShinkokuKisoDate.cmbYear.DBValue
            rowHtsChihoBasicInfo.NShinkokuKisoMonth = txtShinkokuKisoDate.cmbMonth.DBValue
            rowHtsChihoBasicInfo.NShinkokuKisoDay = txtShinkokuKisoDate.cmbDay.DBValue
        Else
            rowHtsChihoBasicInfo.NShinkokuKisoEra = DBNull.Value
            rowHtsChihoBasicInfo.NShinkokuKisoYear = DBNull.Value
            rowHtsChihoBasicInfo.NShinkokuKisoMonth = DBNull.Value
            rowHtsChihoBasicInfo.NShinkokuKisoDay = DBNull.Value
        End If
        ' Select Case True takes the first checked option in the order 0 to 4, so the lowest code
        ' wins if more than one were ever checked.
        Select Case True
            Case optShinkokuKisoKbn0.Checked
                rowHtsChihoBasicInfo.NShinkokuKisoKbn = "0"
            Case optShinkokuKisoKbn1.Checked
                rowHtsChihoBasicInfo.NShinkokuKisoKbn = "1"
            Case optShinkokuKisoKbn2.Checked
                rowHtsChihoBasicInfo.NShinkokuKisoKbn = "2"
            Case optShinkokuKisoKbn3.Checked
                rowHtsChihoBasicInfo.NShinkokuKisoKbn = "3"
            Case optShinkokuKisoKbn4.Checked
                rowHtsChihoBasicInfo.NShinkokuKisoKbn = "4"
            Case Else
                rowHtsChihoBasicInfo.NShinkokuKisoKbn = "0" '未入力可とし、NULLでもデフォルトを0とする
        End Select
        '****** 202207インボイス対応 ADD END ******

        If ShinkokushoInputData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo.Count = False Then
            ' Count is checked again here, and because the new row has not been added yet, it is
            ' added exactly once, with all its columns already set.
            ShinkokushoInputData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo.AddM_HtsChihoBasicInfoRow(rowHtsChihoBasicInfo)
        End If
    End Sub

#End Region

    ''' <summary>
    ''' Labels function key F5 with the overwrite-switch caption and enables it. When
    ''' UclBaseFunction is Nothing, the method leaves everything as it is.
    ''' </summary>
    Private Sub EnabledFunction()
        If Not IsNothing(UclBaseFunction) Then
            UclBaseFunction.F5KeyText = "上書切替"
            UclBaseFunction.F5Enabled = True
        End If
    End Sub

End Class

' Loads, edits and stores one record's year and era, a kind code from "0" to "6" chosen by seven
' options, a due date, a name and a check box, all read from row 0 of the tables held by
' HtsNofushoOutputData. Initialize and PageAfterSelect copy the tables into the controls with
' IsSettingData raised. The event handlers keep the year and era fields in the same overwrite
' mode, reload the due date for the chosen kind, mark pages on the parent form and compute a
' default due date. PageBeforeSelect checks the due date and writes the controls back into the
' tables. Initialize must finish with a row present before option changes call SetNokigen.
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025
Imports Jalnorex.Pap05.Hts.Data2025

<Framework.Library.Attribute.ClassVersionAttribute("10.1.0")> _
Public Class frmHtsNofushoInfo
    Inherits frmHtsTreePageBase2

#Region "変数宣言"

    ''' <summary>工程管理対象事業年度情報テーブル</summary>
    Private TblHtsCmmKomonsakiInfoData As New CmmKomonsakiInfoData
    ''' <summary>消費税申告基礎情報テーブル</summary>
    Private TblHtsBasicInfo As New HtsBasicInfoData
    ''' <summary>初期処理で画面にデータ設定を行っていればTrue</summary>
    Private InitializeFlg As Boolean
    ''' <summary>画面にデータ設定中であればtrue</summary>
    Private Property IsSettingData() As Boolean
        Get
            Return _IsSettingData
        End Get
        Set(ByVal Value As Boolean)
            _IsSettingData = Value
        End Set
    End Property
    ''' <summary>
    ''' While True, both overwrite-changed handlers return at once, so loading values into the year
    ''' and era fields neither resets them nor copies the mode between them.
    ''' </summary>
    Private _IsSettingData As Boolean
#End Region

#Region "コンストラクタ"
    Sub New()

        ' Starts False; only Initialize and PageAfterSelect raise it, and each lowers it again in
        ' Finally.
        IsSettingData = False

        ' この呼び出しは， Windows フォーム デザイナで必要です。
        InitializeComponent()

    End Sub
#End Region

#Region "初期処理"

    ''' <summary>
    ''' 初期処理
    ''' </summary>
    ''' <param name="loginUserContext">ログインユーザ情報</param>
    ''' <remarks></remarks>
    Public Overrides Sub Initialize(ByVal loginUserContext As Framework.Data.UserContextData, ByVal resData As Framework.Data.ResultData)
        Try
            MyBase.Initialize(loginUserContext, resData)
            ' Raised after the base call so that every control change below counts as loading;
            ' Finally lowers it on every exit, including the early Exit Sub.
            IsSettingData = True
            TblHtsCmmKomonsakiInfoData = HtsNofushoOutputData.CmmKomonsakiInfoData
            TblHtsBasicInfo = HtsNofushoOutputData.HtsBasicInfoData

            ' With no row, only the name is cleared and the method leaves before the check box is
            ' read and before InitializeFlg is set, so later option changes never call SetNokigen.
            If TblHtsBasicInfo.M_HtsBasicInfo.Count = 0 Then
                txtNofuShinkokuName.Text = ""
                Exit Sub
            Else
                ' A null NofuNendoKbn is stored as False, so the record falls into the
                ' default-year branch below.
                If TblHtsBasicInfo.M_HtsBasicInfo(0).IsNofuNendoKbnNull Then
                    TblHtsBasicInfo.M_HtsBasicInfo(0).NofuNendoKbn = False
                End If
                If TblHtsBasicInfo.M_HtsBasicInfo(0).IsNofuNendoKbnNull Then
                    TblHtsBasicInfo.M_HtsBasicInfo(0).NofuNendoKbn = False
                End If
                ' False means the year is not user-entered: the year is shown as the Japanese-era
                ' year of the fiscal year end ToJigyoNendo, the era from the same date, and both
                ' fields are left out of overwrite mode.
                If TblHtsBasicInfo.M_HtsBasicInfo(0).NofuNendoKbn = False Then
                    '年度データがデフォルト値
                    txtNofuNendo.IsOverWrite = False
                    If TblHtsCmmKomonsakiInfoData.M_CmmKomonsakiInfo(0).IsToJigyoNendoNull Then
                        txtNofuNendo.Text = ""
                    Else
                        txtNofuNendo.Value = New DateUtil().ToJapaneseEra(TblHtsCmmKomonsakiInfoData.M_CmmKomonsakiInfo(0).ToJigyoNendo).Year
                    End If
                    txtNofuNendoGengo.IsOverWrite = False
                    txtNofuNendoGengo.Value = TblHtsCmmKomonsakiInfoData.M_CmmKomonsakiInfo(0).ToJigyoNendo
                Else
                    txtNofuNendo.IsOverWrite = True
                    If TblHtsBasicInfo.M_HtsBasicInfo(0).IsNofuNendoKbnNull Then
                        If TblHtsCmmKomonsakiInfoData.M_CmmKomonsakiInfo(0).IsToJigyoNendoNull Then
                            txtNofuNendo.Text = ""
                        Else
                            txtNofuNendo.Value = New DateUtil().ToJapaneseEra(TblHtsCmmKomonsakiInfoData.M_CmmKomonsakiInfo(0).ToJigyoNendo).Year
                        End If
                    Else
                        ' A stored year of 0 means no year, so the field is cleared instead of
                        ' showing 0.
                        If TblHtsBasicInfo.M_HtsBasicInfo(0).NofuNendo = 0 Then
                            txtNofuNendo.Clear()
                        Else
                            txtNofuNendo.DBValue = TblHtsBasicInfo.M_HtsBasicInfo(0).NNofuNendo
                        End If
                    End If
                    txtNofuNendoGengo.IsOverWrite = True
                    ' A null era shows as EraNumber 0, which PageBeforeSelect turns back into
                    ' null.
                    txtNofuNendoGengo.EraNumber = If(TblHtsBasicInfo.M_HtsBasicInfo(0).IsNofuNendoEraNull, 0, TblHtsBasicInfo.M_HtsBasicInfo(0).NofuNendoEra)
                End If

                '手入力指定なしの場合
                optNofuShinkokuKbn0.Checked = False
                ' All options are reset first, so a null kind leaves none selected; each change of
                ' Checked raises optNofuShinkokuKbn_CheckedChanged.
                optNofuShinkokuKbn1.Checked = False
                optNofuShinkokuKbn2.Checked = False
                optNofuShinkokuKbn3.Checked = False
                optNofuShinkokuKbn4.Checked = False
                optNofuShinkokuKbn5.Checked = False
                optNofuShinkokuKbn6.Checked = False
                txtNofuShinkokuName.Text = ""

                ' Setting Checked runs the shared handler, which loads txtNokigen from the same
                ' column the assignment below uses. Kinds 0 and 1 share the interim column and 3
                ' to 5 share another, so moving among them shows one date. SetNokigen then fills
                ' an empty due date for kinds 0 to 2.
                If TblHtsBasicInfo.M_HtsBasicInfo(0).IsNofuShinkokuKbnNull = False Then
                    Select Case TblHtsBasicInfo.M_HtsBasicInfo(0).NofuShinkokuKbn
                        Case "0"
                            optNofuShinkokuKbn0.Checked = True
                            txtNokigen.DBValue = TblHtsBasicInfo.M_HtsBasicInfo(0).NNokigenChukanYotei
                        Case "1"
                            optNofuShinkokuKbn1.Checked = True
                            txtNokigen.DBValue = TblHtsBasicInfo.M_HtsBasicInfo(0).NNokigenChukanYotei
                        Case "2"
                            optNofuShinkokuKbn2.Checked = True
                            txtNokigen.DBValue = TblHtsBasicInfo.M_HtsBasicInfo(0).NNokigenKakutei
                        Case "3"
                            optNofuShinkokuKbn3.Checked = True
                            txtNokigen.DBValue = TblHtsBasicInfo.M_HtsBasicInfo(0).NNokigenShuseiKoseiKettei
                        Case "4"
                            optNofuShinkokuKbn4.Checked = True
                            txtNokigen.DBValue = TblHtsBasicInfo.M_HtsBasicInfo(0).NNokigenShuseiKoseiKettei
                        Case "5"
                            optNofuShinkokuKbn5.Checked = True
                            txtNokigen.DBValue = TblHtsBasicInfo.M_HtsBasicInfo(0).NNokigenShuseiKoseiKettei
                        Case "6"
                            optNofuShinkokuKbn6.Checked = True
                            txtNokigen.DBValue = TblHtsBasicInfo.M_HtsBasicInfo(0).NNokigenOther
                    End Select

                    '納期限をセット
                    SetNokigen()

                    If TblHtsBasicInfo.M_HtsBasicInfo(0).IsNofuShinkokuNameNull Then
                        txtNofuShinkokuName.Text = ""
                    Else
                        txtNofuShinkokuName.Text = TblHtsBasicInfo.M_HtsBasicInfo(0).NofuShinkokuName
                    End If
                End If

            End If

            ' Setting Checked raises chkNokigenNyuryokushinai_CheckedChanged, which enables or
            ' disables txtNokigen to match.
            chkNokigenNyuryokushinai.Checked = TblHtsBasicInfo.M_HtsBasicInfo(0).NokigenNyuryokushinai

            ' Set last, so the option events raised while loading above did not call SetNokigen on
            ' the first load.
            InitializeFlg = True
        Catch ex As Exception
            ' The error is shown and swallowed; the page stays open with whatever controls were
            ' filled before the failure.
            UIUtil.ShowErrorMessage("画面を開く時の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        Finally
            IsSettingData = False
        End Try
    End Sub
#End Region

#Region "画面タブ切り替え"
    ''' <summary>
    ''' Runs on each selection of the page: it resets the function keys, loads the guide text and
    ''' refreshes the controls with the same rules as Initialize. It never calls SetNokigen itself;
    ''' the option handler does so once InitializeFlg is set. There is no Catch, so errors propagate
    ''' after Finally lowers IsSettingData.
    ''' </summary>
    Protected Overrides Sub PageAfterSelect()
        Try
            IsSettingData = True

            Call InitFunctionButton()
            ' The guide text is fetched through the service gateway, keyed by this page's Name,
            ' and shown in the common guide font and size.
            Dim guideData As HtsFixGuideData = (New HtsFixGuideLogicGW().GetGuideData(UserContext, MyBase.Name))
            lblKoteiGuide.Text = guideData.GetGuideinfo(MyBase.Name)
            lblKoteiGuide.Font = New Font(HtsCommon.GetKoteiGuideFontFamily, HtsCommon.GetKoteiGuideFontSize)

            ' Re-read on each selection so the controls show what is currently stored in
            ' HtsNofushoOutputData, including what PageBeforeSelect last wrote.
            TblHtsCmmKomonsakiInfoData = HtsNofushoOutputData.CmmKomonsakiInfoData
            TblHtsBasicInfo = HtsNofushoOutputData.HtsBasicInfoData

            ' With no row, the controls keep their previous contents.
            If TblHtsBasicInfo.M_HtsBasicInfo.Count = 0 Then
                Exit Sub
            End If
            If TblHtsBasicInfo.M_HtsBasicInfo(0).IsNofuNendoKbnNull Then
                TblHtsBasicInfo.M_HtsBasicInfo(0).NofuNendoKbn = False
            End If
            If TblHtsBasicInfo.M_HtsBasicInfo(0).IsNofuNendoKbnNull Then
                TblHtsBasicInfo.M_HtsBasicInfo(0).NofuNendoKbn = False
            End If
            If TblHtsBasicInfo.M_HtsBasicInfo(0).NofuNendoKbn = False Then
                '年度データがデフォルト値
                txtNofuNendo.IsOverWrite = False
                If TblHtsCmmKomonsakiInfoData.M_CmmKomonsakiInfo(0).IsToJigyoNendoNull Then
                    txtNofuNendo.Text = ""
                Else
                    txtNofuNendo.Value = New DateUtil().ToJapaneseEra(TblHtsCmmKomonsakiInfoData.M_CmmKomonsakiInfo(0).ToJigyoNendo).Year
                End If
                txtNofuNendoGengo.IsOverWrite = False
                txtNofuNendoGengo.Value = TblHtsCmmKomonsakiInfoData.M_CmmKomonsakiInfo(0).ToJigyoNendo
            Else
                txtNofuNendo.IsOverWrite = True
                If TblHtsBasicInfo.M_HtsBasicInfo(0).IsNofuNendoKbnNull Then
                    If TblHtsCmmKomonsakiInfoData.M_CmmKomonsakiInfo(0).IsToJigyoNendoNull Then
                        txtNofuNendo.Text = ""
                    Else
                        txtNofuNendo.Value = New DateUtil().ToJapaneseEra(TblHtsCmmKomonsakiInfoData.M_CmmKomonsakiInfo(0).ToJigyoNendo).Year
                    End If
                Else
                    If TblHtsBasicInfo.M_HtsBasicInfo(0).NofuNendo = 0 Then
                        txtNofuNendo.Clear()
                    Else
                        txtNofuNendo.DBValue = TblHtsBasicInfo.M_HtsBasicInfo(0).NNofuNendo
                    End If
                End If
                txtNofuNendoGengo.IsOverWrite = True
                txtNofuNendoGengo.EraNumber = If(TblHtsBasicInfo.M_HtsBasicInfo(0).IsNofuNendoEraNull, 0, TblHtsBasicInfo.M_HtsBasicInfo(0).NofuNendoEra)
            End If

            '手入力指定なしの場合
            optNofuShinkokuKbn0.Checked = False
            optNofuShinkokuKbn1.Checked = False
            optNofuShinkokuKbn2.Checked = False
            optNofuShinkokuKbn3.Checked = False
            optNofuShinkokuKbn4.Checked = False
            optNofuShinkokuKbn5.Checked = False
            optNofuShinkokuKbn6.Checked = False
            txtNofuShinkokuName.Text = ""

            ' After Initialize has completed, each Checked = True here reaches the handler with
            ' InitializeFlg set, so SetNokigen fills an empty due date for kinds 0 to 2.
            If TblHtsBasicInfo.M_HtsBasicInfo(0).IsNofuShinkokuKbnNull = False Then
                Select Case TblHtsBasicInfo.M_HtsBasicInfo(0).NofuShinkokuKbn
                    Case "0"
                        optNofuShinkokuKbn0.Checked = True
                        txtNokigen.DBValue = TblHtsBasicInfo.M_HtsBasicInfo(0).NNokigenChukanYotei
                    Case "1"
                        optNofuShinkokuKbn1.Checked = True
                        txtNokigen.DBValue = TblHtsBasicInfo.M_HtsBasicInfo(0).NNokigenChukanYotei
                    Case "2"
                        optNofuShinkokuKbn2.Checked = True
                        txtNokigen.DBValue = TblHtsBasicInfo.M_HtsBasicInfo(0).NNokigenKakutei
                    Case "3"
                        optNofuShinkokuKbn3.Checked = True
                        txtNokigen.DBValue = TblHtsBasicInfo.M_HtsBasicInfo(0).NNokigenShuseiKoseiKettei
                    Case "4"
                        optNofuShinkokuKbn4.Checked = True
                        txtNokigen.DBValue = TblHtsBasicInfo.M_HtsBasicInfo(0).NNokigenShuseiKoseiKettei
                    Case "5"
                        optNofuShinkokuKbn5.Checked = True
                        txtNokigen.DBValue = TblHtsBasicInfo.M_HtsBasicInfo(0).NNokigenShuseiKoseiKettei
                    Case "6"
                        optNofuShinkokuKbn6.Checked = True
                        txtNokigen.DBValue = TblHtsBasicInfo.M_HtsBasicInfo(0).NNokigenOther
                End Select

                If TblHtsBasicInfo.M_HtsBasicInfo(0).IsNofuShinkokuNameNull Then
                    txtNofuShinkokuName.Text = ""
                Else
                    txtNofuShinkokuName.Text = TblHtsBasicInfo.M_HtsBasicInfo(0).NofuShinkokuName
                End If
            End If

            chkNokigenNyuryokushinai.Checked = TblHtsBasicInfo.M_HtsBasicInfo(0).NokigenNyuryokushinai

        Finally
            IsSettingData = False
        End Try
    End Sub

    ''' <summary>
    ''' 画面の初期化処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub InitFunctionButton()
        'ファンクションボタンの初期化
        Dim [function] As JalnorexFunctionControl = DirectCast(UIUtil.FindControl(ParentForm, "uclBaseFunction"), JalnorexFunctionControl)

        ' The function bar is found on the parent form by the name uclBaseFunction. Enabled keys
        ' are F1, F2, F3, F10, F12, Shift+F1 and Shift+F12; all others are disabled with blank
        ' captions.
        [function].F1Enabled = True
        [function].F1KeyText = "ヘルプ"
        [function].F2Enabled = True
        [function].F2KeyText = "前へ"
        [function].F3Enabled = True
        [function].F3KeyText = "次へ"
        ' F5 stays off here; the Enter handlers of the year and era fields switch it on and their
        ' Leave handlers switch it off.
        [function].F4Enabled = False
        [function].F4KeyText = ""
        [function].F5Enabled = False
        [function].F5KeyText = ""
        [function].F6Enabled = False
        [function].F6KeyText = ""
        [function].F7Enabled = False
        [function].F7KeyText = ""
        [function].F8Enabled = False
        [function].F8KeyText = ""
        [function].F9Enabled = False
        [function].F9KeyText = ""
        [function].F10Enabled = True
        [function].F10KeyText = "確認へ"
        [function].F11Enabled = False
        [function].F11KeyText = ""
        [function].F12Enabled = True
        [function].F12KeyText = "終了"

        [function].SF1Enabled = True
        [function].SF1KeyText = "項目ﾍﾙﾌﾟ"
        [function].SF2Enabled = False
        [function].SF2KeyText = ""
        [function].SF3Enabled = False
        [function].SF3KeyText = ""
        [function].SF4Enabled = False
        [function].SF4KeyText = ""
        [function].SF5Enabled = False
        [function].SF5KeyText = ""
        [function].SF6Enabled = False
        [function].SF6KeyText = ""
        [function].SF7Enabled = False
        [function].SF7KeyText = ""
        [function].SF8Enabled = False
        [function].SF8KeyText = ""
        [function].SF9Enabled = False
        [function].SF9KeyText = ""
        [function].SF10Enabled = False
        [function].SF10KeyText = ""
        [function].SF11Enabled = False
        [function].SF11KeyText = ""
        [function].SF12Enabled = True
        [function].SF12KeyText = "全終了"

    End Sub

    ''' <summary>
    ''' The Try block is empty, so this handler adds nothing to loading the form.
    ''' </summary>
    Private Sub frmHtsNofushoDofukenKakuteiInput_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面を開く時の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region "タブを閉じる"
    ''' <summary>
    ''' タブを閉じる
    ''' </summary>
    Protected Overrides Function PageBeforeSelect() As Boolean
        Try
            ' Leaving the page is blocked when the due date is empty, unless option 3 is chosen,
            ' the no-entry box is ticked or PageCloseCheck is True. Focus goes to the year part of
            ' the due-date field, and True is returned before anything is written back.
            If optNofuShinkokuKbn3.Checked = False AndAlso chkNokigenNyuryokushinai.Checked = False AndAlso IsDBNull(txtNokigen.DBValue) AndAlso PageCloseCheck = False Then
                UIUtil.ShowMessage(UserContext, "Hts_Err_NokigenInput", "", "", "", "", "", "")
                txtNokigen.cmbYear.Focus()
                Return True
            End If

            ' Moving focus off the current input raises its Leave and Validated events, so
            ' txtNokigen_Validated, for one, stores a just-edited due date before the values are
            ' read below.
            btnAffirmation.Focus()

            ' In overwrite mode the year counts as user-entered: the flag becomes True and the
            ' field's computed value is stored. Otherwise the flag becomes False and the year is
            ' recomputed from ToJigyoNendo, or set to null when that date is null.
            If txtNofuNendo.IsOverWrite = True Then
                TblHtsBasicInfo.M_HtsBasicInfo(0).NofuNendoKbn = True
                TblHtsBasicInfo.M_HtsBasicInfo(0).NNofuNendo = txtNofuNendo.CalculateValue
            Else
                TblHtsBasicInfo.M_HtsBasicInfo(0).NofuNendoKbn = False
                If TblHtsCmmKomonsakiInfoData.M_CmmKomonsakiInfo(0).IsToJigyoNendoNull Then
                    TblHtsBasicInfo.M_HtsBasicInfo(0).SetNofuNendoNull()
                Else
                    TblHtsBasicInfo.M_HtsBasicInfo(0).NofuNendo = New DateUtil().ToJapaneseEra(TblHtsCmmKomonsakiInfoData.M_CmmKomonsakiInfo(0).ToJigyoNendo).Year
                End If
            End If
            ' Era 0 is the display value for no era and is stored as null, the reverse of the load
            ' path.
            If txtNofuNendoGengo.EraNumber = 0 Then
                TblHtsBasicInfo.M_HtsBasicInfo(0).SetNofuNendoEraNull()
            Else
                TblHtsBasicInfo.M_HtsBasicInfo(0).NofuNendoEra = txtNofuNendoGengo.EraNumber
            End If
            ' The kind comes from whichever option is checked; with none checked, the stored kind
            ' is left as it was.
            If optNofuShinkokuKbn0.Checked = True Then
                TblHtsBasicInfo.M_HtsBasicInfo(0).NofuShinkokuKbn = "0"
            End If
            If optNofuShinkokuKbn1.Checked = True Then
                TblHtsBasicInfo.M_HtsBasicInfo(0).NofuShinkokuKbn = "1"
            End If
            If optNofuShinkokuKbn2.Checked = True Then
                TblHtsBasicInfo.M_HtsBasicInfo(0).NofuShinkokuKbn = "2"
            End If
            If optNofuShinkokuKbn3.Checked = True Then
                TblHtsBasicInfo.M_HtsBasicInfo(0).NofuShinkokuKbn = "3"
            End If
            If optNofuShinkokuKbn4.Checked = True Then
                TblHtsBasicInfo.M_HtsBasicInfo(0).NofuShinkokuKbn = "4"
            End If
            If optNofuShinkokuKbn5.Checked = True Then
                TblHtsBasicInfo.M_HtsBasicInfo(0).NofuShinkokuKbn = "5"
            End If
            If optNofuShinkokuKbn6.Checked = True Then
                TblHtsBasicInfo.M_HtsBasicInfo(0).NofuShinkokuKbn = "6"
            End If

            ' The due date goes into the column of the current kind, the same mapping used when
            ' loading, so dates kept for other kinds stay as they are.
            Select Case TblHtsBasicInfo.M_HtsBasicInfo(0).NofuShinkokuKbn
                Case "0", "1"
                    TblHtsBasicInfo.M_HtsBasicInfo(0).NNokigenChukanYotei = txtNokigen.DBValue
                Case "2"
                    TblHtsBasicInfo.M_HtsBasicInfo(0).NNokigenKakutei = txtNokigen.DBValue
                Case "3", "4", "5"
                    TblHtsBasicInfo.M_HtsBasicInfo(0).NNokigenShuseiKoseiKettei = txtNokigen.DBValue
                Case "6"
                    TblHtsBasicInfo.M_HtsBasicInfo(0).NNokigenOther = txtNokigen.DBValue
            End Select

            ' An empty name is stored as null, not as an empty string.
            If txtNofuShinkokuName.Text = "" Then
                TblHtsBasicInfo.M_HtsBasicInfo(0).SetNofuShinkokuNameNull()
            Else
                TblHtsBasicInfo.M_HtsBasicInfo(0).NofuShinkokuName = txtNofuShinkokuName.Text
            End If

            TblHtsBasicInfo.M_HtsBasicInfo(0).NokigenNyuryokushinai = chkNokigenNyuryokushinai.Checked

            ' Both tables are handed back to HtsNofushoOutputData. The function returns False here
            ' and after a caught error, since it reaches no other Return.
            HtsNofushoOutputData.CmmKomonsakiInfoData = TblHtsCmmKomonsakiInfoData
            HtsNofushoOutputData.HtsBasicInfoData = TblHtsBasicInfo
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Function
#End Region

#Region "F5キー（上書切り替え）"
    ''' <summary>
    ''' Toggles overwrite mode on whichever of the two year fields has focus, but only while F5 is
    ''' enabled; with any other control focused the key does nothing.
    ''' </summary>
    Private Sub frmHtsNofushoInfo_F5KeyDown() Handles Me.F5KeyDown
        Try
            If Not UclBaseFunction.F5Enabled Then
                Exit Sub
            End If

            If Me.ActiveControl Is txtNofuNendo Then
                txtNofuNendo.IsOverWrite = Not txtNofuNendo.IsOverWrite
            ElseIf Me.ActiveControl Is txtNofuNendoGengo Then
                txtNofuNendoGengo.IsOverWrite = Not txtNofuNendoGengo.IsOverWrite
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("ファンクションキー押下時の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region "フォーカスイベント"
    ''' <summary>
    ''' While the year field has focus, F5 offers overwrite switching; the Leave handler turns it
    ''' off again.
    ''' </summary>
    Private Sub txtNofuNendo_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtNofuNendo.Enter
        Try
            Dim [function] As JalnorexFunctionControl = DirectCast(UIUtil.FindControl(ParentForm, "uclBaseFunction"), JalnorexFunctionControl)
            [function].F5Enabled = True
            [function].F5KeyText = "上書切替"
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' Same as txtNofuNendo_Enter, but it reaches the function bar through the base class's
    ''' UclBaseFunction instead of a lookup by name.
    ''' </summary>
    Private Sub txtNofuNendoGengo_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtNofuNendoGengo.Enter
        Try
            MyBase.UclBaseFunction.F5Enabled = True
            MyBase.UclBaseFunction.F5KeyText = "上書切替"
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' Disabling F5 on leaving keeps the key from toggling a field that no longer has focus.
    ''' </summary>
    Private Sub txtNofuNendo_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtNofuNendo.Leave
        Try
            Dim [function] As JalnorexFunctionControl = DirectCast(UIUtil.FindControl(ParentForm, "uclBaseFunction"), JalnorexFunctionControl)
            [function].F5Enabled = False
            [function].F5KeyText = ""
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub txtNofuNendoGengo_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtNofuNendoGengo.Leave
        Try
            MyBase.UclBaseFunction.F5Enabled = False
            MyBase.UclBaseFunction.F5KeyText = String.Empty
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region "上書切り替え"

    ''' <summary>
    ''' Ignored while data is being loaded. Turning overwrite off restores the year from
    ''' ToJigyoNendo, and the new mode is then copied to the era field; the era handler copies it
    ''' back, so the pair switches together from either field.
    ''' </summary>
    Private Sub txtNofuNendo_OverWriteCheckedChanged() Handles txtNofuNendo.OverWriteCheckedChanged
        Try
            If IsSettingData Then
                Exit Sub
            End If

            Dim isOverWrite As Boolean = txtNofuNendo.IsOverWrite
            If isOverWrite = False Then
                txtNofuNendo.Value = New DateUtil().ToJapaneseEra(TblHtsCmmKomonsakiInfoData.M_CmmKomonsakiInfo(0).ToJigyoNendo).Year
            End If

            txtNofuNendoGengo.IsOverWrite = isOverWrite

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' Mirrors the year handler: leaving overwrite mode restores the era from ToJigyoNendo, and the
    ''' year field takes the same mode.
    ''' </summary>
    Private Sub txtNofuNendoGengo_OverWriteCheckedChanged() Handles txtNofuNendoGengo.OverWriteCheckedChanged
        Try
            If IsSettingData Then
                Exit Sub
            End If
            Dim isOverWrite As Boolean = txtNofuNendoGengo.IsOverWrite
            If isOverWrite = False Then
                txtNofuNendoGengo.Value = TblHtsCmmKomonsakiInfoData.M_CmmKomonsakiInfo(0).ToJigyoNendo
            End If

            txtNofuNendo.IsOverWrite = isOverWrite
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region "チェックボックスイベント"

    ''' <summary>
    ''' Shared by all seven options, so it runs for every option whose Checked changes. Select Case
    ''' True acts on the first checked option; with none checked, txtNokigen keeps its value.
    ''' </summary>
    Private Sub optNofuShinkokuKbn_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
            optNofuShinkokuKbn0.CheckedChanged, _
            optNofuShinkokuKbn1.CheckedChanged, _
            optNofuShinkokuKbn2.CheckedChanged, _
            optNofuShinkokuKbn3.CheckedChanged, _
            optNofuShinkokuKbn4.CheckedChanged, _
            optNofuShinkokuKbn5.CheckedChanged, _
            optNofuShinkokuKbn6.CheckedChanged

        Try
            ' With no parent form the cast yields Nothing, and the due-date load and page marking
            ' below are skipped.
            Dim ParentFrm As frmHtsNofushoOutput = CType(ParentForm, frmHtsNofushoOutput)

            If IsNothing(ParentFrm) = False Then
                Select Case True
                    Case optNofuShinkokuKbn0.Checked, optNofuShinkokuKbn1.Checked
                        txtNokigen.DBValue = TblHtsBasicInfo.M_HtsBasicInfo(0).NNokigenChukanYotei
                    Case optNofuShinkokuKbn2.Checked
                        txtNokigen.DBValue = TblHtsBasicInfo.M_HtsBasicInfo(0).NNokigenKakutei
                    Case optNofuShinkokuKbn3.Checked, optNofuShinkokuKbn4.Checked, optNofuShinkokuKbn5.Checked
                        txtNokigen.DBValue = TblHtsBasicInfo.M_HtsBasicInfo(0).NNokigenShuseiKoseiKettei
                    Case optNofuShinkokuKbn6.Checked
                        txtNokigen.DBValue = TblHtsBasicInfo.M_HtsBasicInfo(0).NNokigenOther
                End Select

                ' Kind 1 checks the two Yotei pages on the parent and unchecks the other two; any
                ' other state, including none checked, does the reverse.
                If optNofuShinkokuKbn1.Checked = True Then
                    ParentFrm.setCheck("frmHtsYoteiNofushoDofukenKakuteiInput", CheckState.Checked)
                    ParentFrm.setCheck("frmHtsYoteiNofushoShichosonInput" & vbCrLf, CheckState.Checked)
                    ParentFrm.setCheck("frmHtsNofushoDofukenKakuteiInput", CheckState.Unchecked)
                    ParentFrm.setCheck("frmHtsNofushoShichosonInput", CheckState.Unchecked)
                Else
                    ParentFrm.setCheck("frmHtsYoteiNofushoDofukenKakuteiInput", CheckState.Unchecked)
                    ParentFrm.setCheck("frmHtsYoteiNofushoShichosonInput" & vbCrLf, CheckState.Unchecked)
                    ParentFrm.setCheck("frmHtsNofushoDofukenKakuteiInput", CheckState.Checked)
                    ParentFrm.setCheck("frmHtsNofushoShichosonInput", CheckState.Checked)
                End If
            End If

            '初期処理で設定を行っている
            If InitializeFlg = True Then
                ' Only after Initialize has completed, so setting the options during the first
                ' load does not recalculate the due date.
                Call SetNokigen()
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' Stores each edit at once in the column of the current kind, so switching options and back
    ''' shows the edited date; with no option checked, nothing is stored.
    ''' </summary>
    Private Sub txtNokigen_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtNokigen.Validated
        Select Case True
            Case optNofuShinkokuKbn0.Checked, optNofuShinkokuKbn1.Checked
                TblHtsBasicInfo.M_HtsBasicInfo(0).NNokigenChukanYotei = txtNokigen.DBValue
            Case optNofuShinkokuKbn2.Checked
                TblHtsBasicInfo.M_HtsBasicInfo(0).NNokigenKakutei = txtNokigen.DBValue
            Case optNofuShinkokuKbn3.Checked, optNofuShinkokuKbn4.Checked, optNofuShinkokuKbn5.Checked
                TblHtsBasicInfo.M_HtsBasicInfo(0).NNokigenShuseiKoseiKettei = txtNokigen.DBValue
            Case optNofuShinkokuKbn6.Checked
                TblHtsBasicInfo.M_HtsBasicInfo(0).NNokigenOther = txtNokigen.DBValue
        End Select
    End Sub

    ''' <summary>
    ''' Fills a default due date only when kind 0, 1 or 2 is chosen and the due-date field is empty;
    ''' other kinds and existing dates are left untouched.
    ''' </summary>
    Private Sub SetNokigen()
        '納期限の設定
        If optNofuShinkokuKbn0.Checked OrElse optNofuShinkokuKbn1.Checked OrElse optNofuShinkokuKbn2.Checked Then
            If IsDBNull(txtNokigen.DBValue) Then
                Dim tmpNokigen As Date = txtNokigen.Value
                ' Raised when an interim kind has no ChukanCalcDateTo; then no date is computed,
                ' and tmpNokigen keeps the field's own Value, which is written back as it is.
                Dim DakoryoFg As Boolean = False

                If optNofuShinkokuKbn2.Checked = True Then
                    '確定申告なら
                    '事業期間の末日+2ヶ月
                    If UserContext.Komonsaki.ToJigyoNendo.AddDays(1).Day = 1 Then
                        ' A day after a month end is the 1st, so the result is the last day two
                        ' months on: 2025-03-31 → 04-01 → 06-01 → 05-31. AddMonths alone would
                        ' miss month ends (2024-02-29 gives 04-29). Any other end date moves
                        ' exactly two months: 2025-03-20 → 05-20.
                        tmpNokigen = UserContext.Komonsaki.ToJigyoNendo.AddDays(1).AddMonths(2).AddDays(-1)
                    Else
                        tmpNokigen = UserContext.Komonsaki.ToJigyoNendo.AddMonths(2)
                    End If
                Else
                    ' Interim kinds 0 and 1 start from ChukanCalcDateTo, while the month-end test
                    ' still looks at the fiscal year end ToJigyoNendo.
                    If TblHtsBasicInfo.M_HtsBasicInfo(0).IsChukanCalcDateToNull = False Then
                        '中間申告なら
                        '中間計算期間終了年月日の翌日+2ヶ月
                        If UserContext.Komonsaki.ToJigyoNendo.AddDays(1).Day = 1 Then
                            tmpNokigen = TblHtsBasicInfo.M_HtsBasicInfo(0).ChukanCalcDateTo.AddDays(1).AddMonths(2).AddDays(-1)
                        Else
                            tmpNokigen = TblHtsBasicInfo.M_HtsBasicInfo(0).ChukanCalcDateTo.AddMonths(2)
                        End If
                    Else
                        '拒否フラグを立てる
                        DakoryoFg = True
                    End If
                End If

                ' Weekday with Sunday first returns 1 for Sunday and 7 for Saturday, the same
                ' numbers as the FirstDayOfWeek values compared; a Sunday moves to Monday with +1,
                ' a Saturday with +2.
                If DakoryoFg = False Then
                    'ここから先は土日・年末年始を考慮した計算(後続処理についてはHTSUI60010から)
                    If Weekday(tmpNokigen, FirstDayOfWeek.Sunday) = FirstDayOfWeek.Sunday Then
                        tmpNokigen = tmpNokigen.AddDays(1)
                    ElseIf Weekday(tmpNokigen, FirstDayOfWeek.Sunday) = FirstDayOfWeek.Saturday Then
                        tmpNokigen = tmpNokigen.AddDays(2)
                    End If

                    ' Dates from January 1 to 3 move to January 4, and dates from December 29 to
                    ' 31 move to January 4 of the next year.
                    If tmpNokigen.Month = 1 AndAlso tmpNokigen.Day < 4 Then
                        tmpNokigen = DateSerial(tmpNokigen.Year, 1, 4)
                    ElseIf tmpNokigen.Month = 12 AndAlso tmpNokigen.Day > 28 Then
                        tmpNokigen = DateSerial(tmpNokigen.Year + 1, 1, 4)
                    End If

                    ' Checked again because January 4 can itself fall on a weekend: 2025-12-28, a
                    ' Sunday, becomes Monday 12-29, then 2026-01-04, a Sunday, and finally Monday
                    ' 2026-01-05.
                    If Weekday(tmpNokigen, FirstDayOfWeek.Sunday) = FirstDayOfWeek.Sunday Then
                        tmpNokigen = tmpNokigen.AddDays(1)
                    ElseIf Weekday(tmpNokigen, FirstDayOfWeek.Sunday) = FirstDayOfWeek.Saturday Then
                        tmpNokigen = tmpNokigen.AddDays(2)
                    End If
                End If

                ' The date reaches the table only when PageBeforeSelect or txtNokigen_Validated
                ' copies the field into the kind's column.
                txtNokigen.DBValue = tmpNokigen
            End If
        End If
    End Sub

    ''' <summary>
    ''' A ticked box disables the due-date field, and PageBeforeSelect then no longer blocks leaving
    ''' the page when the due date is empty.
    ''' </summary>
    Private Sub chkNokigenNyuryokushinai_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkNokigenNyuryokushinai.CheckedChanged
        Try
            If chkNokigenNyuryokushinai.Checked = False Then
                txtNokigen.Enabled = True
            Else
                txtNokigen.Enabled = False
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

End Class

' Edits the local business tax settings held in row 0 of an HtsBasicInfo table on one page of a
' tree-paged tax form: the form style, the electricity supply flag, the apportionment basis and
' its units, the manufacturing flag, the standard-taxation inputs and the capital surplus. Data
' moves in a cycle. SetData copies the table into the controls, and UpdateData copies the controls
' back. CalcControl or CalcBeppyo then sends the parent form's ShinkokushoInputData to a
' calculation gateway and writes the results back, and SetData redisplays them. The IsSetData
' flag, shared by SetData and the change handlers, stops a load from re-entering that cycle. F7
' pulls a capital surplus total from the financial subsystem by reflection, for fiscal years from
' a fixed cutoff when that subsystem is usable.
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Hts.Data2025

Public Class frmHtsChiho
    Inherits frmHtsBasicTreePageBase

#Region "列挙定数、メンバー変数"
    ''' <summary>
    ''' 事業税の分割基準
    ''' </summary>
    ''' <remarks></remarks>
    Enum Bunkatsu
        ''' <summary>従業者数及び事務所又は事業所数</summary>
        ''' <remarks></remarks>
        Jyuugyousyasuu = 0
        ''' <summary>固定資産の価額 </summary>
        ''' <remarks></remarks>
        Koteisisan = 1
        ''' <summary>軌道の延長キロメートル数</summary>
        ''' <remarks></remarks>
        Kidounoentyou = 3
    End Enum
    ''' <summary>
    ''' 事業年度の区分
    ''' </summary>
    ''' <remarks></remarks>
    Enum JigyoYoshikiKbn
        ''' <summary>第六号様式 </summary>
        ''' <remarks></remarks>
        RokugoYoshiki = 0
        ''' <summary>第六号様式(その２)</summary>
        ''' <remarks></remarks>
        RokugoYoshikiSononi = 1
    End Enum
    ''' <summary>「事業税の分割基準」-「従業者数」の表示文字列</summary>
    ''' <remarks></remarks>
    Private Const str1TekiyoJigyoBunkatsuKijunKbn0 As String = "従業者数"
    ''' <summary>「事業税の分割基準」-「従業者数及び事務所又は事業所数」の表示文字列</summary>
    ''' <remarks></remarks>
    Private Const str2TekiyoJigyoBunkatsuKijunKbn0 As String = "従業者数及び事務所又は事業所数"
    ''' <summary>外形標準課税対象法人の判定の項目「対象外」の表示文字列</summary>
    ''' <remarks></remarks>
    Private Const strGaikeiKazeiKbn0 As String = "対象外"
    ''' <summary>外形標準課税対象法人の判定の項目「対象」の表示文字列</summary>
    ''' <remarks></remarks>
    Private Const strGaikeiKazeiKbn1 As String = "対象"

    ''' <summary>財務側のＤＬＬ名</summary>
    ''' <remarks></remarks>
    Private Const ZaiFw2BLDLLName As String = "Zai.Fw2.BusinessLogic.dll"
    ''' <summary>財務側のクラス名</summary>
    ''' <remarks></remarks>
    Private Const ZaiFw2ZaimuInyoClass As String = "ZaiFw2ZaimuInyoLogic"
    ''' <summary>財務側のメソッド名</summary>
    ''' <remarks></remarks>
    Private Const GetKamokuInfoMethod As String = "GetKamokuInfo"
#End Region

#Region "フィールドの宣言"
    ''' <summary>コンボボックスイベントの再帰動作を防ぐフラグ</summary>
    Dim IsSetData As Boolean = False

    ''' <summary> 税務ユーザーコンテキスト </summary>
    Private zaimuUserContext As UserContextData

    '共通項目用　テーブル
    Private TblCmmKomonsakiInfo As CmmKomonsakiInfoData
    '法人税申告書基本情報_事業税　テーブル
    Private TblHtsBasicInfo As HtsBasicInfoData

#End Region

#Region "プロパティ"

    ''' <summary>税務テーブルへの参照を返します。</summary>
    Private ReadOnly Property ShinkokushoInputData() As HtsShinkokushoInputData
        Get
            ' The parent form must be a frmHtsBasicInfo, or CType throws InvalidCastException.
            ' Both calculation methods read and write this shared object rather than a copy held
            ' by the page.
            Return CType(Me.ParentForm, frmHtsBasicInfo).HtsShinkokushoInputData
        End Get
    End Property

    ''' <summary>
    ''' 税務のサブシステムの使用権チェックを行う
    ''' </summary>
    ''' <value></value>
    ''' <returns>使用可否</returns>
    ''' <remarks></remarks>
    Private ReadOnly Property IsUseZai() As Boolean
        Get
            ' F7 and the message label are enabled only when both conditions hold. The first is
            ' access to the "Zai" subsystem for the current client; the second is a subsystem
            ' context found during Initialize.
            Dim ac As AccessController = AccessController.Instance
            If ac.UseSubSystem(Me.UserContext, Me.UserContext.Komonsaki.NaibuID, "Zai") Then
                ' A missing subsystem context disables the feature even when access is granted.
                If zaimuUserContext IsNot Nothing Then
                    Return True
                End If
            End If
            Return False
        End Get
    End Property

#End Region

#Region "初期処理"

    ''' <summary>
    ''' Builds a second user context for the financial subsystem next to the page's own context, for
    ''' later use by IsUseZai and the F7 import.
    ''' </summary>
    Public Overrides Sub Initialize(ByVal userContext As UserContextData, ByVal resData As ResultData)

        Try
            MyBase.Initialize(userContext, resData)
            Me.UserContext = userContext

            ' Copies the context first so that the subsystem lookup below cannot change the page's
            ' own UserContext.
            Me.zaimuUserContext = FormController.Instance.Copy2NewUserContext(Me.UserContext)

            ' The copy is replaced by the subsystem context matched to the fiscal year; if that
            ' comes back Nothing, IsUseZai stays False.
            zaimuUserContext = FwkKomonsakiUtil.GetSubSystemUserContextbyJigyoNendoisMatch(zaimuUserContext, "Zai")

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' Runs each time the page is shown. The order matters: buttons and the guide come first, then
    ''' a full recalculation and the visibility rules, and only then SetData, so the controls show
    ''' freshly calculated values.
    ''' </summary>
    Protected Overrides Sub PageAfterSelect()
        Try
            Me.UclHtsHeader2.Load_control(Me.UserContext.JimushoID, Me.UserContext.User.UserID, Me.UserContext.User.Password, Me.UserContext.SubSystemVersion, Me.UserContext.Komonsaki.NaibuID)

            '初期表示ボタン設定       
            InitFunctionButton()

            '項目ガイドＬＯＡＤ
            Dim LogicGW As New Jalnorex.Pap05.Hts.UI.ServiceGateway2025.HtsFixGuideLogicGW
            ' The fixed guide text is looked up by the form's Name, so renaming the form changes
            ' which guide entry is shown.
            Dim info As HtsFixGuideData = LogicGW.GetGuideData(Me.UserContext, Me.Name)
            lblKoteiGuide.Text = info.GetGuideinfo(Me.Name)
            Me.lblKoteiGuide.Font = New Font(HtsCommon.GetKoteiGuideFontFamily, HtsCommon.GetKoteiGuideFontSize)

            ' Recalculates before SetData, so the values loaded into the controls reflect the
            ' current input data.
            Me.CalcControl()
            Me.SetVisible()

            '画面へのデータセット
            Call SetData()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

#End Region

#Region "頁の遷移制御"

    ''' <summary>
    ''' Returns True, without saving or recalculating, when PageCheck returns True. Otherwise it
    ''' writes the controls back and recalculates before the page is left, and returns False. An
    ''' exception also leaves the result False.
    ''' </summary>
    Protected Overrides Function PageBeforeSelect() As Boolean

        PageBeforeSelect = False

        Try

            '入力チェック処理
            If Me.PageCheck Then
                PageBeforeSelect = True
                Exit Function
            End If
            '画面更新処理
            UpdateData()
            '計算処理
            CalcControl()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Function

    ''' <summary>
    ''' F7キー押下時
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub Me_F7KeyDown() Handles Me.F7KeyDown
        ' Imports a capital surplus total from the financial subsystem into txtShihonJoyokinGaku,
        ' then saves, recalculates and reloads the page.
        Dim ret As Object = Nothing
        Dim args() As Object
        Try

            '画面上の入力中の値をクリアする
            Me.Validate()

            '財務引用しますか？メッセージ。
            If UIUtil.ShowMessage(Me.UserContext, "Hts_Con_SihonjoyoKinZaiInyo", "", "", "", "", "", "") = DialogResult.No Then
                ' Answering No leaves the page unchanged.
                Exit Sub
            End If

            '財務テーブルの項目を取り出す方法
            ReDim args(2)
            ' The financial lookup receives the subsystem context, a fixed filing class of 1, and
            ' the filing order class from row 0, which must already be loaded by SetData.
            args(0) = Me.zaimuUserContext
            args(1) = 1          '申告区分
            args(2) = NullReplace.NInt(TblHtsBasicInfo.M_HtsBasicInfo(0).ShinkokuKbn) '申告順序区分
            Dim resdata As New DataSet

            ' The financial logic is loaded by DLL and class name at run time and called by method
            ' name, so renaming either side breaks this only at run time, inside the catch below.
            ret = InstanceUtil.CreateInstance(frmHtsChiho.ZaiFw2BLDLLName, ZaiFw2ZaimuInyoClass, New Object() {})

            resdata = CType(InstanceUtil.ExcuteInstanceMethod(ret, GetKamokuInfoMethod, args), DataSet)

            '一応、資本金の額と資本剰余金の額を足しておく
            Dim KanjoKamokuNaibuCodes As List(Of Integer) = New List(Of Integer)
            ' Only rows whose NaibuCode is in this list are summed; any other codes in the
            ' returned table are ignored.
            KanjoKamokuNaibuCodes.Add(521)
            KanjoKamokuNaibuCodes.Add(523)
            Dim decShihonjoyoKin As Decimal = 0
            ' Sums Zandaka over the matching rows of C_ZaiInyoKamokuInfo, with NullReplace turning
            ' null cells into zero. For example, rows 521 with 1,000 and 523 with 500 give 1,500,
            ' and no matching rows give 0.
            resdata.Tables("C_ZaiInyoKamokuInfo").AsEnumerable.Where(Function(r As DataRow) KanjoKamokuNaibuCodes.Contains(NullReplace.NInt(r("NaibuCode")))).ToList.ForEach(Sub(r) decShihonjoyoKin += NullReplace.NDec(r("Zandaka")))
            ' The value is placed in the control first, and UpdateData then copies it into the
            ' table; reversing those steps would lose the import.
            Me.txtShihonJoyokinGaku.DBValue = decShihonjoyoKin

            '画面更新処理
            Me.UpdateData()
            '計算処理
            Me.CalcControl()
            '画面へのデータセット
            Call Me.SetData()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("F7KeyDown処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub


#End Region

#Region "チェックイベント処理"

    ''' <summary>
    '''  Validated時計算処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtShihonJoyokinGaku_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtShihonJoyokinGaku.Validated
        ' Any edit to the capital surplus amount is saved and run through CalcBeppyo, and SetData
        ' then redisplays the derived combined amount.
        Try
            '画面更新処理
            Me.UpdateData()
            '別票計算
            Me.CalcBeppyo()
            '画面へのデータセット
            Call SetData()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("Validated処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 事業年度の区分 第六号様式選択時処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub optJigyoYoshikiKbn0_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optJigyoYoshikiKbn0.CheckedChanged
        Try
            ' This handler does not check IsSetData, so it also runs while SetData loads the style
            ' and keeps the enabled states in step with the loaded data.
            Dim button As JalnorexRadioButton = CType(sender, JalnorexRadioButton)
            If button.Checked Then
                ' Unchecking the electricity box here raises its own handler, which also
                ' re-enables the industry panel.
                chkDenkiKyokyuGyoKbn.Checked = False
                chkDenkiKyokyuGyoKbn.Enabled = False

                '製造業・小売区分をEnable
                pnlGyousyuKbn.Enabled = True
            Else
                ' Leaving this style only re-enables the box and does not restore its earlier
                ' checked state.
                chkDenkiKyokyuGyoKbn.Enabled = True
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("ボタン押下時の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 電気供給業，ガス業のみの法人である場合の事業年度の区分の
    ''' 「非製造業・電気供給業(小売)」自動選択処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub chkDenkiKyokyuGyoKbn_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkDenkiKyokyuGyoKbn.CheckedChanged
        Try
            ' While the box is checked, the industry choice is forced to non-manufacturing and
            ' locked.
            Dim check As JalnorexCheckEditor = CType(sender, JalnorexCheckEditor)
            If check.Checked Then
                '「非製造業・電気供給業(小売)」を自動選択
                optGyosyukbn1.Checked = True

                '製造業・小売区分をDisable
                pnlGyousyuKbn.Enabled = False
            Else
                '製造業・小売区分をEnable
                pnlGyousyuKbn.Enabled = True
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("ボタン押下時の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
    Private Sub optGyosyukbn0_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optGyosyukbn0.CheckedChanged
        Try
            ' Together with the basis handler below, this keeps txtBunkatsuKijunTani2 enabled only
            ' when the non-manufacturing choice and basis option 0 are both selected. Disabling it
            ' also clears it.
            If CType(sender, JalnorexRadioButton).Checked Then
                optTekiyoJigyoBunkatsuKijunKbn0.Text = str1TekiyoJigyoBunkatsuKijunKbn0
                UIUtil.SetEnable(Me.txtBunkatsuKijunTani2, False, UIUtil.TextState.Normal)
                Me.txtBunkatsuKijunTani2.Text = ""
            Else
                ' The basis option label changes with the industry choice: the short label for
                ' manufacturing and the longer label otherwise.
                optTekiyoJigyoBunkatsuKijunKbn0.Text = str2TekiyoJigyoBunkatsuKijunKbn0
                If optTekiyoJigyoBunkatsuKijunKbn0.Checked Then
                    UIUtil.SetEnable(Me.txtBunkatsuKijunTani2, True, UIUtil.TextState.Normal)
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("ボタン押下時の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub optTekiyoJigyoBunkatsuKijunKbn0_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optTekiyoJigyoBunkatsuKijunKbn0.CheckedChanged
        Try
            ' Mirrors the industry handler. Enabling requires optGyosyukbn1 checked; unchecking
            ' this option always disables and clears the second unit field.
            If CType(sender, JalnorexRadioButton).Checked Then
                'チェックされたら
                If optGyosyukbn1.Checked Then
                    '事業税の分割基準に従業者数の単位を入力可能にする
                    UIUtil.SetEnable(txtBunkatsuKijunTani2, True, UIUtil.TextState.Normal)
                End If
            Else
                'チェックが外せれたら
                UIUtil.SetEnable(txtBunkatsuKijunTani2, False, UIUtil.TextState.Normal)
                ' Because SetData loads the unit fields only after the basis and industry options,
                ' this clearing never erases a stored value during a load.
                txtBunkatsuKijunTani2.Text = ""
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("ボタン押下時の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' Both buttons share this handler, and unchecking also raises CheckedChanged, so the Checked
    ''' test makes one click run the cycle once. IsSetData blocks it during SetData, which would
    ''' otherwise recurse.
    ''' </summary>
    Private Sub optZenkiGaikeiKazeiKbn_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optZenkiGaikeiKazeiKbn1.CheckedChanged, optZenkiGaikeiKazeiKbn0.CheckedChanged
        Try
            Dim Button As JalnorexRadioButton = CType(sender, JalnorexRadioButton)
            If Button.Checked AndAlso Not IsSetData Then
                '画面更新処理
                UpdateData()
                '別票計算
                CalcBeppyo()
                '画面へのデータセット
                Call SetData()
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("外形標準課税対象区分(前期事業年度)CheckedChanged処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub cboGaikeiKazeiAutoKbn_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboGaikeiKazeiAutoKbn.SelectedIndexChanged
        Try

            ' Without this guard, SetData's assignment of SelectedIndex would start UpdateData and
            ' SetData again while the controls are only partly loaded.
            If Not IsSetData Then
                '画面更新処理
                UpdateData()
                '別票計算
                CalcBeppyo()
                '画面へのデータセット
                Call SetData()
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("外形標準課税対象　自動判断区分SelectedIndexChanged処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

#Region "ボタンイベント処理"

    ''' <summary>
    ''' 初期表示ボタン設定処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub InitFunctionButton()
        ' The function bar lives on the parent form and is found by control name, so this page
        ' must be hosted on a form that holds uclBaseFunction.
        Dim uclFunction As JalnorexFunctionControl = _
            CType(UIUtil.FindControl(Me.ParentForm, "uclBaseFunction"), JalnorexFunctionControl)
        Try
            With uclFunction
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
                ' 下記以降 税務データが作成されており，かつ財務側で修正をしている期間用（課税所得計算の適用期間である「伸張対応5以降」と同じ期間）
                If DateValue("2025/04/01") <= Me.UserContext.Komonsaki.FromJigyoNendo AndAlso IsUseZai Then
                    .F7Enabled = True
                    .F7KeyText = "財務引用"
                Else
                    .F7Enabled = False
                    .F7KeyText = ""
                End If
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
                .SF12Enabled = False
                .SF12KeyText = ""
            End With
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region "入出力処理"


    ''' <summary>
    ''' 画面へのデータセット処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetData()
        Try
            ' Set first and cleared in Finally, so the guarded handlers stay silent for the whole
            ' load even when an assignment throws.
            IsSetData = True

            Me.UclHtsHeader2.TabStop = False

            ' Both table references are refreshed on every call. UpdateData and the F7 import
            ' depend on these fields, so SetData must have run at least once before either.
            Me.TblCmmKomonsakiInfo = HtsBasicInfoData.CmmKomonsakiInfo
            Me.TblHtsBasicInfo = HtsBasicInfoData.HtsBasicInfoData

            ' Stored codes are strings compared against the enum values as text. For example, "1"
            ' selects the sono-ni style option; any other value leaves both style options as they
            ' were.
            Select Case TblHtsBasicInfo.M_HtsBasicInfo(0).JigyoYoshikiKbn
                '事業年度の区分が第六号様式の場合
                Case CStr(JigyoYoshikiKbn.RokugoYoshiki)
                    optJigyoYoshikiKbn0.Checked = True
                    '事業年度の区分が第六号様式(その２)の場合
                Case CStr(JigyoYoshikiKbn.RokugoYoshikiSononi)
                    optJigyoYoshikiKbn1.Checked = True
            End Select

            '電気供給業(小売・発電)
            chkDenkiKyokyuGyoKbn.Checked = TblHtsBasicInfo.M_HtsBasicInfo(0).DenkiKyokyuGyoKbn

            '事業税の分割基準 
            Select Case TblHtsBasicInfo.M_HtsBasicInfo(0).TekiyoJigyoBunkatsuKijunKbn
                ' The stored text "0" selects option 0, "1" selects option 1 and "3" selects
                ' option 3.
                Case CStr(Bunkatsu.Jyuugyousyasuu)
                    optTekiyoJigyoBunkatsuKijunKbn0.Checked = True
                Case CStr(Bunkatsu.Koteisisan)
                    optTekiyoJigyoBunkatsuKijunKbn1.Checked = True
                Case CStr(Bunkatsu.Kidounoentyou)
                    optTekiyoJigyoBunkatsuKijunKbn3.Checked = True
                Case Else
                    ' An unknown apportionment basis leaves no basis option selected, and the
                    ' rest of the fields are still loaded below.
                    optTekiyoJigyoBunkatsuKijunKbn0.Checked = False
                    optTekiyoJigyoBunkatsuKijunKbn1.Checked = False
                    optTekiyoJigyoBunkatsuKijunKbn3.Checked = False
            End Select

            '製造業
            If TblHtsBasicInfo.M_HtsBasicInfo(0).Gyoshukbn = False Then
                ' False maps to manufacturing and True to non-manufacturing, matching the
                ' conversion in UpdateData.
                optGyosyukbn0.Checked = True               '製造業
            Else
                optGyosyukbn1.Checked = True              '非製造業or電気供給業
            End If

            '分割基準の単位
            txtBunkatsuKijunTani1.DBValue = TblHtsBasicInfo.M_HtsBasicInfo(0).NBunkatsuKijunTani1
            txtBunkatsuKijunTani2.DBValue = TblHtsBasicInfo.M_HtsBasicInfo(0).NBunkatsuKijunTani2

            '外形標準課税対象 自動判断区分
            cboGaikeiKazeiAutoKbn.SelectedIndex = cboGaikeiKazeiAutoKbn.FindStringExact(TblHtsBasicInfo.M_HtsBasicInfo(0).GaikeiKazeiAutoKbn, -1, GrapeCity.Win.Input.TargetMember.Value)

            '外形標準課税対象 判定結果
            If TblHtsBasicInfo.M_HtsBasicInfo(0).GaikeiKazeiKbn = False Then
                ' The standard-taxation result is shown only as display text. UpdateData turns it
                ' back into a Boolean by comparing that text.
                txtGaikeiKazeiKbn.Text = strGaikeiKazeiKbn0
            Else
                txtGaikeiKazeiKbn.Text = strGaikeiKazeiKbn1
            End If

            '外形標準課税対象区分(前期事業年度)
            If TblHtsBasicInfo.M_HtsBasicInfo(0).ZenkiGaikeiKazeiKbn = False Then
                optZenkiGaikeiKazeiKbn0.Checked = True
            Else
                optZenkiGaikeiKazeiKbn1.Checked = True
            End If

            '資本金の額
            txtShihonkin.DBValue = TblCmmKomonsakiInfo.M_CmmKomonsakiInfo(0).NShihonkin

            '資本剰余金の額（別表）
            txtShihonJoyokinGaku.DBValue = TblHtsBasicInfo.M_HtsBasicInfo(0).NShihonJoyokinGaku
            '資本金と資本剰余金の合算額（別表）
            txtShihonShihonJoyokinGassanGaku.DBValue = TblHtsBasicInfo.M_HtsBasicInfo(0).NShihonShihonJoyokinGassanGaku

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        Finally
            IsSetData = False
        End Try
    End Sub

    ''' <summary>
    ''' 画面更新処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub UpdateData()
        ' Copies the control values into row 0 of TblHtsBasicInfo; the controls are the source of
        ' truth until the next SetData.
        Dim Message As New MessageInfoData
        Dim FwkMessage As New ServiceGateway.FwkMessageInfoLogicGW

        Try
            '事業年度の区分（第六号様式）
            If optJigyoYoshikiKbn0.Checked Then
                ' When neither style option is checked, the stored style keeps its previous value;
                ' the basis options below work the same way.
                TblHtsBasicInfo.M_HtsBasicInfo(0).NJigyoYoshikiKbn = CStr(JigyoYoshikiKbn.RokugoYoshiki)
                '事業年度の区分（第六号様式(その２)）
            ElseIf optJigyoYoshikiKbn1.Checked Then
                TblHtsBasicInfo.M_HtsBasicInfo(0).NJigyoYoshikiKbn = CStr(JigyoYoshikiKbn.RokugoYoshikiSononi)
            End If
            '電気供給業,ガス業のみの法人である場合
            TblHtsBasicInfo.M_HtsBasicInfo(0).DenkiKyokyuGyoKbn = chkDenkiKyokyuGyoKbn.Checked

            '事業税の分割基準
            If optTekiyoJigyoBunkatsuKijunKbn0.Checked Then
                TblHtsBasicInfo.M_HtsBasicInfo(0).NTekiyoJigyoBunkatsuKijunKbn = CStr(Bunkatsu.Jyuugyousyasuu)
            ElseIf optTekiyoJigyoBunkatsuKijunKbn1.Checked Then
                TblHtsBasicInfo.M_HtsBasicInfo(0).NTekiyoJigyoBunkatsuKijunKbn = CStr(Bunkatsu.Koteisisan)
            ElseIf optTekiyoJigyoBunkatsuKijunKbn3.Checked Then
                TblHtsBasicInfo.M_HtsBasicInfo(0).NTekiyoJigyoBunkatsuKijunKbn = CStr(Bunkatsu.Kidounoentyou)
            End If

            '製造業・非製造業
            TblHtsBasicInfo.M_HtsBasicInfo(0).Gyoshukbn = CBool(If(optGyosyukbn0.Checked, 0, 1))

            '分割基準の単位
            TblHtsBasicInfo.M_HtsBasicInfo(0).NBunkatsuKijunTani1 = txtBunkatsuKijunTani1.DBValue
            TblHtsBasicInfo.M_HtsBasicInfo(0).NBunkatsuKijunTani2 = txtBunkatsuKijunTani2.DBValue

            '外形標準課税対象 自動判断区分
            TblHtsBasicInfo.M_HtsBasicInfo(0).NGaikeiKazeiAutoKbn = cboGaikeiKazeiAutoKbn.SelectedItem.Value
            '外形標準課税対象 判定結果
            TblHtsBasicInfo.M_HtsBasicInfo(0).GaikeiKazeiKbn = (txtGaikeiKazeiKbn.Text = strGaikeiKazeiKbn1)
            '外形標準課税対象区分(前期事業年度)
            TblHtsBasicInfo.M_HtsBasicInfo(0).ZenkiGaikeiKazeiKbn = optZenkiGaikeiKazeiKbn1.Checked

            '資本剰余金の額（別表）
            TblHtsBasicInfo.M_HtsBasicInfo(0).NShihonJoyokinGaku = txtShihonJoyokinGaku.DBValue
            '資本金と資本剰余金の合算額（別表）
            TblHtsBasicInfo.M_HtsBasicInfo(0).NShihonShihonJoyokinGassanGaku = txtShihonShihonJoyokinGassanGaku.DBValue

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

#Region "ロジック固有処理"

    ''' <summary>
    ''' 計算処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub CalcControl()
        ' Runs the full calculation. The input data is turned into a DataSet, the gateway result
        ' is merged into a fresh DataSet, and SetCalcData writes it back into
        ' ShinkokushoInputData.
        Dim LogicGW As New Jalnorex.Pap05.Hts.UI.ServiceGateway2025.HtsChihoBasicCalcLogicGW
        Dim dst As New DataSet
        dst.Merge(LogicGW.CalcControl(Me.UserContext, HtsCommon.ToDataSetShinkokushoData(Me.ShinkokushoInputData)))
        HtsCommon.SetCalcData(dst, Me.ShinkokushoInputData)
        ' The temporary DataSet is disposed once its results have been copied back into the shared
        ' input data.
        dst.Dispose()
        dst = Nothing

    End Sub

    ''' <summary>
    ''' 別表計算
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub CalcBeppyo()
        '税務テーブル＞算出結果の再計算
        Dim LogicGW As New Jalnorex.Pap05.Hts.UI.ServiceGateway2025.HtsChihoBasicCalcLogicGW
        Dim dst As New DataSet
        ' Same round trip as CalcControl, but through the gateway's CalcBeppyo entry. The page
        ' uses it after edits to the capital surplus, the prior-year flag and the
        ' auto-determination combo.
        dst.Merge(LogicGW.CalcBeppyo(Me.UserContext, HtsCommon.ToDataSetShinkokushoData(Me.ShinkokushoInputData)))
        HtsCommon.SetCalcData(dst, Me.ShinkokushoInputData)
        dst.Dispose()
        dst = Nothing
    End Sub

#End Region

    Private Sub SetVisible()
        ' Everything is hidden first, so a repeat call also hides the groups again for earlier
        ' fiscal years.
        gpbZenkiGaikeiKazeiKbn.Visible = False
        gpbShihonShihonJoyokinGassanGaku.Visible = False
        gpbGaikeiKazeiKbn.Visible = False
        lblShihonShihonJoyokinGassanGakuMessage.Visible = False
        ' 下記以降 税務データが作成されており，かつ財務側で修正をしている期間用（課税所得計算の適用期間である「伸張対応5以降」と同じ期間）
        If DateValue("2025/04/01") <= Me.UserContext.Komonsaki.FromJigyoNendo Then
            gpbZenkiGaikeiKazeiKbn.Visible = True
            gpbShihonShihonJoyokinGassanGaku.Visible = True
            gpbGaikeiKazeiKbn.Visible = True
            If IsUseZai Then
                lblShihonShihonJoyokinGassanGakuMessage.Visible = True
            End If
        End If
    End Sub

End Class

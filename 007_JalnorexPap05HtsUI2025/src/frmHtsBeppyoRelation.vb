' Shows and edits one settings row of the HtsBeppyoRelation table: several yes/no switches, an
' input-order code, a form code and three name fields. When the page is selected, PageAfterSelect
' loads the header, function keys and guide text. SetData then copies row 0 into the option
' buttons and text boxes, and UpdateAddRow adds a blank row if the table is empty. When the user
' moves on toward confirmation, PageBeforeSelect calls UpdateData, which writes the controls back
' into the same row 0 and may run the B04 entry logic. Every method except UpdateAddRow catches
' its own exceptions and shows a generic error message rather than passing them on.
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025

<ClassVersionAttribute("1.7.0")>
Public Class frmHtsBeppyoRelation

    '2022/02/06 v22.1.0 設定入力順追加 START
    Private Const TreePageOrderKbnBeppyo As String = "0"
    Private Const TreePageOrderKbnCustom As String = "1"
    '2022/02/06 v22.1.0 設定入力順追加 END

#Region "Enum"


    ''' <summary>
    ''' 法人税と地方税の連動区分
    ''' </summary>
    ''' <remarks></remarks>
    Enum HojinKojinRendoKbn
        ''' <summary>
        ''' SetData compares the stored flag against these members, but UpdateData writes False or
        ''' True into the column rather than the enum values.
        ''' </summary>
        Rendousinai  '区分=0";"連動しない"
        Rendousuru   '区分=1";"連動する"
    End Enum

    ''' <summary>
    ''' 減価償却費の自動転記
    ''' </summary>
    ''' <remarks></remarks>
    Enum ShotokuCalcGskKbn
        Rendousinai  '区分=0";"連動しない"
        Rendousuru   '区分=1";"連動する"
    End Enum

    ''' <summary>
    ''' 納税充当金の当期繰入額の自動計算（確定納付額のみ）
    ''' </summary>
    ''' <remarks></remarks>
    Enum ShotokuCalcNozeiJutoKbn
        Rendousinai  '区分=0";"連動しない"
        Rendousuru   '区分=1";"連動する"
    End Enum

    ''' <summary>
    ''' 期首未納額の自動転記
    ''' </summary>
    ''' <remarks></remarks>
    Enum RiekiTsumitateMinouZeiKbn
        Sinai   '区分=0";"しない"
        Suru    '区分=1";"する"
    End Enum

    ''' <summary>
    ''' 期首未納額転記時押下キー制御フラグ
    ''' </summary>
    ''' <remarks></remarks>
    Enum RiekiTsumitateSortKbn
        Sinai   '区分=0";"しない"
        Suru    '区分=1";"する"
        kuugyouotumerunomi  '区分=2";"空行を詰める時のみ"
    End Enum

    ''' <summary>
    ''' 住民税転記時　納付額還付額の相殺
    ''' </summary>
    ''' <remarks></remarks>
    Enum SozeiKokaJuminzeiSosaiKbn
        Sinai  '区分=0";"しない"
        Suru   '区分=1";"する"
    End Enum

    ''' <summary>
    ''' 還付額の自動計算
    ''' </summary>
    ''' <remarks></remarks>
    Enum RiekiTsumitateKampuTenkiKbn
        Sinai  '区分=0";"しない"
        Suru   '区分=1";"する"
    End Enum

    ''' <summary>
    ''' 様式区分
    ''' </summary>
    ''' <remarks></remarks>
    Enum ShotokuCalcStyleKbn
        ''' <summary>
        ''' The numeric value is converted to text with CStr before storage, so the string column
        ''' ShotokuCalcStyleKbn receives "0" for Seisikiyousiki and "1" for Kaiyousiki.
        ''' </summary>
        Seisikiyousiki   '区分=0";"正式様式"
        Kaiyousiki      '区分=1";"簡易様式"
    End Enum

#End Region


#Region "変数宣言"

    ''フォームテーブルアダプタ
    Private TblHtsBeppyoRelation As HtsBeppyoRelationData
    Private boolShiftKey As Boolean

#End Region

#Region "初期処理"

    ''' <summary>
    ''' ファンクションボタンの初期化を行います
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub InitFunctionButton()
        ' Looks up the function-key bar on the parent form by the name "uclBaseFunction" and sets
        ' every key. F1 help, F2 and F3 back and forward, F10 to confirmation, F12 exit and
        ' Shift+F1 item help are enabled. Every other key is disabled and given blank text, so the
        ' bar shows only these keys while this page is active.
        Try
            Dim uclFunction As JalnorexFunctionControl = _
            CType(UIUtil.FindControl(Me.ParentForm, "uclBaseFunction"), JalnorexFunctionControl)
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
        Catch ex As Exception
            ' On failure, keys already set before the exception keep their new state and the rest
            ' keep whatever they held before.
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 格納されるデータを初期化します
    ''' </summary>
    ''' <remarks></remarks>
    Public Overrides Sub Initialize(ByVal userContext As UserContextData, ByVal resData As ResultData)
        Try

            ' Base initialization runs first, then the context is assigned to UserContext. Later
            ' methods read the office ID, the user and the client NaibuID from that property.
            MyBase.Initialize(userContext, resData)
            MyBase.UserContext = userContext
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Protected Overrides Sub PageAfterSelect()


        Try


            ' All three objects must exist before anything is drawn. If any is Nothing, the page
            ' is left unfilled and SetData never runs, so the table fields keep their earlier
            ' references.
            If Not HtsBasicInfoData Is Nothing AndAlso _
                    Not HtsBasicInfoData.HtsBasicInfoData Is Nothing AndAlso Not HtsBasicInfoData.CmmKomonsakiInfo Is Nothing Then
                ' ヘッダー設定
                UclHtsHeader2.Load_control(UserContext.JimushoID, UserContext.User.UserID, UserContext.User.Password, UserContext.SubSystemVersion, UserContext.Komonsaki.NaibuID)

                ' ファンクションボタン初期処理
                InitFunctionButton()

                ' ガイド表示
                Dim tblGuide As HtsFixGuideData = (New HtsFixGuideLogicGW).GetGuideData(UserContext, Me.Name)
                ' The guide table is fetched by this form's Name and then queried again with the
                ' same name for the text shown in the fixed guide label, in the font size given by
                ' HtsCommon.
                Me.lblKoteiGuide.Text = tblGuide.GetGuideinfo(Me.Name)
                Me.lblKoteiGuide.Font = New Font(HtsCommon.GetKoteiGuideFontFamily(), HtsCommon.GetKoteiGuideFontSize())


                ' SetData must run before UpdateAddRow because it assigns TblHtsBeppyoRelation
                ' from HtsBasicInfoData, and UpdateAddRow dereferences that field. When the table
                ' is empty, SetData leaves the controls as designed, and UpdateAddRow then
                ' supplies the row that UpdateData later writes into at index 0.
                SetData()
                UpdateAddRow()
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' データがない場合にレコードを追加する
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub UpdateAddRow()
        ' Ensures that row 0 exists for UpdateData. The new row gets only the office ID and the
        ' client NaibuID; every other column is left as NewM_HtsBeppyoRelationRow creates it.
        If Me.TblHtsBeppyoRelation.M_HtsBeppyoRelation.Count = 0 Then
            Dim tblHtsBeppyoRelationData As HtsBeppyoRelationData.M_HtsBeppyoRelationRow
            tblHtsBeppyoRelationData = Me.TblHtsBeppyoRelation.M_HtsBeppyoRelation.NewM_HtsBeppyoRelationRow()
            tblHtsBeppyoRelationData.JimushoID = UserContext.JimushoID
            tblHtsBeppyoRelationData.NaibuID = UserContext.Komonsaki.NaibuID

            Me.TblHtsBeppyoRelation.M_HtsBeppyoRelation.AddM_HtsBeppyoRelationRow(tblHtsBeppyoRelationData)
        End If
    End Sub

#End Region

    ''' <summary>
    ''' B04 table taken from HtsBasicInfoData in SetData, kept so UpdateData can check whether it
    ''' holds any rows before running the B04 logic.
    ''' </summary>
    Dim TblHtsB04Data As HtsB04Data


    ''' <summary>
    ''' Copies row 0 into the controls and handles null or unmatched values per column. Some flags
    ''' leave their buttons untouched. The form code and the two Rieki flags are instead repaired in
    ''' the row to a default and shown that way, so merely opening the page can change the row in
    ''' memory.
    ''' </summary>
    Private Sub SetData()
        ' Used as the Case value for the second button of each flag, so that branch matches a
        ' stored value equal to True.
        Dim BooleanTrue As Boolean = True
        UclHtsHeader2.TabStop = False
        Try


            TblHtsBeppyoRelation = Me.HtsBasicInfoData.HtsBeppyoRelationData
            TblHtsB04Data = HtsBasicInfoData.HtsB04Data


            ' With no rows nothing is shown here, and UpdateAddRow adds one afterwards.
            If TblHtsBeppyoRelation.M_HtsBeppyoRelation.Count > 0 Then

                ' 法人税と地方税の連動区分
                If IsDBNull(TblHtsBeppyoRelation.M_HtsBeppyoRelation(0).HojinKojinRendoKbn) = False Then
                    Dim hojinKojinRendoValue = TblHtsBeppyoRelation.M_HtsBeppyoRelation(0).HojinKojinRendoKbn
                    Select Case hojinKojinRendoValue
                        Case HojinKojinRendoKbn.Rendousinai '連動しないデータの場合
                            Me.optHojinKojinRendoKbn0.Checked = True
                        Case BooleanTrue '連動するデータの場合
                            Me.optHojinKojinRendoKbn1.Checked = True

                    End Select

                End If

                '2022/02/06 v22.1.0 設定入力順追加 START

                If TblHtsBeppyoRelation.M_HtsBeppyoRelation(0).TreePageOrderKbn.Equals(TreePageOrderKbnBeppyo) Then
                    Me.optBeppyoOrder.Checked = True
                ElseIf TblHtsBeppyoRelation.M_HtsBeppyoRelation(0).TreePageOrderKbn.Equals(TreePageOrderKbnCustom) Then
                    Me.optCustomOrder.Checked = True
                End If

                '2022/02/06 v22.1.0 設定入力順追加 END

                ' 様式
                If Not IsDBNull(TblHtsBeppyoRelation.M_HtsBeppyoRelation(0).ShotokuCalcStyleKbn) Then
                    ' Example: a stored "1" checks the simplified-form button. A value such as "7"
                    ' matches neither case, so Case Else overwrites it with "1" and checks the
                    ' same button. A null takes the Else branch below with the same result.
                    Dim styleKbnValue As String = TblHtsBeppyoRelation.M_HtsBeppyoRelation(0).ShotokuCalcStyleKbn
                    Select Case styleKbnValue
                        Case ShotokuCalcStyleKbn.Seisikiyousiki
                            Me.optShotokuCalcStyleKbn0.Checked = True
                        Case ShotokuCalcStyleKbn.Kaiyousiki
                            Me.optShotokuCalcStyleKbn1.Checked = True
                        Case Else
                            'データが不正な場合
                            TblHtsBeppyoRelation.M_HtsBeppyoRelation(0).ShotokuCalcStyleKbn = CStr(ShotokuCalcStyleKbn.Kaiyousiki)
                            Me.optShotokuCalcStyleKbn1.Checked = True
                    End Select
                Else
                    'データがない場合
                    TblHtsBeppyoRelation.M_HtsBeppyoRelation(0).ShotokuCalcStyleKbn = CStr(ShotokuCalcStyleKbn.Kaiyousiki)
                    Me.optShotokuCalcStyleKbn1.Checked = True
                End If


                '' 減価償却費の自動転記
                If Not IsDBNull(TblHtsBeppyoRelation.M_HtsBeppyoRelation(0).ShotokuCalcGskKbn) Then
                    Dim gskKbnValue = TblHtsBeppyoRelation.M_HtsBeppyoRelation(0).ShotokuCalcGskKbn
                    Select Case gskKbnValue
                        Case ShotokuCalcGskKbn.Rendousinai '連動しないデータの場合
                            Me.optShotokuCalcGskKbn0.Checked = True
                        Case BooleanTrue '連動するデータの場合
                            Me.optShotokuCalcGskKbn1.Checked = True
                    End Select
                End If

                ' 納税充当金の当期繰入額の自動計算
                If Not IsDBNull(TblHtsBeppyoRelation.M_HtsBeppyoRelation(0).ShotokuCalcNozeiJutoKbn) Then
                    Dim nozeiJutoKbnValue = TblHtsBeppyoRelation.M_HtsBeppyoRelation(0).ShotokuCalcNozeiJutoKbn
                    Select Case nozeiJutoKbnValue
                        Case ShotokuCalcNozeiJutoKbn.Rendousinai '連動しないデータの場合
                            Me.optShotokuCalcNozeiJutoKbn0.Checked = True
                        Case BooleanTrue '連動するデータの場合
                            Me.optShotokuCalcNozeiJutoKbn1.Checked = True
                    End Select
                End If

                '期首未納額の自動転記
                If Not TblHtsBeppyoRelation.M_HtsBeppyoRelation(0).IsRiekiTsumitateMinouZeiKbnNull Then
                    Select Case TblHtsBeppyoRelation.M_HtsBeppyoRelation(0).RiekiTsumitateMinouZeiKbn
                        Case RiekiTsumitateMinouZeiKbn.Sinai
                            Me.optRiekiTsumitateMinouZeiKbn0.Checked = True
                        Case BooleanTrue
                            Me.optRiekiTsumitateMinouZeiKbn1.Checked = True
                        Case Else
                            'データが不正な場合
                            TblHtsBeppyoRelation.M_HtsBeppyoRelation(0).RiekiTsumitateMinouZeiKbn = True
                            Me.optRiekiTsumitateMinouZeiKbn1.Checked = True
                    End Select
                Else
                    'データがない場合
                    TblHtsBeppyoRelation.M_HtsBeppyoRelation(0).RiekiTsumitateMinouZeiKbn = True
                    Me.optRiekiTsumitateMinouZeiKbn1.Checked = True
                End If


                ' 住民税転記時　納付額還付額の相殺
                If Not IsDBNull(TblHtsBeppyoRelation.M_HtsBeppyoRelation(0).SozeiKokaJuminzeiSosaiKbn) Then
                    Dim sosaiKbnValue = TblHtsBeppyoRelation.M_HtsBeppyoRelation(0).SozeiKokaJuminzeiSosaiKbn
                    Select Case sosaiKbnValue
                        Case False '連動しないデータの場合
                            Me.optSozeiKokaJuminzeiSosaiKbn0.Checked = True
                        Case BooleanTrue '連動するデータの場合
                            Me.optSozeiKokaJuminzeiSosaiKbn1.Checked = True
                    End Select
                End If


                '還付額の自動計算
                If Not TblHtsBeppyoRelation.M_HtsBeppyoRelation(0).IsRiekiTsumitateKampuTenkiKbnNull Then
                    Select Case TblHtsBeppyoRelation.M_HtsBeppyoRelation(0).RiekiTsumitateKampuTenkiKbn
                        Case RiekiTsumitateKampuTenkiKbn.Sinai
                            Me.optRiekiTsumitateKampuTenkiKbn0.Checked = True
                        Case BooleanTrue
                            Me.optRiekiTsumitateKampuTenkiKbn1.Checked = True
                        Case Else
                            'データが不正な場合
                            TblHtsBeppyoRelation.M_HtsBeppyoRelation(0).RiekiTsumitateKampuTenkiKbn = True
                            Me.optRiekiTsumitateKampuTenkiKbn1.Checked = True
                    End Select
                Else
                    'データがない場合
                    TblHtsBeppyoRelation.M_HtsBeppyoRelation(0).RiekiTsumitateKampuTenkiKbn = True
                    Me.optRiekiTsumitateKampuTenkiKbn1.Checked = True
                End If

                '2019/02/22 update Start
                '法人名
                If Not IsDBNull(TblHtsBeppyoRelation.M_HtsBeppyoRelation(0).RiekiTsumitateKampuHojinName) Then
                    Me.txtRiekiTsumitateKampuHojinName.Text = TblHtsBeppyoRelation.M_HtsBeppyoRelation(0).RiekiTsumitateKampuHojinName
                Else
                    Me.txtRiekiTsumitateKampuHojinName.Text = ""
                End If

                '道府県名
                If Not IsDBNull(TblHtsBeppyoRelation.M_HtsBeppyoRelation(0).RiekiTsumitateKampuDofukenName) Then
                    Me.txtRiekiTsumitateKampuDofukenName.Text = TblHtsBeppyoRelation.M_HtsBeppyoRelation(0).RiekiTsumitateKampuDofukenName
                Else
                    Me.txtRiekiTsumitateKampuDofukenName.Text = ""
                End If

                '市町村名
                If Not IsDBNull(TblHtsBeppyoRelation.M_HtsBeppyoRelation(0).RiekiTsumitateKampuShichosonName) Then
                    Me.txtRiekiTsumitateKampuShichosonName.Text = TblHtsBeppyoRelation.M_HtsBeppyoRelation(0).RiekiTsumitateKampuShichosonName
                Else
                    Me.txtRiekiTsumitateKampuShichosonName.Text = ""
                End If
                '2019/02/22 update End


            End If


        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub


    ''' <summary>
    ''' Writes the controls back into row 0, which UpdateAddRow ensured exists. Each flag is written
    ''' only when one of its two buttons is checked; if neither is checked, the column keeps its
    ''' current value.
    ''' </summary>
    Private Sub UpdateData()

        Try


            ''法人税と地方税の連動区分
            If Me.optHojinKojinRendoKbn0.Checked = True Then
                TblHtsBeppyoRelation.M_HtsBeppyoRelation(0).HojinKojinRendoKbn = False
            ElseIf Me.optHojinKojinRendoKbn1.Checked = True Then
                TblHtsBeppyoRelation.M_HtsBeppyoRelation(0).HojinKojinRendoKbn = True
            End If

            '2022/02/06 v22.1.0 設定入力順追加 START

            If Me.optBeppyoOrder.Checked Then
                TblHtsBeppyoRelation.M_HtsBeppyoRelation(0).TreePageOrderKbn = TreePageOrderKbnBeppyo
            ElseIf Me.optCustomOrder.Checked Then
                TblHtsBeppyoRelation.M_HtsBeppyoRelation(0).TreePageOrderKbn = TreePageOrderKbnCustom
            End If

            '2022/02/06 v22.1.0 設定入力順追加 END

            ' 様式
            If Me.optShotokuCalcStyleKbn0.Checked = True Then
                ' Stores "0" or "1" as text, the same values SetData compares against and uses as
                ' its default.
                TblHtsBeppyoRelation.M_HtsBeppyoRelation(0).ShotokuCalcStyleKbn = CStr(ShotokuCalcStyleKbn.Seisikiyousiki)
            ElseIf Me.optShotokuCalcStyleKbn1.Checked = True Then
                TblHtsBeppyoRelation.M_HtsBeppyoRelation(0).ShotokuCalcStyleKbn = CStr(ShotokuCalcStyleKbn.Kaiyousiki)
            End If

            ' 減価償却費を自動転記する。
            If Me.optShotokuCalcGskKbn0.Checked = True Then
                TblHtsBeppyoRelation.M_HtsBeppyoRelation(0).ShotokuCalcGskKbn = False
            ElseIf Me.optShotokuCalcGskKbn1.Checked = True Then
                TblHtsBeppyoRelation.M_HtsBeppyoRelation(0).ShotokuCalcGskKbn = True
            End If


            ' 納税充当金の当期繰入額の自動計算
            If Me.optShotokuCalcNozeiJutoKbn0.Checked = True Then
                TblHtsBeppyoRelation.M_HtsBeppyoRelation(0).ShotokuCalcNozeiJutoKbn = False
            ElseIf Me.optShotokuCalcNozeiJutoKbn1.Checked = True Then
                TblHtsBeppyoRelation.M_HtsBeppyoRelation(0).ShotokuCalcNozeiJutoKbn = True
            End If


            ''期首未納額の自動転記
            If Me.optRiekiTsumitateMinouZeiKbn0.Checked = True Then
                TblHtsBeppyoRelation.M_HtsBeppyoRelation(0).RiekiTsumitateMinouZeiKbn = False
            ElseIf Me.optRiekiTsumitateMinouZeiKbn1.Checked = True Then
                TblHtsBeppyoRelation.M_HtsBeppyoRelation(0).RiekiTsumitateMinouZeiKbn = True
            End If


            '''住民税転記時　納付額還付額の相殺
            If Me.optSozeiKokaJuminzeiSosaiKbn0.Checked = True Then
                TblHtsBeppyoRelation.M_HtsBeppyoRelation(0).SozeiKokaJuminzeiSosaiKbn = False
            ElseIf Me.optSozeiKokaJuminzeiSosaiKbn1.Checked = True Then
                TblHtsBeppyoRelation.M_HtsBeppyoRelation(0).SozeiKokaJuminzeiSosaiKbn = True
            End If


            ''還付額の自動計算
            If Me.optRiekiTsumitateKampuTenkiKbn0.Checked = True Then
                TblHtsBeppyoRelation.M_HtsBeppyoRelation(0).RiekiTsumitateKampuTenkiKbn = False
            ElseIf Me.optRiekiTsumitateKampuTenkiKbn1.Checked = True Then
                TblHtsBeppyoRelation.M_HtsBeppyoRelation(0).RiekiTsumitateKampuTenkiKbn = True
            End If

            ' 2019/02/22 add Start
            '法人名
            TblHtsBeppyoRelation.M_HtsBeppyoRelation(0).RiekiTsumitateKampuHojinName = Me.txtRiekiTsumitateKampuHojinName.Text

            '道府県名
            TblHtsBeppyoRelation.M_HtsBeppyoRelation(0).RiekiTsumitateKampuDofukenName = Me.txtRiekiTsumitateKampuDofukenName.Text

            '市町村名
            TblHtsBeppyoRelation.M_HtsBeppyoRelation(0).RiekiTsumitateKampuShichosonName = Me.txtRiekiTsumitateKampuShichosonName.Text
            ' 2019/02/22 add End

            Dim entryBLW = New HtsBasicInfoEntryBusinessLogicGW
            '（要求No.30改修）
            'データ の自動補てん(画面→その他データ)自動転記、納税充当金
            If Me.optShotokuCalcNozeiJutoKbn0.Checked = True Then
                ' Runs HtsB04DataLogic on the whole HtsBasicInfoData only when the reserve
                ' auto-calculation is switched off and the B04 table has at least one row. The
                ' call comes after every column above has been written.
                If TblHtsB04Data.M_HtsB04.Count <> 0 Then
                    entryBLW.HtsB04DataLogic(UserContext, HtsBasicInfoData)
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
    ''' <summary>
    ''' 確認へボタン押下時処理
    ''' </summary>
    ''' <remarks></remarks>
    Protected Overrides Function PageBeforeSelect() As Boolean
        ' When PageCheck is True, returns True at once without saving. Otherwise UpdateData copies
        ' the controls into the row and the function reaches its end without a Return, so it
        ' yields False; an exception also ends with False.
        Try
            If Me.PageCheck = True Then
                Return True
            End If


            UpdateData()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        Finally
        End Try
    End Function

    '2019/02/22 add Start

    ''' <summary>
    ''' 法人名フォーカス取得時処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub txtRiekiTsumitateKampuHojinName_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtRiekiTsumitateKampuHojinName.Enter
        Try

            ' Selecting all the text on entry means that typing replaces the stored name instead
            ' of adding to it. The other two name boxes below behave the same way.
            Me.txtRiekiTsumitateKampuHojinName.SelectAll()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("ファンクションキー押下時の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 道府県名フォーカス取得時処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub txtRiekiTsumitateKampuDofukenName_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtRiekiTsumitateKampuDofukenName.Enter
        Try

            Me.txtRiekiTsumitateKampuDofukenName.SelectAll()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("ファンクションキー押下時の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 市町村名フォーカス取得時処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub txtRiekiTsumitateKampuShichosonName_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtRiekiTsumitateKampuShichosonName.Enter
        Try

            Me.txtRiekiTsumitateKampuShichosonName.SelectAll()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("ファンクションキー押下時の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
    '2019/02/22 add End

End Class

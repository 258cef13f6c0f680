' A tree page that edits the SeisanHojinKbn choice, made with three radio buttons, together with a
' date and capital amounts stored in the basic-info and B010 data. On entry, PageAfterSelect sets
' up the header, the function keys and the guide text. SetData then copies the stored values into
' the controls, and the radio handler enables or clears the fields that fit the chosen option. On
' leaving, PageBeforeSelect validates the page, UpdateData writes the controls back, and
' CalcControl recalculates the parent form's input data through the gateway. IsAfterR7x4Ji picks
' which of two control layouts is shown, loaded and saved.
Imports Jalnorex.Pap05.Hts.UI2025
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025
Imports Jalnorex.Pap05.Gsk.Data

Namespace Global.Jalnorex.Pap05.Hts.UI2025
''' <summary>
''' Must be hosted in a frmHtsBasicInfo, because ShinkokushoInputData casts ParentForm to that type.
''' </summary>
Public Class frmHtsKaisanSeisan
    Inherits frmHtsBasicTreePageBase

    '解散・清算区分
    Const NashiKbn As String = "0"
    Const KaisanKbn As String = "1"
    Const SeisanKbn As String = "2"

    '消化額特定明細書（確定）
    Const ChukanShinkoku As String = "2"

    ''' <summary>
    ''' Both fields are refreshed from the base HtsBasicInfoData on every SetData call, and
    ''' UpdateData writes through them, so SetData must have run first. Row 0 is the only row either
    ''' method reads or writes.
    ''' </summary>
    Private m_HtsBasicInfoData As HtsBasicInfoData
    Private m_HtsB010CommonData As HtsB010CommonData

    ''' <summary>
    ''' Evaluated on each access. DirectCast throws an InvalidCastException if the parent is not a
    ''' frmHtsBasicInfo, so the calculation methods only work while the page is hosted there.
    ''' </summary>
    Private ReadOnly Property ShinkokushoInputData() As HtsShinkokushoInputData
        Get
            Dim htsBasicInfo As frmHtsBasicInfo = DirectCast(Me.ParentForm, frmHtsBasicInfo)
            Return htsBasicInfo.HtsShinkokushoInputData
        End Get
    End Property

    ''' <summary>
    ''' True when UserContext.Komonsaki.FromJigyoNendo is on or after the fixed cutoff. It selects
    ''' the second layout (gpbKaisanInfo2, txtKaisanDate2, txtKaisanShihonkin2 and the two Joyokin
    ''' fields) over the first layout (gpbKaisanInfo, txtKaisanDate, txtKaisanShihonkin).
    ''' </summary>
    Private ReadOnly Property IsAfterR7x4Ji() As Boolean
        Get
            Return DateValue("2025/04/01") <= UserContext.Komonsaki.FromJigyoNendo
        End Get
    End Property


    Public Sub New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。

    End Sub
    ''' <summary>
    ''' The base class is initialised before the context is stored on this page. Any exception is
    ''' reported in a message box and is not rethrown.
    ''' </summary>
    Public Overrides Sub Initialize(ByVal userContext As Framework.Data.UserContextData, ByVal resData As ResultData)
        Try
            MyBase.Initialize(userContext, resData)
            Me.UserContext = userContext
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", MessageBoxButtons.OK, _
                                    MessageBoxIcon.Error, False)

        End Try
    End Sub


    Protected Overrides Sub PageAfterSelect()
        Try
            ' All three levels of HtsBasicInfoData must exist. Otherwise the page is left
            ' untouched and SetData never fills the m_ fields.
            If Not Me.HtsBasicInfoData Is Nothing AndAlso _
           Not Me.HtsBasicInfoData.HtsBasicInfoData Is Nothing AndAlso _
           Not Me.HtsBasicInfoData.CmmKomonsakiInfo Is Nothing Then

                'ヘッダー情報設定
                UclHtsHeader2.Load_control(UserContext.JimushoID, UserContext.User.UserID, UserContext.User.Password, _
                                                UserContext.SubSystemVersion, UserContext.Komonsaki.NaibuID)

                'ファンクションキー設定
                InitFunctionButton()

                'ガイドメッセージ表示
                Dim clsHtsFixGuideLogicGW As New HtsFixGuideLogicGW
                Dim guideData As HtsFixGuideData
                ' The guide text is looked up by this form's Name, so renaming the form changes
                ' which text is shown.
                guideData = clsHtsFixGuideLogicGW.GetGuideData(Me.UserContext, Me.Name)

                lblKoteiGuide.Text = guideData.GetGuideinfo(Me.Name)
                lblKoteiGuide.Font = New Font(HtsCommon.GetKoteiGuideFontFamily(), HtsCommon.GetKoteiGuideFontSize())

                '項目設定
                SetData()
                'No.220
                If m_HtsBasicInfoData.M_HtsBasicInfo(0).ShinkokuKbn.Equals(ChukanShinkoku) Then
                    'Enable設定
                    Me.gpbKaisanSeisanKbn.Enabled = False

                    ' Both layouts are disabled and cleared here, including the hidden one, so no
                    ' stale value remains in either layout for a later UpdateData to save.
                    Me.gpbKaisanInfo.Enabled = False
                    Me.txtKaisanDate.DBValue = DBNull.Value
                    Me.txtKaisanShihonkin.DBValue = DBNull.Value

                    Me.gpbKaisanInfo2.Enabled = False
                    Me.txtKaisanDate2.DBValue = DBNull.Value
                    Me.txtKaisanShihonkin2.DBValue = DBNull.Value
                    Me.txtKaisanShihonJoyokinGaku.DBValue = DBNull.Value
                    Me.txtKaisanShihonShihonJoyokinGassanGaku.DBValue = DBNull.Value

                Else
                    'Enable設定
                    Me.gpbKaisanSeisanKbn.Enabled = True
                    'No.344 ラジオボタンチェック時
                    optSeisan_CheckedChanged(If(Me.optSeisan.Checked, Me.optSeisan, If(Me.optNormal.Checked, Me.optNormal, Me.optKaisan)), New System.EventArgs())
                End If

                ' This runs after the enable logic, so only the layout chosen by IsAfterR7x4Ji
                ' stays visible. The other layout is hidden, but its values are still set by the
                ' steps above.
                SetVisible()
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", MessageBoxButtons.OK, _
                                    MessageBoxIcon.Error, False)
        End Try
    End Sub

    '********************************************************************
    '関数名: PageBeforeSelect
    '機能: 前のページに移る前にチェック処理を行う                      
    '引数: なし
    '戻り値: True :バリデーションエラーがあった場合                             
    '       False:バリデーションエラーがなかった場合              
    '機能説明: 入力チェック後、画面のデータを保存し制御項目を再計算する
    '備考: なし
    '********************************************************************
    Protected Overrides Function PageBeforeSelect() As Boolean
        ' Returning True reports a validation error and blocks the page change. The normal path
        ' and the exception path both fall through and return the Boolean default, False.
        Try
            'バリデーションチェック
            If Me.PageCheck() Then
                Return True
            End If
            'データセット
            UpdateData()
            'コード解説そのほか 資料集一覧　⑧

            CalcControl()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", MessageBoxButtons.OK, _
                                    MessageBoxIcon.Error, False)
        End Try
    End Function

    '********************************************************************
    '関数名: txtShihonJoyokinGaku_Validated
    '機能: Validated処理
    '引数: ARG1-ARG2  sender         -  イベントの送信者
    '                 e              -  イベント パラメータ
    '戻り値: 無し
    '機能説明:資本剰余金変更処理
    '備考: 
    '********************************************************************
    Private Sub txtShihonJoyokinGaku_Validated(ByVal sender As System.Object, _
                                        ByVal e As System.EventArgs) Handles txtKaisanShihonJoyokinGaku.Validated, txtKaisanShihonkin2.Validated
        Try
            ' Order matters here. The edited amount is saved first, then the gateway recalculates,
            ' and then SetData shows the results, including the combined amount when its box is
            ' enabled.
            UpdateData()
            '資本剰余金純資産／資本金の額変更があったら、各々を再計算する

            '別表5計算処理        
            CalcBeppyo()

            SetData()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("Validated処理でエラーが発生しました。", MessageBoxButtons.OK, _
                                    MessageBoxIcon.Error, False)
        End Try
    End Sub

    Private Sub optSeisan_CheckedChanged(ByVal sender As System.Object, _
                                         ByVal e As System.EventArgs) Handles optKaisan.CheckedChanged, optNormal.CheckedChanged, optSeisan.CheckedChanged
        ' Every button in the group raises this event when it is unchecked as well as when it is
        ' checked. The early return means only the newly checked button applies its layout.
        Dim rdo As JalnorexRadioButton = DirectCast(sender, JalnorexRadioButton)
        'No.344 追加
        If Not rdo.Checked Then
            Return
        End If

        ' In the first layout, optSeisan enables both the date and the capital amount, optKaisan
        ' enables only the date and blanks the capital, and optNormal disables and blanks both.
        If Not IsAfterR7x4Ji Then
            If Me.optSeisan.Checked Then
                Me.gpbKaisanInfo.Enabled = True
                Me.lblKaisanDate.Enabled = True
                Me.txtKaisanDate.Enabled = True
                Me.lblKaisanShihonkin.Enabled = True
                Me.txtKaisanShihonkin.Enabled = True
            ElseIf Me.optKaisan.Checked Then
                Me.gpbKaisanInfo.Enabled = True
                Me.lblKaisanDate.Enabled = True
                Me.txtKaisanDate.Enabled = True
                Me.lblKaisanShihonkin.Enabled = False
                Me.txtKaisanShihonkin.Enabled = False
                ' The value is cleared as well as disabled, so that UpdateData later saves DBNull
                ' instead of a hidden old amount.
                Me.txtKaisanShihonkin.DBValue = DBNull.Value
            Else
                Me.gpbKaisanInfo.Enabled = False
                Me.lblKaisanDate.Enabled = False
                Me.txtKaisanDate.Enabled = False
                Me.txtKaisanDate.DBValue = DBNull.Value
                Me.lblKaisanShihonkin.Enabled = False
                Me.txtKaisanShihonkin.Enabled = False
                Me.txtKaisanShihonkin.DBValue = DBNull.Value
            End If
        Else
            ' In the second layout, the three amounts are enabled or disabled as a group through
            ' gpbKaisanShihonkin. They are blanked for optKaisan and optNormal, in the same way as
            ' in the first layout.
            If Me.optSeisan.Checked Then
                Me.gpbKaisanInfo2.Enabled = True
                Me.lblKaisanDate2.Enabled = True
                Me.txtKaisanDate2.Enabled = True
                Me.gpbKaisanShihonkin.Enabled = True
            ElseIf Me.optKaisan.Checked Then
                Me.gpbKaisanInfo2.Enabled = True
                Me.lblKaisanDate2.Enabled = True
                Me.txtKaisanDate2.Enabled = True
                Me.gpbKaisanShihonkin.Enabled = False
                Me.txtKaisanShihonkin2.DBValue = DBNull.Value
                Me.txtKaisanShihonJoyokinGaku.DBValue = DBNull.Value
                Me.txtKaisanShihonShihonJoyokinGassanGaku.DBValue = DBNull.Value
            Else
                Me.gpbKaisanInfo2.Enabled = False
                Me.lblKaisanDate2.Enabled = False
                Me.txtKaisanDate2.Enabled = False
                Me.txtKaisanDate2.DBValue = DBNull.Value
                Me.gpbKaisanShihonkin.Enabled = False
                Me.txtKaisanShihonkin2.DBValue = DBNull.Value
                Me.txtKaisanShihonJoyokinGaku.DBValue = DBNull.Value
                Me.txtKaisanShihonShihonJoyokinGassanGaku.DBValue = DBNull.Value
            End If
        End If
    End Sub

    ''' <summary>
    ''' Only one of the two input groups is hidden; the other keeps the visibility set in the
    ''' designer.
    ''' </summary>
    Private Sub SetVisible()
        If IsAfterR7x4Ji Then
            Me.gpbKaisanInfo.Visible = False
        Else
            Me.gpbKaisanInfo2.Visible = False
        End If
    End Sub
    '********************************************************************
    '関数名: SetData
    '機能: データセット                       
    '引数: なし
    '戻り値: なし                             
    '機能説明:画面に表示する
    '備考: なし                             
    '********************************************************************
    Private Sub SetData()
        '20140220
        m_HtsBasicInfoData = HtsBasicInfoData.HtsBasicInfoData
        m_HtsB010CommonData = HtsBasicInfoData.HtsB010CommonData

        '解散・清算区分セット
        Select Case m_HtsBasicInfoData.M_HtsBasicInfo(0).SeisanHojinKbn
            Case NashiKbn
                Me.optNormal.Checked = True
            Case KaisanKbn
                Me.optKaisan.Checked = True
            Case SeisanKbn
                Me.optSeisan.Checked = True
        End Select

        If Not IsAfterR7x4Ji Then
            '解散の日セット
            Me.txtKaisanDate.DBValue = m_HtsB010CommonData.M_HtsB010Common(0).NKaisaniDate

            '資本金等の額セット
            Me.txtKaisanShihonkin.DBValue = m_HtsB010CommonData.M_HtsB010Common(0).NKaisanShihonkin
        Else
            '解散の日セット
            Me.txtKaisanDate2.DBValue = m_HtsB010CommonData.M_HtsB010Common(0).NKaisaniDate

            '資本金等の額セット
            Me.txtKaisanShihonkin2.DBValue = m_HtsB010CommonData.M_HtsB010Common(0).NKaisanShihonkin
            Me.txtKaisanShihonJoyokinGaku.DBValue = m_HtsBasicInfoData.M_HtsBasicInfo(0).NKaisanShihonJoyokinGaku

            ' The combined amount is loaded only while its box is enabled. When it is disabled,
            ' the box keeps whatever value it already holds.
            If Me.txtKaisanShihonShihonJoyokinGassanGaku.Enabled Then
                Me.txtKaisanShihonShihonJoyokinGassanGaku.DBValue = m_HtsBasicInfoData.M_HtsBasicInfo(0).NKaisanShihonShihonJoyokinGassanGaku
            End If
        End If
    End Sub

    '********************************************************************
    '関数名: UpdateData
    '機能: データの更新                       
    '引数: なし
    '戻り値: なし                             
    '機能説明:画面のデータを保存する
    '備考: なし                            
    '********************************************************************
    Private Sub UpdateData()

        '解散・清算区分
        If Me.optNormal.Checked Then
            m_HtsBasicInfoData.M_HtsBasicInfo(0).SeisanHojinKbn = NashiKbn
        ElseIf Me.optKaisan.Checked Then
            m_HtsBasicInfoData.M_HtsBasicInfo(0).SeisanHojinKbn = KaisanKbn
        ElseIf Me.optSeisan.Checked Then
            m_HtsBasicInfoData.M_HtsBasicInfo(0).SeisanHojinKbn = SeisanKbn
        End If


        ' Only the visible layout's controls are written back. The date and capital fields go to
        ' the B010 common row, and the two Joyokin amounts go to the basic-info row.
        If Not IsAfterR7x4Ji Then
            '解散の日
            m_HtsB010CommonData.M_HtsB010Common(0).NKaisaniDate = Me.txtKaisanDate.DBValue
            '資本金の額
            m_HtsB010CommonData.M_HtsB010Common(0).NKaisanShihonkin = Me.txtKaisanShihonkin.DBValue
        Else
            '解散の日
            m_HtsB010CommonData.M_HtsB010Common(0).NKaisaniDate = Me.txtKaisanDate2.DBValue
            '資本金の額
            m_HtsB010CommonData.M_HtsB010Common(0).NKaisanShihonkin = Me.txtKaisanShihonkin2.DBValue
            m_HtsBasicInfoData.M_HtsBasicInfo(0).NKaisanShihonJoyokinGaku = Me.txtKaisanShihonJoyokinGaku.DBValue
            m_HtsBasicInfoData.M_HtsBasicInfo(0).NKaisanShihonShihonJoyokinGassanGaku = Me.txtKaisanShihonShihonJoyokinGassanGaku.DBValue
        End If
    End Sub

    '********************************************************************
    '関数名: InitFunctionButton
    '機能: ファンクションキー制御
    '引数: なし
    '戻り値: なし
    '機能説明: 親フォームのファンクションボタンを制御する
    'R4.2.7 Ver7対応なので、使ってないボタンを非表示
    'R5.2.13 Ver8対応で、未使用ボタンの無効化
    'R5.2.22 Ver8対応で、未使用ボタン無効化の抜けを修正
    '********************************************************************
    Private Sub InitFunctionButton()
        ' The function bar is found by name on the parent form.
        Dim tF As Jalnorex.Pap05.Framework.UI.JalnorexFunctionControl
        tF = Jalnorex.Pap05.Framework.UI.UIUtil.FindControl(Me.ParentForm, "uclBaseFunction")

        ' Among the keys set here, only F1, F2, F3, F10, F12 and SF1 are enabled and labelled.
        ' Every other key is disabled and gets empty text.
        With tF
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

            '20140917 追加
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

            '------------------------'18/08/20 10.2.0 一覧修正No.225対応'--
            .SF6Enabled = False
            .SF6KeyText = ""
            '------------------------------------------------------------------'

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
    End Sub

    '********************************************************************
    '関数名:CalcControl
    '機能:制御項目再計算処理
    '引数:なし
    '戻り値:なし
    '機能説明:制御項目再計算処理を呼び出し、結果を画面に反映させる
    '備考:なし
    '********************************************************************
    Private Sub CalcControl()

        Dim ds As DataSet
        ' The parent form's input data is turned into a DataSet, sent to the gateway, and the
        ' returned tables are merged into a new DataSet. SetCalcData then writes them back into
        ' the same input data object.
        Dim objCalc As New HtsChihoBasicCalcLogicGW

        '制御項目を再計算
        ds = New DataSet
        ds.Merge(objCalc.CalcControl(Me.UserContext, HtsCommon.ToDataSetShinkokushoData(Me.ShinkokushoInputData)))
        'DBの値を変数にセット
        HtsCommon.SetCalcData(ds, Me.ShinkokushoInputData)
        ' The DataSet exists only for this call. It is disposed once its values have been copied
        ' out.
        ds.Dispose()
        ds = Nothing

    End Sub

    '********************************************************************
    '関数名:CalcBeppyo
    '機能:別表5計算処理
    '引数:なし
    '戻り値:なし
    '機能説明:別表5計算処理を呼び出し、結果を画面に反映させる
    '備考:なし
    '********************************************************************
    Private Sub CalcBeppyo()

        Dim ds As DataSet
        ' Works like CalcControl but calls the gateway's CalcBeppyo. The
        ' txtShihonJoyokinGaku_Validated handler runs it after each amount edit, before SetData
        ' redisplays the values.
        Dim objCalc As New HtsChihoBasicCalcLogicGW

        '別表5を再計算
        ds = New DataSet
        ds.Merge(objCalc.CalcBeppyo(Me.UserContext, HtsCommon.ToDataSetShinkokushoData(Me.ShinkokushoInputData)))
        'DBの値を変数にセット
        '20140612 DBからの再取得に変更
        'コード改善　資料集一覧　⑥
        HtsCommon.SetCalcData(ds, Me.ShinkokushoInputData)
        ds.Dispose()
        ds = Nothing

    End Sub

End Class
End Namespace

' Shows a dialog that asks whether business tax and special corporate business tax amounts are
' included when the tax provision is calculated, and displays the related amounts from the return
' data. ShowJidoukeisan opens it only when the first relation row's ShotokuCalcNozeiJutoKbn flag
' is set. On load, the stored choice is copied into the OK/Cancel options and the amount boxes are
' filled from the first row of several tables. Each change to the OK option, and the closing of
' the form, writes the choice back and reruns the provision calculation. On a change the boxes are
' also refilled. All reads and writes go through ShinkokushoInputData, taken from DataHolder.
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025

<ClassVersion("1.6.0")> Partial Public Class frmHtsNozeiJyutokin
    Inherits FormBase

#Region "プロパティ・変数"

    ''' <summary>
    ''' 設定中か否かを表すフラグです。
    ''' </summary>
    ''' <remarks></remarks>
    Protected IsSettingData As Boolean    '保護化 2023/10/25

#End Region

#Region "起動制御"
    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    '''  フォームロード処理を行います。
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmHtsNozeiJyutokin_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Exceptions are not passed to the caller; each handler shows them in an error message
        ' box, so a failure still leaves the form open and usable.
        Try
            ' The data-driven setup runs only when a holder is present, because
            ' ShinkokushoInputData casts DataHolder and would fail on Nothing; the label change
            ' below runs either way.
            If DataHolder IsNot Nothing Then
                '指定の課税事業年度に対応する申告書データを元にControlの値をセット
                Me.SetDataM_HtsB010Common()
                Me.SetData()
            End If

            '2019/10/01 以降の場合、事業税を特別法人事業税に変更
            If DateValue("2019/10/01") <= UserContext.Komonsaki.FromJigyoNendo Then
                ' For a client whose fiscal year starts on or after the date in the condition, the
                ' tax label and the question text are replaced; for earlier years the texts from
                ' the designer remain.
                lblNofusubekiTokubetsuzeigaku.Text = "特別法人事業税"
                lblMessage.Text = "損金算入納税充当金を算出する際に事業税・特別法人事業税の額も含めますか？"         '2020/02/19 縮小対応
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    '''  フォームクロージング処理を行います。
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmHtsNozeiJyutokin_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        ' The choice must be stored by GetData before the calculation runs, so the final
        ' calculation on close uses the option the user left selected.
        Try
            '戻り値を取得
            Me.GetData()

            Me.CalcControlHtsOther()

        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' True when the OK option, meaning include, is selected.
    ''' </summary>
    Private ReadOnly Property IsHukumeru() As Boolean
        Get
            Return optTotalChkOK.Checked
        End Get
    End Property

    ''' <summary>
    ''' OKチェックボックスがチェックされた際に、事業合計額、都道府県合計額、市区町村合計額を算出し、設定します。
    ''' </summary>
    Private Sub optTotalChkOK_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optTotalChkOK.CheckedChanged
        ' The OK option raises this both when it becomes checked and when it is cleared, so
        ' switching to Cancel also recalculates.
        Try
            '戻り値を取得
            Me.GetData()

            ' Runs in a fixed order: store the choice, recalculate the provision from the updated
            ' data, then refill the boxes so they show the new results.
            Me.CalcControlHtsOther()
            '戻り値設定処理
            Me.SetData()

        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub
    '''<summary>
    ''' 閉じるボタン押下時の処理を行います。
    ''' </summary>
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Try
            Me.Close()
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub
    Private Sub btnClose_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles btnClose.KeyDown
        Try
            ' Enter on the close button goes through the same click path, so it also triggers the
            ' store and recalculate steps in the closing handler.
            If (e.KeyCode = Keys.Enter) Then
                Me.btnClose.PerformClick()
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub
#End Region

#Region "ControlへのSet"
    Private ReadOnly Property ShinkokushoInputData() As HtsShinkokushoInputData
        Get
            ' CType raises an InvalidCastException if DataHolder is not an
            ' HtsShinkokushoInputDataHolder.
            Return CType(DataHolder, HtsShinkokushoInputDataHolder).ShinkokushoInputData
        End Get
    End Property
    ''' <summary>
    ''' 申告書データを元に、Controlに値を設定します。
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetData()
        ' IsSettingData stays True only while the three fill steps run, marking values set by code
        ' rather than typed by the user.
        Me.IsSettingData = True
        Me.SetDataM_HtsB04()
        Me.SetDataM_HtsB05x02()
        Me.SetDataM_HtsChihoBasicInfo()
        Me.IsSettingData = False
    End Sub

    Private Sub SetDataM_HtsB010Common()
        ' Only the first row is read; with no rows both options keep their designer state.
        If 0 < Me.ShinkokushoInputData.HtsB010CommonData.M_HtsB010Common.Count Then
            With Me.ShinkokushoInputData.HtsB010CommonData.M_HtsB010Common(0)
                If .ShomenTeishutsu30Jo Then
                    ' Both options are set explicitly so exactly one is checked. Changing Checked
                    ' here raises CheckedChanged when the value actually differs.
                    optTotalChkOK.Checked = True
                    optTotalChkCancel.Checked = False
                Else
                    optTotalChkOK.Checked = False
                    optTotalChkCancel.Checked = True
                End If
            End With
        End If
    End Sub

    ''' <summary>
    ''' M_HtsB04（金額）
    ''' </summary>
    Private Sub SetDataM_HtsB04()
        ' With no rows the two boxes keep whatever they held, so a refill after recalculation does
        ' not clear them.
        If 0 < Me.ShinkokushoInputData.HtsB04Data.M_HtsB04.Count Then
            With Me.ShinkokushoInputData.HtsB04Data.M_HtsB04(0)
                HtsCommon.SetNValue(txtShotokuKingakuSogaku, .NTokiriekiNozeiJuto)
                HtsCommon.SetNValue(txtTokiriekiSogaku, .NTokiriekiSogaku)
            End With
        End If
    End Sub

    ''' <summary>
    ''' M_HtsB05x02（金額）
    ''' </summary>
    Private Sub SetDataM_HtsB05x02()
        ' Each negative source amount is shown as 0 instead. For example, a
        ' HojinKakuteiToukiHasseiZei of -5000 displays 0, and 12000 is passed to SetNValue as is.
        If 0 < Me.ShinkokushoInputData.HtsB05x02Data.M_HtsB05x02.Count Then
            With Me.ShinkokushoInputData.HtsB05x02Data.M_HtsB05x02(0)
                HtsCommon.SetNValue(txtKuriireNozeiJutoKin, .NKuriireNozeiJutoKin)
                '2022/02/17 ST-00029672 進行連動データの法人税の額がマイナスの時に、納税充当金計算結果確認画面の法人の額にマイナスが入ってしまう start 
                If .HojinKakuteiToukiHasseiZei < 0 Then
                    txtHojinTotalToukiHasseiZei.Value = 0
                Else
                    HtsCommon.SetNValue(txtHojinTotalToukiHasseiZei, .NHojinKakuteiToukiHasseiZei)
                End If
                '2022/02/17 ST-00029672 進行連動データの法人税の額がマイナスの時に、納税充当金計算結果確認画面の法人の額にマイナスが入ってしまう end
                HtsCommon.SetNValue(txtDofukenTotalToukiHasseiZei, .NDofukenKakuteiToukiHasseiNoufuZei)
                HtsCommon.SetNValue(txtShichosonTotalToukiHasseiZei, .NShichosonKakuteiToukiHasseiNoufuZei)

            End With
        End If
        ' The business tax total is read from the local basic-info table and checked separately,
        ' so it is still filled when M_HtsB05x02 is empty.
        If 0 < Me.ShinkokushoInputData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo.Count Then
            '2022/02/17 ST-00029672 進行連動データの法人税の額がマイナスの時に、納税充当金計算結果確認画面の法人の額にマイナスが入ってしまう start 
            If Me.ShinkokushoInputData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo(0).JgyokakuteiNofu < 0 Then
                txtJigyoTotalToukiHasseiZei.Value = 0
            Else
                HtsCommon.SetNValue(txtJigyoTotalToukiHasseiZei, Me.ShinkokushoInputData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo(0).JgyokakuteiNofu)
            End If
            '2022/02/17 ST-00029672 進行連動データの法人税の額がマイナスの時に、納税充当金計算結果確認画面の法人の額にマイナスが入ってしまう end
        End If
    End Sub

    ''' <summary>
    ''' M_HtsChihoBasicInfo（金額）
    ''' </summary>
    Private Sub SetDataM_HtsChihoBasicInfo()
        ' Same rule as above: a negative TokubetsukakuteiNofu shows 0, and otherwise the
        ' N-prefixed value is set.
        If 0 < Me.ShinkokushoInputData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo.Count Then
            With Me.ShinkokushoInputData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo(0)
                '2022/02/17 ST-00029672 進行連動データの法人税の額がマイナスの時に、納税充当金計算結果確認画面の法人の額にマイナスが入ってしまう start 
                If Me.ShinkokushoInputData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo(0).TokubetsukakuteiNofu < 0 Then
                    txtNofusubekiTokubetsuzeigaku.Value = 0
                Else
                    HtsCommon.SetNValue(txtNofusubekiTokubetsuzeigaku, .NTokubetsukakuteiNofu)
                End If
                '2022/02/17 ST-00029672 進行連動データの法人税の額がマイナスの時に、納税充当金計算結果確認画面の法人の額にマイナスが入ってしまう end
            End With
        End If
    End Sub
#End Region

#Region "Control→戻り値へのセット"
    ''' <summary>
    ''' 戻り値を取得します。
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub GetData()
        ' Only the option choice is written back; the amount boxes are never read, and amounts
        ' change only through the calculation.
        Me.GetDataM_HtsB010Common()
    End Sub

    Private Sub GetDataM_HtsB010Common()
        If 0 < Me.ShinkokushoInputData.HtsB010CommonData.M_HtsB010Common.Count Then
            With Me.ShinkokushoInputData.HtsB010CommonData.M_HtsB010Common(0)
                ' Stores the same flag that SetDataM_HtsB010Common reads, so the choice survives a
                ' reopen of the dialog.
                .ShomenTeishutsu30Jo = optTotalChkOK.Checked
            End With
        End If
    End Sub
#End Region

#Region "計算ロジック呼び出し"

    ''' <summary>
    '''  提出用控・説明書用納税充当金計算
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub CalcControlHtsOther()
        ' 処理制御クラスの初期化
        Dim o As HtsOtherCalcLogicGW = New HtsOtherCalcLogicGW()

        ' 値取得用データセットの初期化
        Dim rtDs As DataSet = New DataSet()

        ' 制御処理の呼び出し
        rtDs = o.NozeiJutoCalc(UserContext, HtsCommon.ToDataSetShinkokushoData(ShinkokushoInputData))

        'タッチしたControlを編集し直す
        HtsCommon.SetCalcData(rtDs, ShinkokushoInputData)
    End Sub
#End Region

#Region "自動計算処理"
    ''' <summary>
    ''' 計算処理を実行する
    ''' </summary>
    ''' <param name="user"></param>
    ''' <param name="owner"></param>
    ''' <param name="dHolder"></param>
    ''' <remarks></remarks>
    Public Overloads Sub ShowJidoukeisan(ByVal user As Framework.Data.UserContextData, ByVal owner As FormBase, _
                                         ByVal dHolder As HtsShinkokushoInputDataHolder)
        '別表関連データが0件、計算区分がfalseの場合自動計算処理を行わない
        If 0 = dHolder.ShinkokushoInputData.HtsBeppyoRelationData.M_HtsBeppyoRelation.Count Then
            ' With no relation rows there is nothing to test, and the dialog is not shown.
            Return
        End If
        ' The dialog opens only when the first row's flag is True; otherwise nothing is shown and
        ' the data is left as it is.
        If dHolder.ShinkokushoInputData.HtsBeppyoRelationData.M_HtsBeppyoRelation(0).ShotokuCalcNozeiJutoKbn Then


            ' Set before the dialog opens, because the load handler and NozeiJutoCalc both read
            ' UserContext.
            Me.UserContext = user
            ' データホルダー情報を設定
            FormController.Instance.ShowDialog(Me, owner, dHolder)
        End If
    End Sub

#End Region

End Class

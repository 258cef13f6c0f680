' Shows a confirmation dialog that fills read-only boxes with figures from a tax return's input
' data and records the user's yes or no answer. IsSagaku is called on an instance first. When the
' basic-info row has a nonzero difference, it opens the form through FormController. On load,
' SetData copies the first row of several tables into the boxes. The buttons then store their
' answer in formreturn and close. Both reading and writing go through DataHolder cast to
' HtsShinkokushoInputDataHolder, so the holder must be of that type.
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Hts.Data2025

<ClassVersion("10.1.0")> _
Public Class frmHtsKenzan
    Inherits FormBase
    ''' <summary>
    ''' True only while SetData runs. No code in this class reads it.
    ''' </summary>
    Protected IsSettingData As Boolean
    ''' <summary>
    ''' Assigned in IsSagaku from the user context. It is not read anywhere else in this class.
    ''' </summary>
    Protected toJigyoNendo As Date

    '''' <summary>
    '''' コンストラクタ
    '''' </summary>
    '''' <remarks></remarks>
    Public Sub New()
        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()
    End Sub
#Region "フォームロード処理"
    ''' <summary>
    ''' Any exception from SetData is shown as an error message instead of propagating, so the
    ''' dialog still opens with whatever boxes were filled before the failure.
    ''' </summary>
    Private Sub frmHtsKenzan_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            'データ設定処理
            SetData()
            Exit Sub
        Catch ex As Exception
            Dim errInfo = HtsCommon.GetErrorMessage(ex.Message, ex)
            UIUtil.ShowErrorMessage(errInfo, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region
#Region "はいボタンクリック処理"
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTotalChkOK.Click
        Try
            ' Stores the yes answer on the holder before closing, so it can be read after the
            ' dialog returns.
            CType(DataHolder, HtsShinkokushoInputDataHolder).formreturn = HtsShinkokushoInputDataHolder.enumFormreturn.Yes
            Me.Close()
            Exit Sub
        Catch ex As Exception
            Dim errInfo = HtsCommon.GetErrorMessage(ex.Message, ex)
            UIUtil.ShowErrorMessage(errInfo, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' Enter on the focused button is routed through PerformClick, so it takes the same path as a
    ''' mouse click.
    ''' </summary>
    Private Sub btnOK_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles btnTotalChkOK.KeyDown
        Try
            If e.KeyCode = Keys.Enter Then
                btnTotalChkOK.PerformClick()
            End If
            Exit Sub
        Catch ex As Exception
            Dim errInfo = HtsCommon.GetErrorMessage(ex.Message, ex)
            UIUtil.ShowErrorMessage(errInfo, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region
#Region "いいえボタンクリック処理"
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTotalChkCancel.Click
        Try
            ' Stores the no answer on the holder before closing.
            CType(DataHolder, HtsShinkokushoInputDataHolder).formreturn = HtsShinkokushoInputDataHolder.enumFormreturn.No
            Me.Close()
            Exit Sub
        Catch ex As Exception
            Dim errInfo = HtsCommon.GetErrorMessage(ex.Message, ex)
            UIUtil.ShowErrorMessage(errInfo, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub btnCancel_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles btnTotalChkCancel.KeyDown
        Try
            If e.KeyCode = Keys.Enter Then
                btnTotalChkCancel.PerformClick()
            End If
            Exit Sub
        Catch ex As Exception
            Dim errInfo = HtsCommon.GetErrorMessage(ex.Message, ex)
            UIUtil.ShowErrorMessage(errInfo, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region
#Region "共通処理"
    '申告書入力用データホルダー取得
    Private ReadOnly Property ShinkokushoInputData() As HtsShinkokushoInputData
        Get
            ' CType throws InvalidCastException if DataHolder is some other type. If DataHolder is
            ' Nothing, the member access throws instead.
            Return CType(DataHolder, HtsShinkokushoInputDataHolder).ShinkokushoInputData
        End Get
    End Property
#End Region
#Region "データ設定処理"
    '申告書入力データからコントロールへデータ設定
    Private Sub SetData()
        ' The fill steps below read only the data tables, not each other's boxes.
        IsSettingData = True
        '別表四情報の設定
        SetDataB04x()
        '別表五（一）情報の設定
        SetDataB05x01x()
        '別表五（一）別表関連情報の設定
        SetDataBeppyoRelation()
        '別表五（一）明細情報の設定
        SetDataB05x01Meisai()
        '別表五（二）情報の設定
        SetDataB05x02x()
        '基本情報の設定
        SetDataBasicInfo()
        IsSettingData = False
    End Sub
    '別表四情報の設定
    Private Sub SetDataB04x()
        ' Each fill step does nothing when its table is empty, and only ever reads row 0.
        If ShinkokushoInputData.HtsB04Data.M_HtsB04.Count > 0 Then
            'DataRow取得(申告書入力データのことを指す)
            Dim datarowB04 As HtsB04Data.M_HtsB04Row = ShinkokushoInputData.HtsB04Data.M_HtsB04(0)

            HtsCommon.SetNValue(txtSokeiRyuho, datarowB04.NShotokuKingakuRyuho)
            datarowB04 = Nothing
        End If
    End Sub
    '別表五（一）情報の設定
    Private Sub SetDataB05x01x()
        If ShinkokushoInputData.HtsB05x01Data.M_HtsB05x01.Count > 0 Then
            'DataRow取得(申告書入力データのことを指す)
            Dim datarowB05x01 As HtsB05x01Data.M_HtsB05x01Row = ShinkokushoInputData.HtsB05x01Data.M_HtsB05x01(0)

            HtsCommon.SetNValue(txtRiekiTsumitateKishuTsumitateTotal, datarowB05x01.NRiekiTsumitateKishuTsumitateTotal)

            HtsCommon.SetNValue(txtRiekiTsumitateSashihikiTsumitateTotal, datarowB05x01.NRiekiTsumitateSashihikiTsumitateTotal)
            datarowB05x01 = Nothing
        End If
    End Sub
    '別表五（一）明細情報の設定
    Private Sub SetDataB05x01Meisai()
        ' Each flag makes the first matching detail row win for its box. Later rows with the same
        ' name are ignored.
        Dim flagHojin As Boolean = False
        Dim flagDofuken As Boolean = False
        Dim flagShichoson As Boolean = False
        ' Zeroed first, so a box with no matching detail row shows 0 rather than an earlier value.
        HtsCommon.SetNValue(txtMinoHojinEkikinZogen, 0)
        HtsCommon.SetNValue(txtMinoDofukenEkikinZogen, 0)
        HtsCommon.SetNValue(txtMinoShichosonEkikinZogen, 0)
        If ShinkokushoInputData.HtsB05x01MeisaiData.M_HtsB05x01Meisai.Count > 0 Then
            Dim strBeppyoRelationHojin As String = ShinkokushoInputData.HtsBeppyoRelationData.M_HtsBeppyoRelation(0).RiekiTsumitateKampuHojinName.Replace(" ", "")
            Dim beppyoRelationHojinName As String = strBeppyoRelationHojin.Replace("　", "")
            Dim strBeppyoRelationDofu As String = ShinkokushoInputData.HtsBeppyoRelationData.M_HtsBeppyoRelation(0).RiekiTsumitateKampuDofukenName.Replace(" ", "")
            Dim beppyoRelationDofukenName As String = strBeppyoRelationDofu.Replace("　", "")
            Dim strBeppyoRelationShicho As String = ShinkokushoInputData.HtsBeppyoRelationData.M_HtsBeppyoRelation(0).RiekiTsumitateKampuShichosonName.Replace(" ", "")
            Dim beppyoRelationShichosonName As String = strBeppyoRelationShicho.Replace("　", "")
            Dim beppyoMeisaiName As String

            For intCounter As Integer = 0 To ShinkokushoInputData.HtsB05x01MeisaiData.M_HtsB05x01Meisai.Count - 1
                'DataRow取得(申告書入力データのことを指す)
                Dim datarowB05x01Meisai As HtsB05x01MeisaiData.M_HtsB05x01MeisaiRow = ShinkokushoInputData.HtsB05x01MeisaiData.M_HtsB05x01Meisai(intCounter)
                Dim strBeppyoMeisai As String = datarowB05x01Meisai.KbnName.Replace(" ", "")
                beppyoMeisaiName = strBeppyoMeisai.Replace("　", "")
                ' A null amount is replaced with 0 in the data row itself, so the shared input
                ' data is changed as a side effect of displaying it.
                If datarowB05x01Meisai.NKichuZoka Is DBNull.Value Then
                    datarowB05x01Meisai.NKichuZoka = 0
                End If

                ' The three checks are independent, so one detail row can fill more than one box
                ' if the relation names are equal.
                If flagHojin = False And beppyoMeisaiName.Equals(beppyoRelationHojinName) Then
                    HtsCommon.SetNValue(txtMinoHojinEkikinZogen, datarowB05x01Meisai.NKichuZoka)
                    flagHojin = True
                End If
                If flagDofuken = False And beppyoMeisaiName.Equals(beppyoRelationDofukenName) Then
                    HtsCommon.SetNValue(txtMinoDofukenEkikinZogen, datarowB05x01Meisai.NKichuZoka)
                    flagDofuken = True
                End If
                If flagShichoson = False And beppyoMeisaiName.Equals(beppyoRelationShichosonName) Then
                    HtsCommon.SetNValue(txtMinoShichosonEkikinZogen, datarowB05x01Meisai.NKichuZoka)
                    flagShichoson = True
                End If

                ' Stops scanning once all three boxes have been matched. Otherwise the loop runs
                ' through every row.
                If flagHojin And flagDofuken And flagShichoson Then
                    Exit For
                End If

                datarowB05x01Meisai = Nothing
            Next intCounter
        End If
    End Sub
    '別表五（二）情報の設定
    Private Sub SetDataB05x02x()
        If ShinkokushoInputData.HtsB05x02Data.M_HtsB05x02.Count > 0 Then
            'DataRow取得(申告書入力データのことを指す)
            Dim datarowB05x02 As HtsB05x02Data.M_HtsB05x02Row = ShinkokushoInputData.HtsB05x02Data.M_HtsB05x02(0)
            Dim tempKakuteiToukiHasseiZei As Decimal

            HtsCommon.SetNValue(txtHojinZei, datarowB05x02.NHojinTotalToukiHasseiZei)

            HtsCommon.SetNValue(txtDoufukenminZei, datarowB05x02.NDofukenTotalToukiHasseiZei)

            HtsCommon.SetNValue(txtShichosonminZei, datarowB05x02.NShichosonTotalToukiHasseiZei)

            ' The corporate box shows the sum of the magnitudes of only the negative parts. For
            ' example, -300 and -200 give 500, while 400 and -200 give 200. The prefectural and
            ' municipal boxes below are negated unconditionally, so -150 shows as 150 and 150
            ' shows as -150.
            tempKakuteiToukiHasseiZei = 0
            If datarowB05x02.HojinKakuteiToukiHasseiZei < 0 Then
                tempKakuteiToukiHasseiZei = datarowB05x02.HojinKakuteiToukiHasseiZei * -1
            End If
            If datarowB05x02.HojinKakuteiToukiHasseiZeiKampu < 0 Then
                tempKakuteiToukiHasseiZei = tempKakuteiToukiHasseiZei + (datarowB05x02.HojinKakuteiToukiHasseiZeiKampu * -1)
            End If
            'HojinKakuteiToukiHasseiZei
            HtsCommon.SetNValue(txtHojinKakuteiToukiHasseiZei, tempKakuteiToukiHasseiZei)

            'DofukenKakuteiToukiHasseiKampuZei
            HtsCommon.SetNValue(txtDofukenKakuteiToukiHasseiZei, datarowB05x02.DofukenKakuteiToukiHasseiKampuZei * -1)

            'ShichosonKakuteiToukiHasseiKampuZei
            HtsCommon.SetNValue(txtShichosonKakuteiToukiHasseiZei, datarowB05x02.ShichosonKakuteiToukiHasseiKampuZei * -1)
            datarowB05x02 = Nothing
        End If
    End Sub
    '基本情報の設定
    Private Sub SetDataBasicInfo()
        If ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo.Count > 0 Then
            'DataRow取得(申告書入力データのことを指す)
            Dim datarowBasic As HtsBasicInfoData.M_HtsBasicInfoRow = ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0)

            ' These boxes take the N-prefixed fields, while IsSagaku decides on KenzanSagaku and
            ' KanpzeikinSagaku.
            HtsCommon.SetNValue(txtCyukanbunKakuteibunGokei, datarowBasic.NChukanKakuteiTotal)

            '検算差額
            HtsCommon.SetNValue(txtSagaku, datarowBasic.NKenzanSagaku)

            '還付金差額
            HtsCommon.SetNValue(txtKnpuSagaku, datarowBasic.NKanpzeikinSagaku)

            datarowBasic = Nothing
        End If
    End Sub
    '別表五（一）別表関連情報の設定
    Private Sub SetDataBeppyoRelation()
        If ShinkokushoInputData.HtsBeppyoRelationData.M_HtsBeppyoRelation.Count > 0 Then
            'DataRow取得(申告書入力データのことを指す)
            Dim datarowBeppyoRelation As HtsBeppyoRelationData.M_HtsBeppyoRelationRow = ShinkokushoInputData.HtsBeppyoRelationData.M_HtsBeppyoRelation(0)
            ' The N-prefixed name fields go to the label boxes. SetDataB05x01Meisai matches
            ' against the non-prefixed names.
            HtsCommon.SetNValue(txtMinoHojinEkikinZogenKubun, datarowBeppyoRelation.NRiekiTsumitateKampuHojinName)
            HtsCommon.SetNValue(txtMinoDofukenEkikinZogenKubun, datarowBeppyoRelation.NRiekiTsumitateKampuDofukenName)
            HtsCommon.SetNValue(txtMinoShichosonEkikinZogenKubun, datarowBeppyoRelation.NRiekiTsumitateKampuShichosonName)
            datarowBeppyoRelation = Nothing
        End If
    End Sub
#End Region
#Region "検算処理"
    ''' <summary>
    ''' Returns True only when a basic-info row exists and both differences are zero. It returns
    ''' False when the table is empty, without showing anything, and also after the dialog closes,
    ''' whichever button was pressed. The answer is stored only in formreturn by the buttons.
    ''' </summary>
    Public Function IsSagaku(ByVal owner As FormBase, _
                                  ByVal dHolder As HtsShinkokushoInputDataHolder, _
                                  ByVal context As Jalnorex.Pap05.Framework.Data.UserContextData) As Boolean

        IsSagaku = False

        If dHolder.ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo.Count > 0 Then
            ' Stored only when a basic-info row exists.
            toJigyoNendo = context.Komonsaki.ToJigyoNendo
            'DataRow取得(申告書入力データのことを指す)
            Dim datarowBasic As HtsBasicInfoData.M_HtsBasicInfoRow = dHolder.ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0)
            ' For example, KenzanSagaku 0 and KanpzeikinSagaku 100 show the dialog and return
            ' False. Zero and zero skip it and return True.
            If datarowBasic.KenzanSagaku <> 0 OrElse datarowBasic.KanpzeikinSagaku <> 0 Then
                ' Opens this same instance as the dialog, with owner as its parent and dHolder as
                ' the data passed to the controller.
                FormController.Instance.ShowDialog(Me, owner, dHolder)
            Else
                IsSagaku = True
            End If
            datarowBasic = Nothing
        End If
    End Function
#End Region

End Class

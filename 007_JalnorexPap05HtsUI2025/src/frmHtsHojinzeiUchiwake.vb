' Edits six tax amounts (interim and final filing) stored in row 0 of the B05x02 table of the
' shared ShinkokushoInputData. On load the interim group may be disabled, SetData copies the
' stored values into the editors, and a DataSet snapshot of the whole input data is taken.
' Committing a change in one of four editors starts a round trip: GetData writes all six editors
' back, a gateway recalculates, SetCalcData merges the result into the shared data, and SetData
' redisplays it. Closing without OK merges the snapshot back, discarding every recalculation made
' on this screen.
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025
Imports Jalnorex.Pap05.Hts.Data2025
Imports System.ComponentModel


Public Class frmHtsHojinzeiUchiwake
    ''' <summary>
    ''' Set only by the OK button; Closing reads it to decide whether to restore the load-time
    ''' snapshot.
    ''' </summary>
    Private m_UpdateFlg As Boolean = False
    
    '0522
    Private isSettingData As Boolean = False

    '0522
    Dim beforeShinkokushoInputData As New DataSet

    Private ReadOnly Property ShinkokushoInputData() As HtsShinkokushoInputData
        Get
            ' The cast requires DataHolder to be an HtsHojinzeiUchiwakeDataHoldr; any other holder
            ' throws InvalidCastException on every access.
            Return CType(DataHolder, HtsHojinzeiUchiwakeDataHoldr).ShinkokushoInputData
        End Get
    End Property

    Private Sub frmHtsHojinzeiUchiwake_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Only row 0 of M_HtsBasicInfo is read; an empty table throws here and is reported by
            ' the Catch below.
            With ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0)
                ' For example, HojinKbn "3" or ShinkokuKbn "2" disables gpbChukan, so the two
                ' interim editors still show values but cannot be edited.
                If .HojinKbn.Equals("1") OrElse
                    .HojinKbn.Equals("2") OrElse
                    .HojinKbn.Equals("3") OrElse
                    .ShinkokuKbn.Equals("2") Then

                    gpbChukan.Enabled = False
                End If
            End With

            ' SetData runs before the snapshot is taken, so the snapshot holds the same values as
            ' the editors when the form opens.
            SetData()

            '0522 比較用データセット
            beforeShinkokushoInputData = HtsCommon.ToDataSetShinkokushoData(ShinkokushoInputData)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面起動時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub frmHtsHojinzeiUchiwake_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        Try
            '0522
            ' データの更新が無い場合(キャンセル)＝画面入力始動時に保存した値に戻す
            If Not m_UpdateFlg Then HtsCommon.SetCalcData(beforeShinkokushoInputData, ShinkokushoInputData)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面終了時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' Because recalculations write straight into ShinkokushoInputData, setting this flag is
        ' all that is needed to keep them when the form closes.
        m_UpdateFlg = True
    End Sub
    Private Sub txtChukanShinkokuHojinzei_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtChukanShinkokuHojinzei.Validated, txtChukanShinkokuChihoHojinzei.Validated, txtHojinKakuteiToukiHasseiZeiHojinKampu.Validated, txtHojinKakuteiToukiHasseiZeiChihoHojinKampu.Validated
        Try
            If isSettingData = True Then Exit Sub


            ' The cast assumes each of the four handled controls is a JalnorexNumericEditor.
            Dim ee As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor = CType(sender, Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor)
            ' Modified is cleared after the recalculation, so leaving the field again without
            ' another edit does not repeat the gateway call.
            If ee.Modified Then
                Select Case ee.Name
                    ' The two final-filing Kampu editors go to CalcBeppyo; the two interim editors
                    ' fall through to CalcControl.
                    Case txtHojinKakuteiToukiHasseiZeiHojinKampu.Name, txtHojinKakuteiToukiHasseiZeiChihoHojinKampu.Name
                        '0522
                        CalcBeppyo()
                    Case Else
                        CalcControl()
                End Select
                ee.Modified = False
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("入力項目の検証時にエラーが発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' GetData must run first so the gateway sees the values on screen, including the edit that
    ''' triggered the call; SetData then shows every field the gateway changed.
    ''' </summary>
    Private Sub CalcBeppyo()
        Dim gw As New HtsB05x02CalcLogicGW
        Dim Ds As New DataSet
        GetData()
        Ds = gw.CalcBeppyo(UserContext, HtsCommon.ToDataSetShinkokushoData(ShinkokushoInputData))
        HtsCommon.SetCalcData(Ds, ShinkokushoInputData)
        SetData()

        Ds.Dispose()
        Ds = Nothing
        gw = Nothing
    End Sub

    ''' <summary>
    ''' Same round trip as CalcBeppyo, but through the gateway's CalcControl.
    ''' </summary>
    Private Sub CalcControl()
        Dim gw As New HtsB05x02CalcLogicGW
        Dim Ds As New DataSet
        GetData()
        Ds = gw.CalcControl(UserContext, HtsCommon.ToDataSetShinkokushoData(ShinkokushoInputData))
        HtsCommon.SetCalcData(Ds, ShinkokushoInputData)
        SetData()

        Ds.Dispose()
        Ds = Nothing
        gw = Nothing
    End Sub

    ''' <summary>
    ''' Writes the six row-0 amounts into their editors under the isSettingData guard.
    ''' </summary>
    Private Sub SetData()
        isSettingData = True
        With ShinkokushoInputData.HtsB05x02Data.M_HtsB05x02(0)
            '中間申告分
            Call HtsCommon.SetNValue(txtChukanShinkokuHojinzei, .NHojinChukanToukiHasseiZeiHojin)                                 '法人税額
            Call HtsCommon.SetNValue(txtChukanShinkokuChihoHojinzei, .NHojinChukanToukiHasseiZeiChihoHojin)                       '地方法人税額

            '確定申告分
            Call HtsCommon.SetNValue(txtHojinKakuteiToukiHasseiZeiHojinKampu, .NHojinKakuteiToukiHasseiZeiHojinKampu)             '法人税：所得金額に係る税額
            Call HtsCommon.SetNValue(txtHojinKakuteiToukiHasseiZeiHojin, .NHojinKakuteiToukiHasseiZeiHojin)                       '法人税：既に納めた中間納付額の合計額 
            Call HtsCommon.SetNValue(txtHojinKakuteiToukiHasseiZeiChihoHojinKampu, .NHojinKakuteiToukiHasseiZeiChihoHojinKampu) '地方法人税：所得金額に係る税額
            Call HtsCommon.SetNValue(txtHojinKakuteiToukiHasseiZeiChihoHojin, .NHojinKakuteiToukiHasseiZeiChihoHojin)             '地方法人税：既に納めた中間納付額の合計額 
        End With
        isSettingData = False
    End Sub

    ''' <summary>
    ''' Inverse of SetData over the same six fields, overwriting row 0 with whatever the editors
    ''' currently hold.
    ''' </summary>
    Private Sub GetData()
        With ShinkokushoInputData.HtsB05x02Data.M_HtsB05x02(0)
            .NHojinChukanToukiHasseiZeiHojin = HtsCommon.GetNValue(txtChukanShinkokuHojinzei)                                         '法人税額
            .NHojinChukanToukiHasseiZeiChihoHojin = HtsCommon.GetNValue(txtChukanShinkokuChihoHojinzei)                               '地方法人税額

            .NHojinKakuteiToukiHasseiZeiHojinKampu = HtsCommon.GetNValue(txtHojinKakuteiToukiHasseiZeiHojinKampu)                     '法人税：所得金額に係る税額
            .NHojinKakuteiToukiHasseiZeiHojin = HtsCommon.GetNValue(txtHojinKakuteiToukiHasseiZeiHojin)                               '法人税：既に納めた中間納付額の合計額 
            .NHojinKakuteiToukiHasseiZeiChihoHojinKampu = HtsCommon.GetNValue(txtHojinKakuteiToukiHasseiZeiChihoHojinKampu)           '地方法人税：所得金額に係る税額
            .NHojinKakuteiToukiHasseiZeiChihoHojin = HtsCommon.GetNValue(txtHojinKakuteiToukiHasseiZeiChihoHojin)                     '地方法人税：既に納めた中間納付額の合計額 
        End With
    End Sub


End Class

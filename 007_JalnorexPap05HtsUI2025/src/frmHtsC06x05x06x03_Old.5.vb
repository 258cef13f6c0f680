' This partial form class loads saved figures into the screen's input editors, checks paired
' from/to date editors and adjusts which controls are shown or enabled. QuoteBeppyo reads the
' first row of the B06x07, B06x24 and B06x24f1 tables. SetCboJigyoYoshikiKbn picks the combo index
' from the basic-info row and stores it in nowJigyoYoshikiKbn.editRow. SetVisible then uses that
' index as the row of the C06x05x06x03 table, so the combo must be set before visibility is
' decided. InitDateTimeEditor3 clears a date editor and picks its default era from the user
' context.
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.UI.UIUtil
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025

Partial Public Class frmHtsC06x05x06x03_Old
    Inherits frmHtsTreePageBase

    ''' <summary>
    ''' Holds the index chosen in cboJigyoYoshikiKbn. SetCboJigyoYoshikiKbn writes it and SetVisible
    ''' reads it as the row number of M_HtsC06x05x06x03.
    ''' </summary>
    Private Structure strJigyoYoshikiKbn
        Dim editRow As Integer
    End Structure

    ''' <summary>
    ''' IsSettingData is raised before the first editor is written and lowered only after the last
    ''' one.
    ''' </summary>
    Private Sub QuoteBeppyo()
        IsSettingData = True

        Dim drB06x07 As HtsB06x07Data.M_HtsB06x07Row
        Dim drB06x24 As HtsB06x24Data.M_HtsB06x24Row
        Dim drB06x24f1 As HtsB06x24f1Data.M_HtsB06x24f1Row

        ' Each table is read at index 0, so each needs at least one row, or the access throws.
        drB06x07 = Me.ShinkokushoInputData.HtsB06x07Data.M_HtsB06x07(0)
        drB06x24 = Me.ShinkokushoInputData.HtsB06x24Data.M_HtsB06x24(0)
        drB06x24f1 = Me.ShinkokushoInputData.HtsB06x24f1Data.M_HtsB06x24f1(0)

        ' An override value is copied only when its Kbn flag is True. IsOverWrite then receives
        ' that flag, so it is always True here. When the flag is False, the editor keeps whatever
        ' it already holds.
        If drB06x24.KeizokuKoyoshaKyuyoShikyuZokaRateKbn Then
            txtKeizokuKoyoshaKyuyoShikyuZokaRate.DBValue = drB06x24.NKeizokuKoyoshaKyuyoShikyuZokaRate
            Me.txtKeizokuKoyoshaKyuyoShikyuZokaRate.IsOverWrite = drB06x24.KeizokuKoyoshaKyuyoShikyuZokaRateKbn
        End If
        txtKokunaiKoyoshaKyuyoGaku.DBValue = drB06x24f1.NKoyoshaKokunaiKyuyoShiharaiGaku
        txtKyuyoShiharaiKinGaku.DBValue = drB06x24f1.NKoyoshaShiharaiGaku
        txtKoyoAnteiJoseiKingaku.DBValue = drB06x24f1.NKoyoshaKoyoAnteiJoseikinGaku
        txtHikakuJigyoNendoFrom.DBValue = drB06x24f1.NHikakuKoyoshaJigyoNendoFrom
        txtHikakuJigyoNendoTo.DBValue = drB06x24f1.NHikakuKoyoshaJigyoNendoTo
        txtHikakuKokunaiKyuyoShikyuGakuSoto.DBValue = drB06x24f1.NHikakuKoyoshaKokunaiKyuyoShiharaiGakuSoto
        txtHikakuKokunaiKyuyoShikyuGaku.DBValue = drB06x24f1.NHikakuKoyoshaKokunaiKyuyoShiharaiGaku
        txtHikakuKyuyoShiharaiKinGakuSoto.DBValue = drB06x24f1.NHikakuKoyoshaShiharaiGakuSoto
        txtHikakuKyuyoShiharaiKinGaku.DBValue = drB06x24f1.NHikakuKoyoshaShiharaiGaku
        txtHikakuKoyoAnteiJoseiKingakuSoto.DBValue = drB06x24f1.NHikakuKoyoshaKoyoJoseiGakuSoto
        txtHikakuKoyoAnteiJoseiKingaku.DBValue = drB06x24f1.NHikakuKoyoshaKoyoJoseiGaku
        txtHikakuJigyoTsukisuBunbo.DBValue = drB06x24f1.NHikakuKoyoshaZenJigyoTsuki
        If drB06x24f1.HikakuKoyoshaCalcKyuyoGakuKbn Then
            txtHikakuKoyoshaKyuyoGaku.DBValue = drB06x24f1.NHikakuKoyoshaCalcKyuyoGaku
            txtHikakuKoyoshaKyuyoGaku.IsOverWrite = drB06x24f1.HikakuKoyoshaCalcKyuyoGakuKbn
        End If
        If drB06x24f1.HikakuKoyoshaCalcChoseiKyuyoGakuKbn Then
            txtKeizokuKoyoshaHikakuKyuyoGaku.DBValue = drB06x24f1.NHikakuKoyoshaCalcChoseiKyuyoGaku
            txtKeizokuKoyoshaHikakuKyuyoGaku.IsOverWrite = drB06x24f1.HikakuKoyoshaCalcChoseiKyuyoGakuKbn
        End If

        ' Any TekiyoKbn2 value other than "2" copies the B06x07 figures. "2" clears them all to
        ' DBNull and also resets the overwrite marker, so no stale figure or override mark
        ' remains.
        If drB06x24.TekiyoKbn2 <> "2" Then
            txtTekiyoKoyoshaKyuyoShikyuGaku.DBValue = drB06x07.NTekiyoKoyoshaKyuyoShikyuGaku
            txtTekiyoKyuyoTashaShiharaiGaku.DBValue = drB06x07.NTekiyoKyuyoTashaShiharaiGaku
            txtTekiyoKoyoAnteiJoseiGaku.DBValue = drB06x07.NTekiyoKoyoAnteiJoseiGaku
            txtZenJigyoNendoJigyoNendoFrom.DBValue = drB06x07.NZenJigyoNendoJigyoNendoFrom
            txtZenJigyoNendoJigyoNendoTo.DBValue = drB06x07.NZenJigyoNendoJigyoNendoTo
            txtZenJigyoNendoKoyoshaKyuyoShikyuGaku.DBValue = drB06x07.NZenJigyoNendoKoyoshaKyuyoShikyuGaku
            txtZenJigyoNendoKyuyoTashaShiharaiGaku.DBValue = drB06x07.NZenJigyoNendoKyuyoTashaShiharaiGaku
            txtZenJigyoNendoKoyoAnteiJoseiGaku.DBValue = drB06x07.NZenJigyoNendoKoyoAnteiJoseiGaku
            ' Same pattern as above: the comparison wage is copied and marked as overwritten only
            ' when its Kbn flag is set.
            If drB06x07.ZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGakuKbn Then
                txtZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGaku.DBValue = drB06x07.NZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGaku
                txtZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGaku.IsOverWrite = drB06x07.ZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGakuKbn
            End If
            txtTokuteiKikanJigyoNendoFrom.DBValue = drB06x07.NTokuteiKikanJigyoNendoFrom
            txtTokuteiKikanJigyoNendoTo.DBValue = drB06x07.NTokuteiKikanJigyoNendoTo
            txtTokuteiKoyoshaKyuyoShikyuGaku.DBValue = drB06x07.NTokuteiKoyoshaKyuyoShikyuGaku
            txtTokuteiKyuyoTashaShiharaiGaku.DBValue = drB06x07.NTokuteiKyuyoTashaShiharaiGaku
            txtTokuteiKoyoAnteiJoseiGaku.DBValue = drB06x07.NTokuteiKoyoAnteiJoseiGaku
            txtTokuteiKikanJigyoNendoTsukisuBunbo.DBValue = drB06x07.NTokuteiKikanJigyoNendoTsukisu
        Else
            txtTekiyoKoyoshaKyuyoShikyuGaku.DBValue = DBNull.Value
            txtTekiyoKyuyoTashaShiharaiGaku.DBValue = DBNull.Value
            txtTekiyoKoyoAnteiJoseiGaku.DBValue = DBNull.Value
            txtZenJigyoNendoJigyoNendoFrom.DBValue = DBNull.Value
            txtZenJigyoNendoJigyoNendoTo.DBValue = DBNull.Value
            txtZenJigyoNendoKoyoshaKyuyoShikyuGaku.DBValue = DBNull.Value
            txtZenJigyoNendoKyuyoTashaShiharaiGaku.DBValue = DBNull.Value
            txtZenJigyoNendoKoyoAnteiJoseiGaku.DBValue = DBNull.Value
            txtZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGaku.DBValue = DBNull.Value
            Me.txtZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGaku.IsOverWrite = False
            txtTokuteiKikanJigyoNendoFrom.DBValue = DBNull.Value
            txtTokuteiKikanJigyoNendoTo.DBValue = DBNull.Value
            txtTokuteiKoyoshaKyuyoShikyuGaku.DBValue = DBNull.Value
            txtTokuteiKyuyoTashaShiharaiGaku.DBValue = DBNull.Value
            txtTokuteiKoyoAnteiJoseiGaku.DBValue = DBNull.Value
            txtTokuteiKikanJigyoNendoTsukisuBunbo.DBValue = DBNull.Value
        End If
        IsSettingData = False
    End Sub

    ''' <summary>
    ''' Returns True and stops at the first failing rule. The rules are: From empty while To is
    ''' filled, To empty while From is filled, or To earlier than From. The offending editor (both,
    ''' for a reversed range) gets SetError, the "Hts_Err_Date" message is shown, and focus moves to
    ''' the editor to fix. If no rule fires, the function ends without Return, so VB yields False.
    ''' Example: From filled and To empty fails the second rule, so To is marked and True is
    ''' returned.
    ''' </summary>
    Private Function DateErrorCheck(ByVal fromDate As JalnorexDateTimeEditor3, ByVal toDate As JalnorexDateTimeEditor3) As Boolean
        If fromDate.DBValue Is DBNull.Value AndAlso Not toDate.DBValue Is DBNull.Value Then
            fromDate.SetError()
            ShowMessage(UserContext, "Hts_Err_Date", "", "", "", "", "", "")
            fromDate.Focus()
            Return True
        End If
        If toDate.DBValue Is DBNull.Value AndAlso Not fromDate.DBValue Is DBNull.Value Then
            toDate.SetError()
            ShowMessage(UserContext, "Hts_Err_Date", "", "", "", "", "", "")
            toDate.Focus()
            Return True
        End If
        ' This comparison is reached when both editors are filled or both are empty.
        If toDate.Value < fromDate.Value Then
            fromDate.SetError()
            toDate.SetError()
            ShowMessage(UserContext, "Hts_Err_Date", "", "", "", "", "", "")
            fromDate.Focus()
            Return True
        End If
    End Function

    Private Sub SetVisible()
        Dim drTarget As HtsC06x05x06x03Data.M_HtsC06x05x06x03Row
        Dim drBase As HtsB06x07Data.M_HtsB06x07Row

        drTarget = ShinkokushoInputData.HtsC06x05x06x03Data.M_HtsC06x05x06x03.Item(nowJigyoYoshikiKbn.editRow)
        drBase = ShinkokushoInputData.HtsB06x07Data.M_HtsB06x07(0)

        ' AndAlso binds tighter than OrElse, so this reads (capital ≥ 1,000,000,000 AndAlso
        ' employees ≥ 1,000) OrElse employees > 2,000. Capital 1,000,000,000 with 1,500 employees
        ' shows the box. Capital 500,000,000 with 2,500 employees also shows it. Capital
        ' 999,999,999 with 1,500 employees hides it.
        If Not 1000000000 > drTarget.KimatsuShihonkinGaku AndAlso Not 1000 > drBase.KimatsujugyoinSu OrElse Not 2000 >= drBase.KimatsujugyoinSu Then
            chkMultiStakeHolderKbn.Visible = True
        Else
            ' Hiding the box also unchecks it, so a hidden box never stays checked.
            chkMultiStakeHolderKbn.Visible = False
            chkMultiStakeHolderKbn.Checked = False
        End If

    End Sub

    ''' <summary>
    ''' Acts only when isHojinKojinRendoKbn is False. It enables the capital editor in Normal state
    ''' and gives it a grouped number pattern. When the flag is True, the editor is left as it is.
    ''' </summary>
    Private Sub SetIsHojinKojinRendoKbn()
        If Me.isHojinKojinRendoKbn = False Then
            ' 法人個人連動区分　がFalseの場合
            SetEnable(Me.txtKimatsuShihonkinGaku, True, TextState.Normal)
            ' The same pattern is applied both to the display format and to the edit format.
            Me.txtKimatsuShihonkinGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
            Me.txtKimatsuShihonkinGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        End If
    End Sub

    Private Sub SetCboJigyoYoshikiKbn()
        Dim dr As HtsBasicInfoData.M_HtsBasicInfoRow

        dr = ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0)
        ' "0" is tested first, so it wins even when DenkiKyokyuGyoKbn is True. Both hidden cases
        ' fix the index (0 or 1). Otherwise the combo keeps its visibility and is reset to index
        ' 0.
        If dr.JigyoYoshikiKbn.Equals("0") Then
            lblJigyoYoshikiKbn.Visible = False
            cboJigyoYoshikiKbn.Visible = False
            cboJigyoYoshikiKbn.SelectedIndex = 0
        ElseIf dr.DenkiKyokyuGyoKbn = True Then
            lblJigyoYoshikiKbn.Visible = False
            cboJigyoYoshikiKbn.Visible = False
            cboJigyoYoshikiKbn.SelectedIndex = 1
        Else
            cboJigyoYoshikiKbn.SelectedIndex = 0
        End If
        dr = Nothing
        ' The chosen index becomes the row that SetVisible reads, so this must run before
        ' SetVisible.
        nowJigyoYoshikiKbn.editRow = Me.cboJigyoYoshikiKbn.SelectedIndex
    End Sub

    ''' <summary>
    ''' Clears the value, then sets the era combo text. With no UserContext, or with EraSetting off,
    ''' the last entry of the era collection is used.
    ''' </summary>
    Private Sub InitDateTimeEditor3(ByVal dateTimeEditor3 As JalnorexDateTimeEditor3)
        Dim mDateUtil As New DateUtil
        dateTimeEditor3.DBValue = DBNull.Value
        With dateTimeEditor3
            ' OrElse stops before EraSetting and UserContext.Komonsaki are touched when
            ' UserContext is Nothing.
            If UserContext Is Nothing OrElse Not .EraSetting Then
                .cmbEra.Text = mDateUtil.JapaneseEraInfoCollectionInfo(mDateUtil.JapaneseEraInfoCollectionCount - 1).Name
            Else
                ' FromJigyoNendo and ToJigyoNendo convert the client's fiscal-year date to its
                ' era. Any other DefaultEra falls back to the last era in the collection.
                Select Case .DefaultEra
                    Case JalnorexDateTimeEditor3.DefaultEraSetting.FromJigyoNendo
                        .cmbEra.Text = mDateUtil.ToJapaneseEra(UserContext.Komonsaki.FromJigyoNendo).Era
                    Case JalnorexDateTimeEditor3.DefaultEraSetting.ToJigyoNendo
                        .cmbEra.Text = mDateUtil.ToJapaneseEra(UserContext.Komonsaki.ToJigyoNendo).Era
                    Case Else
                        .cmbEra.Text = mDateUtil.JapaneseEraInfoCollectionInfo(mDateUtil.JapaneseEraInfoCollectionCount - 1).Name
                End Select
            End If
        End With
    End Sub
End Class

' Fills the payment list screen from the first record of NoufuListData.M_HtsNoufuList. Each field
' goes to its control through HtsCommon.SetNValue. Amount fields first go through
' DecimalUtil.CutDecimal with the form's MaxValue and MinValue, while the N-prefixed fields are
' written as they are. The one flag field is assigned straight to a check box. Any records after
' index 0 are not read.
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Hts.Data2025

Partial Public Class frmHtsNoufuList
    Inherits frmHtsNoufuListTreePageBase

#Region "コンポーネントデザイナーで必要です。"

#End Region

#Region "共通メソッド"
    ''' <summary>
    ''' 納付一覧表を画面上に表示を行います。
    ''' </summary>
    Private Sub SetHtsNoufuList()
        ' データが無い場合は処理を終了する。
        If NoufuListData.M_HtsNoufuList.Count = 0 Then
            ' With an empty list every control keeps its previous content, and the guard also
            ' keeps the later reads of index 0 from going out of range.
            Exit Sub
        End If

        ' データのセット
        HtsCommon.SetNValue(txtRangai, NoufuListData.M_HtsNoufuList(0).NRangaiNofu)
        ' From here on, each numeric total gets the same MaxValue and MinValue bounds before
        ' display, unlike the N-prefixed value on the previous line.
        HtsCommon.SetNValue(txtGokei3_1, DecimalUtil.CutDecimal(NoufuListData.M_HtsNoufuList(0).ShinkokuNofuTotalUp, MaxValue, MinValue))
        HtsCommon.SetNValue(txtGokei5_1, DecimalUtil.CutDecimal(NoufuListData.M_HtsNoufuList(0).SashihikiNofuTotalUp, MaxValue, MinValue))
        HtsCommon.SetNValue(txtGokei1, DecimalUtil.CutDecimal(NoufuListData.M_HtsNoufuList(0).NenzeiTotal, MaxValue, MinValue))
        HtsCommon.SetNValue(txtGokei2, DecimalUtil.CutDecimal(NoufuListData.M_HtsNoufuList(0).YoteichukanNofuTotal, MaxValue, MinValue))
        HtsCommon.SetNValue(txtGokei4, DecimalUtil.CutDecimal(NoufuListData.M_HtsNoufuList(0).MikomiNofuTotal, MaxValue, MinValue))
        HtsCommon.SetNValue(txtGokei6, DecimalUtil.CutDecimal(NoufuListData.M_HtsNoufuList(0).RaikiyoteiNofuTotal, MaxValue, MinValue))
        ' The deadline field is not passed through CutDecimal, the same as the other N-prefixed
        ' fields.
        HtsCommon.SetNValue(txtKakuteiShinkokuNofuKigen, NoufuListData.M_HtsNoufuList(0).NKakuteishinkokuNofukigen)
        ' Each Up and Down pair of the same total goes to its _1 and _2 box, so the source of each
        ' box must stay matched when either one changes.
        HtsCommon.SetNValue(txtGokei3_2, DecimalUtil.CutDecimal(NoufuListData.M_HtsNoufuList(0).ShinkokuNofuTotalDown, MaxValue, MinValue))
        HtsCommon.SetNValue(txtGokei5_2, DecimalUtil.CutDecimal(NoufuListData.M_HtsNoufuList(0).SashihikiNofuTotalDown, MaxValue, MinValue))
        HtsCommon.SetNValue(txtRaikiYoteiShinkokuNofuKigen, NoufuListData.M_HtsNoufuList(0).NRaikiYoteishinkokuNofukigen)
        HtsCommon.SetNValue(txtShohizeiKigen, NoufuListData.M_HtsNoufuList(0).NRaikiYoteishinkokuNofukigenShohizei)
        HtsCommon.SetNValue(txtNofuKaisu12, DecimalUtil.CutDecimal(NoufuListData.M_HtsNoufuList(0).ShohizeiNofu12, MaxValue, MinValue))
        HtsCommon.SetNValue(txtNofuKaisu4, DecimalUtil.CutDecimal(NoufuListData.M_HtsNoufuList(0).ShohizeiNofu4, MaxValue, MinValue))
        HtsCommon.SetNValue(txtNofuKaisu2, DecimalUtil.CutDecimal(NoufuListData.M_HtsNoufuList(0).ShohizeiNofu2, MaxValue, MinValue))
        ' The flag is assigned to Checked directly rather than through SetNValue. The cast
        ' succeeds only while JalnorexCheckEditor is an UltraCheckEditor.
        CType(chkNofuKaisu2OptionalKbn, Infragistics.Win.UltraWinEditors.UltraCheckEditor).Checked = NoufuListData.M_HtsNoufuList(0).ShohizeiNofu2OptionalKbn
        ' The optional amount is written whether or not the flag above is set.
        HtsCommon.SetNValue(txtNofuKaisu2Optional, DecimalUtil.CutDecimal(NoufuListData.M_HtsNoufuList(0).ShohizeiNofu2Optional, MaxValue, MinValue))
        ' The subtotals repeat the totals' pattern, with the same Up and Down split for the 3 and
        ' 5 boxes.
        HtsCommon.SetNValue(txtShokei3_1, DecimalUtil.CutDecimal(NoufuListData.M_HtsNoufuList(0).ShinkokuNofuShokeiUp, MaxValue, MinValue))
        HtsCommon.SetNValue(txtShokei5_1, DecimalUtil.CutDecimal(NoufuListData.M_HtsNoufuList(0).SashihikiNofuShokeiUp, MaxValue, MinValue))
        HtsCommon.SetNValue(txtShokei1, DecimalUtil.CutDecimal(NoufuListData.M_HtsNoufuList(0).NenzeiShokei, MaxValue, MinValue))
        HtsCommon.SetNValue(txtShokei2, DecimalUtil.CutDecimal(NoufuListData.M_HtsNoufuList(0).YoteiChukanNofuShokei, MaxValue, MinValue))
        HtsCommon.SetNValue(txtShokei4, DecimalUtil.CutDecimal(NoufuListData.M_HtsNoufuList(0).MikomiNofuShokei, MaxValue, MinValue))
        HtsCommon.SetNValue(txtShokei6, DecimalUtil.CutDecimal(NoufuListData.M_HtsNoufuList(0).RaikiyoteiNofuShokei, MaxValue, MinValue))
        HtsCommon.SetNValue(txtShokei3_2, DecimalUtil.CutDecimal(NoufuListData.M_HtsNoufuList(0).ShinkokuNofuShokeiDown, MaxValue, MinValue))
        HtsCommon.SetNValue(txtShokei5_2, DecimalUtil.CutDecimal(NoufuListData.M_HtsNoufuList(0).SashihikiNofuShokeiDown, MaxValue, MinValue))
        ' The item-tax value goes into txtSpace without bounds, as the last assignment.
        HtsCommon.SetNValue(txtSpace, NoufuListData.M_HtsNoufuList(0).NMeisaiZeimoku)
    End Sub

#End Region
End Class

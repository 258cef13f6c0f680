' Copies the values on one tax-credit carryover form from its input controls into the first row of
' the form's data, so that the row holds what the user has entered. GetData is the entry point and
' returns without doing anything while IsSettingData is set. Otherwise it hands off to
' GetDataFuhyo, which assigns every field of MyData(0) from the matching control through
' HtsCommon.GetNValue. For a few controls it also records their IsOverWrite state. When the call
' comes from a page save, CheckBlankJigyoNendo runs on the row once all the fields have been
' copied.
Imports Jalnorex.Pap05.Framework.Core
Imports Jalnorex.Pap05.Framework.Dao.Attribute
Imports Jalnorex.Pap05.Framework.Dao.Enums
Imports Jalnorex.Pap05.Framework.Exceptions
Imports Jalnorex.Pap05.Framework.Extensions
Imports Jalnorex.Pap05.Framework.ServiceGateway
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025

Partial Public Class frmHtsB06x06f
    Inherits frmHtsTreePageBase

#Region "Function"
    ''' <summary>
    ''' Pulls the screen values into the data row. Pass True for isPageSave only on the save path,
    ''' so that the blank-period check also runs. For example, GetData(True) leads to
    ''' GetDataFuhyo(True), which copies every field and then calls CheckBlankJigyoNendo. A plain
    ''' GetData() defaults to False and stops after the copy.
    ''' </summary>
    Private Sub GetData(Optional isPageSave As Boolean = False)

        ' While IsSettingData is true, the controls are not read back, so no field of MyData(0)
        ' changes during that state. Any control change made then leaves the row as it was.
        If IsSettingData Then Return

        ' The flag is forwarded unchanged, so the save-time check depends only on the caller's
        ' argument.
        GetDataFuhyo(isPageSave)

    End Sub
#Region "不評"
    ''' <summary>
    ''' Writes one field of MyData(0) for each control below, in a fixed order. The method does no
    ''' arithmetic or validation of its own beyond the optional blank-period check at the end. Each
    ''' numeric field receives whatever HtsCommon.GetNValue returns for its control.
    ''' </summary>
    Private Sub GetDataFuhyo(Optional isPageSave As Boolean = False)
        ' Only the row at index 0 is written. All assignments go through this one reference, so
        ' they land on the same row.
        Dim drMain = MyData(0)
        ' The ChushoKikaiShutoku group has only the two ChokaKoseigaku amounts on this form, with
        ' no JigyonendoFrom/To or TokiKojoKanogaku fields.
        drMain.NChushoKikaiShutokuChokaKoseigaku1 = HtsCommon.GetNValue(txtChushoKikaiShutokuChokaKoseigaku1)
        drMain.NChushoKikaiShutokuChokaKoseigaku2 = HtsCommon.GetNValue(txtChushoKikaiShutokuChokaKoseigaku2)
        ' The OkinawaKikaishutoku block repeats the same four fields for slots 1 to 4:
        ' JigyonendoFrom, JigyonendoTo, TokiKojoKanogaku and ChokaKoseigaku. Slot n of each field
        ' reads the control ending in the same digit n.
        drMain.NOkinawaKikaishutokuJigyonendoFrom1 = HtsCommon.GetNValue(txtOkinawaKikaishutokuJigyonendoFrom1)
        drMain.NOkinawaKikaishutokuJigyonendoTo1 = HtsCommon.GetNValue(txtOkinawaKikaishutokuJigyonendoTo1)
        drMain.NOkinawaKikaishutokuTokiKojoKanogaku1 = HtsCommon.GetNValue(txtOkinawaKikaishutokuTokiKojoKanogaku1)
        drMain.NOkinawaKikaishutokuChokaKoseigaku1 = HtsCommon.GetNValue(txtOkinawaKikaishutokuChokaKoseigaku1)
        drMain.NOkinawaKikaishutokuJigyonendoFrom2 = HtsCommon.GetNValue(txtOkinawaKikaishutokuJigyonendoFrom2)
        drMain.NOkinawaKikaishutokuJigyonendoTo2 = HtsCommon.GetNValue(txtOkinawaKikaishutokuJigyonendoTo2)
        drMain.NOkinawaKikaishutokuTokiKojoKanogaku2 = HtsCommon.GetNValue(txtOkinawaKikaishutokuTokiKojoKanogaku2)
        drMain.NOkinawaKikaishutokuChokaKoseigaku2 = HtsCommon.GetNValue(txtOkinawaKikaishutokuChokaKoseigaku2)
        drMain.NOkinawaKikaishutokuJigyonendoFrom3 = HtsCommon.GetNValue(txtOkinawaKikaishutokuJigyonendoFrom3)
        drMain.NOkinawaKikaishutokuJigyonendoTo3 = HtsCommon.GetNValue(txtOkinawaKikaishutokuJigyonendoTo3)
        drMain.NOkinawaKikaishutokuTokiKojoKanogaku3 = HtsCommon.GetNValue(txtOkinawaKikaishutokuTokiKojoKanogaku3)
        drMain.NOkinawaKikaishutokuChokaKoseigaku3 = HtsCommon.GetNValue(txtOkinawaKikaishutokuChokaKoseigaku3)
        drMain.NOkinawaKikaishutokuJigyonendoFrom4 = HtsCommon.GetNValue(txtOkinawaKikaishutokuJigyonendoFrom4)
        drMain.NOkinawaKikaishutokuJigyonendoTo4 = HtsCommon.GetNValue(txtOkinawaKikaishutokuJigyonendoTo4)
        drMain.NOkinawaKikaishutokuTokiKojoKanogaku4 = HtsCommon.GetNValue(txtOkinawaKikaishutokuTokiKojoKanogaku4)
        drMain.NOkinawaKikaishutokuChokaKoseigaku4 = HtsCommon.GetNValue(txtOkinawaKikaishutokuChokaKoseigaku4)
        ' The ChushoTokuteiKeieiKojo group has two slots. Here, most values are stored together
        ' with a Kbn field taken from the control's IsOverWrite, so the row keeps both the number
        ' and whether that control is in its overwrite state.
        drMain.NChushoTokuteiKeieiKojoJigyonendoFrom1 = HtsCommon.GetNValue(txtChushoTokuteiKeieiKojoJigyonendoFrom1)
        ' The Kbn assignment is placed right after the value it belongs to. Keep each value and
        ' its Kbn in pairs if controls in this group are added or renamed.
        drMain.NChushoTokuteiKeieiKojoJigyonendoFrom1Kbn = txtChushoTokuteiKeieiKojoJigyonendoFrom1.IsOverWrite
        drMain.NChushoTokuteiKeieiKojoJigyonendoTo1 = HtsCommon.GetNValue(txtChushoTokuteiKeieiKojoJigyonendoTo1)
        drMain.NChushoTokuteiKeieiKojoJigyonendoTo1Kbn = txtChushoTokuteiKeieiKojoJigyonendoTo1.IsOverWrite
        drMain.NChushoTokuteiKeieiKojoTokiKojoKanogaku1 = HtsCommon.GetNValue(txtChushoTokuteiKeieiKojoTokiKojoKanogaku1)
        drMain.NChushoTokuteiKeieiKojoTokiKojoKanogaku1Kbn = txtChushoTokuteiKeieiKojoTokiKojoKanogaku1.IsOverWrite
        ' This ChokaKoseigaku1 amount is copied without a Kbn field, unlike the From, To and
        ' TokiKojoKanogaku values of the same slot.
        drMain.NChushoTokuteiKeieiKojoChokaKoseigaku1 = HtsCommon.GetNValue(txtChushoTokuteiKeieiKojoChokaKoseigaku1)
        drMain.NChushoTokuteiKeieiKojoJigyonendoFrom2 = HtsCommon.GetNValue(txtChushoTokuteiKeieiKojoJigyonendoFrom2)
        drMain.NChushoTokuteiKeieiKojoJigyonendoFrom2Kbn = txtChushoTokuteiKeieiKojoJigyonendoFrom2.IsOverWrite
        drMain.NChushoTokuteiKeieiKojoJigyonendoTo2 = HtsCommon.GetNValue(txtChushoTokuteiKeieiKojoJigyonendoTo2)
        drMain.NChushoTokuteiKeieiKojoJigyonendoTo2Kbn = txtChushoTokuteiKeieiKojoJigyonendoTo2.IsOverWrite
        drMain.NChushoTokuteiKeieiKojoTokiKojoKanogaku2 = HtsCommon.GetNValue(txtChushoTokuteiKeieiKojoTokiKojoKanogaku2)
        drMain.NChushoTokuteiKeieiKojoTokiKojoKanogaku2Kbn = txtChushoTokuteiKeieiKojoTokiKojoKanogaku2.IsOverWrite
        ' Slot 2's amount uses the TokiChokaKoseigaku name on both the field and the control, and
        ' like slot 1's amount it gets no Kbn entry.
        drMain.NChushoTokuteiKeieiKojoTokiChokaKoseigaku2 = HtsCommon.GetNValue(txtChushoTokuteiKeieiKojoTokiChokaKoseigaku2)
        ' The KyuyoUpKojo block has ten slots. Each slot has JigyonendoFrom, JigyonendoTo and
        ' Kanogaku, and slots 2 to 10 add ChokaKoseigaku.
        drMain.NKyuyoUpKojoJigyonendoFrom1 = HtsCommon.GetNValue(txtKyuyoUpKojoJigyonendoFrom1)
        drMain.NKyuyoUpKojoJigyonendoTo1 = HtsCommon.GetNValue(txtKyuyoUpKojoJigyonendoTo1)
        ' Slot 1's Kanogaku is read from the control SalaryIncreaseDeductibleAmount1 rather than
        ' from a txt-prefixed control, and this slot has no ChokaKoseigaku field.
        drMain.NKyuyoUpKojoKanogaku1 = HtsCommon.GetNValue(SalaryIncreaseDeductibleAmount1)
        drMain.NKyuyoUpKojoJigyonendoFrom2 = HtsCommon.GetNValue(txtKyuyoUpKojoJigyonendoFrom2)
        drMain.NKyuyoUpKojoJigyonendoTo2 = HtsCommon.GetNValue(txtKyuyoUpKojoJigyonendoTo2)
        drMain.NKyuyoUpKojoKanogaku2 = HtsCommon.GetNValue(txtKyuyoUpKojoKanogaku2)
        drMain.NKyuyoUpKojoChokaKoseigaku2 = HtsCommon.GetNValue(txtKyuyoUpKojoChokaKoseigaku2)
        drMain.NKyuyoUpKojoJigyonendoFrom3 = HtsCommon.GetNValue(txtKyuyoUpKojoJigyonendoFrom3)
        drMain.NKyuyoUpKojoJigyonendoTo3 = HtsCommon.GetNValue(txtKyuyoUpKojoJigyonendoTo3)
        drMain.NKyuyoUpKojoKanogaku3 = HtsCommon.GetNValue(txtKyuyoUpKojoKanogaku3)
        drMain.NKyuyoUpKojoChokaKoseigaku3 = HtsCommon.GetNValue(txtKyuyoUpKojoChokaKoseigaku3)
        drMain.NKyuyoUpKojoJigyonendoFrom4 = HtsCommon.GetNValue(txtKyuyoUpKojoJigyonendoFrom4)
        drMain.NKyuyoUpKojoJigyonendoTo4 = HtsCommon.GetNValue(txtKyuyoUpKojoJigyonendoTo4)
        drMain.NKyuyoUpKojoKanogaku4 = HtsCommon.GetNValue(txtKyuyoUpKojoKanogaku4)
        drMain.NKyuyoUpKojoChokaKoseigaku4 = HtsCommon.GetNValue(txtKyuyoUpKojoChokaKoseigaku4)
        drMain.NKyuyoUpKojoJigyonendoFrom5 = HtsCommon.GetNValue(txtKyuyoUpKojoJigyonendoFrom5)
        drMain.NKyuyoUpKojoJigyonendoTo5 = HtsCommon.GetNValue(txtKyuyoUpKojoJigyonendoTo5)
        drMain.NKyuyoUpKojoKanogaku5 = HtsCommon.GetNValue(txtKyuyoUpKojoKanogaku5)
        drMain.NKyuyoUpKojoChokaKoseigaku5 = HtsCommon.GetNValue(txtKyuyoUpKojoChokaKoseigaku5)
        drMain.NKyuyoUpKojoJigyonendoFrom6 = HtsCommon.GetNValue(txtKyuyoUpKojoJigyonendoFrom6)
        drMain.NKyuyoUpKojoJigyonendoTo6 = HtsCommon.GetNValue(txtKyuyoUpKojoJigyonendoTo6)
        drMain.NKyuyoUpKojoKanogaku6 = HtsCommon.GetNValue(txtKyuyoUpKojoKanogaku6)
        drMain.NKyuyoUpKojoChokaKoseigaku6 = HtsCommon.GetNValue(txtKyuyoUpKojoChokaKoseigaku6)
        drMain.NKyuyoUpKojoJigyonendoFrom7 = HtsCommon.GetNValue(txtKyuyoUpKojoJigyonendoFrom7)
        drMain.NKyuyoUpKojoJigyonendoTo7 = HtsCommon.GetNValue(txtKyuyoUpKojoJigyonendoTo7)
        drMain.NKyuyoUpKojoKanogaku7 = HtsCommon.GetNValue(txtKyuyoUpKojoKanogaku7)
        drMain.NKyuyoUpKojoChokaKoseigaku7 = HtsCommon.GetNValue(txtKyuyoUpKojoChokaKoseigaku7)
        drMain.NKyuyoUpKojoJigyonendoFrom8 = HtsCommon.GetNValue(txtKyuyoUpKojoJigyonendoFrom8)
        drMain.NKyuyoUpKojoJigyonendoTo8 = HtsCommon.GetNValue(txtKyuyoUpKojoJigyonendoTo8)
        drMain.NKyuyoUpKojoKanogaku8 = HtsCommon.GetNValue(txtKyuyoUpKojoKanogaku8)
        drMain.NKyuyoUpKojoChokaKoseigaku8 = HtsCommon.GetNValue(txtKyuyoUpKojoChokaKoseigaku8)
        drMain.NKyuyoUpKojoJigyonendoFrom9 = HtsCommon.GetNValue(txtKyuyoUpKojoJigyonendoFrom9)
        drMain.NKyuyoUpKojoJigyonendoTo9 = HtsCommon.GetNValue(txtKyuyoUpKojoJigyonendoTo9)
        drMain.NKyuyoUpKojoKanogaku9 = HtsCommon.GetNValue(txtKyuyoUpKojoKanogaku9)
        drMain.NKyuyoUpKojoChokaKoseigaku9 = HtsCommon.GetNValue(txtKyuyoUpKojoChokaKoseigaku9)
        drMain.NKyuyoUpKojoJigyonendoFrom10 = HtsCommon.GetNValue(txtKyuyoUpKojoJigyonendoFrom10)
        drMain.NKyuyoUpKojoJigyonendoTo10 = HtsCommon.GetNValue(txtKyuyoUpKojoJigyonendoTo10)
        drMain.NKyuyoUpKojoKanogaku10 = HtsCommon.GetNValue(txtKyuyoUpKojoKanogaku10)
        drMain.NKyuyoUpKojoChokaKoseigaku10 = HtsCommon.GetNValue(txtKyuyoUpKojoChokaKoseigaku10)
        ' The two ZenkiKei totals are read from their own controls like any other field. Nothing
        ' here adds up the ten slots above, so the row holds whatever those controls show.
        drMain.NKyuyoUpKojoKanogakuZenkiKei = HtsCommon.GetNValue(txtKyuyoUpKojoKanogakuZenkiKei)
        drMain.NKyuyoChokaKoseigakuZenkiKei = HtsCommon.GetNValue(txtKyuyoChokaKoseigakuZenkiKei)
        ' The SangyoKyosoryokuHandotai block has three slots of From, To, KojoKanogaku and
        ' ChokaKoseigaku, followed by its own pair of ZenkiKei totals.
        drMain.NSangyoKyosoryokuHandotaiJigyonendoFrom1 = HtsCommon.GetNValue(txtSangyoKyosoryokuHandotaiJigyonendoFrom1)
        drMain.NSangyoKyosoryokuHandotaiJigyonendoTo1 = HtsCommon.GetNValue(txtSangyoKyosoryokuHandotaiJigyonendoTo1)
        drMain.NSangyoKyosoryokuHandotaiKojoKanogaku1 = HtsCommon.GetNValue(txtSangyoKyosoryokuHandotaiKojoKanogaku1)
        drMain.NSangyoKyosoryokuHandotaiChokaKoseigaku1 = HtsCommon.GetNValue(txtSangyoKyosoryokuHandotaiChokaKoseigaku1)
        drMain.NSangyoKyosoryokuHandotaiJigyonendoFrom2 = HtsCommon.GetNValue(txtSangyoKyosoryokuHandotaiJigyonendoFrom2)
        drMain.NSangyoKyosoryokuHandotaiJigyonendoTo2 = HtsCommon.GetNValue(txtSangyoKyosoryokuHandotaiJigyonendoTo2)
        drMain.NSangyoKyosoryokuHandotaiKojoKanogaku2 = HtsCommon.GetNValue(txtSangyoKyosoryokuHandotaiKojoKanogaku2)
        drMain.NSangyoKyosoryokuHandotaiChokaKoseigaku2 = HtsCommon.GetNValue(txtSangyoKyosoryokuHandotaiChokaKoseigaku2)
        drMain.NSangyoKyosoryokuHandotaiJigyonendoFrom3 = HtsCommon.GetNValue(txtSangyoKyosoryokuHandotaiJigyonendoFrom3)
        drMain.NSangyoKyosoryokuHandotaiJigyonendoTo3 = HtsCommon.GetNValue(txtSangyoKyosoryokuHandotaiJigyonendoTo3)
        drMain.NSangyoKyosoryokuHandotaiKojoKanogaku3 = HtsCommon.GetNValue(txtSangyoKyosoryokuHandotaiKojoKanogaku3)
        drMain.NSangyoKyosoryokuHandotaiChokaKoseigaku3 = HtsCommon.GetNValue(txtSangyoKyosoryokuHandotaiChokaKoseigaku3)
        ' As with the KyuyoUpKojo totals, these ZenkiKei values come straight from controls and
        ' are not derived from slots 1 to 3.
        drMain.NSangyoKyosoryokuHandotaiKojoKanogakuZenkiKei = HtsCommon.GetNValue(txtSangyoKyosoryokuHandotaiKojoKanogakuZenkiKei)
        drMain.NSangyoKyosoryokuHandotaiChokaKoseigakuZenkiKei = HtsCommon.GetNValue(txtSangyoKyosoryokuHandotaiChokaKoseigakuZenkiKei)
        ' The SangyoKyosoryokuTokutei block has the same layout as the Handotai block but with
        ' four slots, followed by its ZenkiKei pair.
        drMain.NSangyoKyosoryokuTokuteiJigyonendoFrom1 = HtsCommon.GetNValue(txtSangyoKyosoryokuTokuteiJigyonendoFrom1)
        drMain.NSangyoKyosoryokuTokuteiJigyonendoTo1 = HtsCommon.GetNValue(txtSangyoKyosoryokuTokuteiJigyonendoTo1)
        drMain.NSangyoKyosoryokuTokuteiKojoKanogaku1 = HtsCommon.GetNValue(txtSangyoKyosoryokuTokuteiKojoKanogaku1)
        drMain.NSangyoKyosoryokuTokuteiChokaKoseigaku1 = HtsCommon.GetNValue(txtSangyoKyosoryokuTokuteiChokaKoseigaku1)
        drMain.NSangyoKyosoryokuTokuteiJigyonendoFrom2 = HtsCommon.GetNValue(txtSangyoKyosoryokuTokuteiJigyonendoFrom2)
        drMain.NSangyoKyosoryokuTokuteiJigyonendoTo2 = HtsCommon.GetNValue(txtSangyoKyosoryokuTokuteiJigyonendoTo2)
        drMain.NSangyoKyosoryokuTokuteiKojoKanogaku2 = HtsCommon.GetNValue(txtSangyoKyosoryokuTokuteiKojoKanogaku2)
        drMain.NSangyoKyosoryokuTokuteiChokaKoseigaku2 = HtsCommon.GetNValue(txtSangyoKyosoryokuTokuteiChokaKoseigaku2)
        drMain.NSangyoKyosoryokuTokuteiJigyonendoFrom3 = HtsCommon.GetNValue(txtSangyoKyosoryokuTokuteiJigyonendoFrom3)
        drMain.NSangyoKyosoryokuTokuteiJigyonendoTo3 = HtsCommon.GetNValue(txtSangyoKyosoryokuTokuteiJigyonendoTo3)
        drMain.NSangyoKyosoryokuTokuteiKojoKanogaku3 = HtsCommon.GetNValue(txtSangyoKyosoryokuTokuteiKojoKanogaku3)
        drMain.NSangyoKyosoryokuTokuteiChokaKoseigaku3 = HtsCommon.GetNValue(txtSangyoKyosoryokuTokuteiChokaKoseigaku3)
        drMain.NSangyoKyosoryokuTokuteiJigyonendoFrom4 = HtsCommon.GetNValue(txtSangyoKyosoryokuTokuteiJigyonendoFrom4)
        drMain.NSangyoKyosoryokuTokuteiJigyonendoTo4 = HtsCommon.GetNValue(txtSangyoKyosoryokuTokuteiJigyonendoTo4)
        drMain.NSangyoKyosoryokuTokuteiKojoKanogaku4 = HtsCommon.GetNValue(txtSangyoKyosoryokuTokuteiKojoKanogaku4)
        drMain.NSangyoKyosoryokuTokuteiChokaKoseigaku4 = HtsCommon.GetNValue(txtSangyoKyosoryokuTokuteiChokaKoseigaku4)
        ' These totals are also copied, not computed, so slots 1 to 4 and the totals can differ if
        ' the controls disagree.
        drMain.NSangyoKyosoryokuTokuteiKojoKanogakuZenkiKei = HtsCommon.GetNValue(txtSangyoKyosoryokuTokuteiKojoKanogakuZenkiKei)
        drMain.NSangyoKyosoryokuTokuteiChokaKoseigakuZenkiKei = HtsCommon.GetNValue(txtSangyoKyosoryokuTokuteiChokaKoseigakuZenkiKei)
        ' The FukkoSangyoKikaiShutoku block has four slots of From, To, TokiKojoKanogaku and
        ' ChokaKoseigaku. It is the last group copied, so the row is complete before the check
        ' below.
        drMain.NFukkoSangyoKikaiShutokuJigyonendoFrom1 = HtsCommon.GetNValue(txtFukkoSangyoKikaiShutokuJigyonendoFrom1)
        drMain.NFukkoSangyoKikaiShutokuJigyonendoTo1 = HtsCommon.GetNValue(txtFukkoSangyoKikaiShutokuJigyonendoTo1)
        drMain.NFukkoSangyoKikaiShutokuTokiKojoKanogaku1 = HtsCommon.GetNValue(txtFukkoSangyoKikaiShutokuTokiKojoKanogaku1)
        drMain.NFukkoSangyoKikaiShutokuChokaKoseigaku1 = HtsCommon.GetNValue(txtFukkoSangyoKikaiShutokuChokaKoseigaku1)
        drMain.NFukkoSangyoKikaiShutokuJigyonendoFrom2 = HtsCommon.GetNValue(txtFukkoSangyoKikaiShutokuJigyonendoFrom2)
        drMain.NFukkoSangyoKikaiShutokuJigyonendoTo2 = HtsCommon.GetNValue(txtFukkoSangyoKikaiShutokuJigyonendoTo2)
        drMain.NFukkoSangyoKikaiShutokuTokiKojoKanogaku2 = HtsCommon.GetNValue(txtFukkoSangyoKikaiShutokuTokiKojoKanogaku2)
        drMain.NFukkoSangyoKikaiShutokuChokaKoseigaku2 = HtsCommon.GetNValue(txtFukkoSangyoKikaiShutokuChokaKoseigaku2)
        drMain.NFukkoSangyoKikaiShutokuJigyonendoFrom3 = HtsCommon.GetNValue(txtFukkoSangyoKikaiShutokuJigyonendoFrom3)
        drMain.NFukkoSangyoKikaiShutokuJigyonendoTo3 = HtsCommon.GetNValue(txtFukkoSangyoKikaiShutokuJigyonendoTo3)
        drMain.NFukkoSangyoKikaiShutokuTokiKojoKanogaku3 = HtsCommon.GetNValue(txtFukkoSangyoKikaiShutokuTokiKojoKanogaku3)
        drMain.NFukkoSangyoKikaiShutokuChokaKoseigaku3 = HtsCommon.GetNValue(txtFukkoSangyoKikaiShutokuChokaKoseigaku3)
        drMain.NFukkoSangyoKikaiShutokuJigyonendoFrom4 = HtsCommon.GetNValue(txtFukkoSangyoKikaiShutokuJigyonendoFrom4)
        drMain.NFukkoSangyoKikaiShutokuJigyonendoTo4 = HtsCommon.GetNValue(txtFukkoSangyoKikaiShutokuJigyonendoTo4)
        drMain.NFukkoSangyoKikaiShutokuTokiKojoKanogaku4 = HtsCommon.GetNValue(txtFukkoSangyoKikaiShutokuTokiKojoKanogaku4)
        drMain.NFukkoSangyoKikaiShutokuChokaKoseigaku4 = HtsCommon.GetNValue(txtFukkoSangyoKikaiShutokuChokaKoseigaku4)

        ' The check runs only on the save path and only after every assignment above. This lets it
        ' see the freshly copied values instead of those left from an earlier call.
        If isPageSave Then
            ' The whole row is passed in, so the check can look at every JigyoNendo field at once.
            ' Any outcome it signals happens after the row has already been updated.
            CheckBlankJigyoNendo(drMain)
        End If

    End Sub

#End Region

#End Region

End Class

' Copies one stored record of the special deduction detail data into this page's text boxes, one
' control per column. SetData reads only the first row of
' TokubetsuKojoMeisaiData.M_HtsTokubetsuKojoMeisai. It hands each numeric column to
' HtsCommon.SetNValue together with its matching control, so data flows one way, from the row to
' the screen. The whole copy runs between setting IsSettingData to True and setting it back to
' False, and that flag is shared with the rest of the form. Two controls also take an overwrite
' flag from the row, and the totals at the end are copied as stored rather than summed here.
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.Log
Imports Jalnorex.Pap05.Framework.UI.Form
Imports Jalnorex.Pap05.Framework.UI.Validation
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.UI.Grid
Imports Jalnorex.Pap05.Framework.Library.DataObjectReference
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Hts.Data2025

Partial Public Class frmHtsB06x06
  Inherits frmHtsTreePageBase

  ''' <summary>
  ''' Fills the page from the data row. It reads nothing from the controls and writes nothing back
  ''' to the row, so calling it again refreshes the display from the row's current contents. The
  ''' detail table must already hold at least one row before this is called.
  ''' </summary>
  Private Sub SetData()

    ' Raised before any control changes and lowered only after the last one. Anything on the form
    ' that checks IsSettingData while the values load can use it to tell that they come from the
    ' stored row and not from typing.
    IsSettingData = True

    Dim tokubetsuKojoMeisaiRow As HtsTokubetsuKojoMeisaiData.M_HtsTokubetsuKojoMeisaiRow
    ' Only row 0 is read, and any further rows in the table are ignored by this page. An empty
    ' table makes this index fail before any control is touched.
    tokubetsuKojoMeisaiRow = TokubetsuKojoMeisaiData.M_HtsTokubetsuKojoMeisai(0)


    ' Every line pairs a control named txt plus the column name without its leading N, for example
    ' txtTokiKojoKanogaku with NTokiKojoKanogaku. A new column is shown by adding one more line of
    ' the same shape.
    HtsCommon.SetNValue(txtTokiKojoKanogaku, tokubetsuKojoMeisaiRow.NTokiKojoKanogaku)
    HtsCommon.SetNValue(txtTokiHojinzeigaku, tokubetsuKojoMeisaiRow.NTokiHojinzeigaku)
    ' The control's IsOverWrite state comes from the row's TokiHojinzeigakuKbn. This restores both
    ' the amount and whether that amount was marked as overwritten, with both values taken from
    ' the same row.
    txtTokiHojinzeigaku.IsOverWrite = tokubetsuKojoMeisaiRow.TokiHojinzeigakuKbn
    HtsCommon.SetNValue(txtShikenKenkyuKobetsuHojinzeiSpecialKojogaku, tokubetsuKojoMeisaiRow.NShikenKenkyuKobetsuHojinzeiSpecialKojogaku)
    HtsCommon.SetNValue(txtTokiZeigakuKijyunGaku, tokubetsuKojoMeisaiRow.NTokiZeigakuKijyunGaku)
    HtsCommon.SetNValue(txtTokubetsuKojogaku, tokubetsuKojoMeisaiRow.NTokubetsuKojogaku)
    HtsCommon.SetNValue(txtHojinzeigakuChokagaku, tokubetsuKojoMeisaiRow.NHojinzeigakuChokagaku)

    ' From here the fields come in groups of three columns for one item: a Kanogaku column, a
    ' ChokaKoseigaku column and a SpecialKojogaku column. Each column is copied on its own, and
    ' none of the three is derived from the others in this method.
    HtsCommon.SetNValue(txtShikenkenkyuhiKanogakuToki, tokubetsuKojoMeisaiRow.NShikenkenkyuhiKanogakuToki)
    HtsCommon.SetNValue(txtShikenkenkyuhiChokaKoseigakuToki, tokubetsuKojoMeisaiRow.NShikenkenkyuhiChokaKoseigakuToki)
    HtsCommon.SetNValue(txtShikenkenkyuhiSpecialKojogakuToki, tokubetsuKojoMeisaiRow.NShikenkenkyuhiSpecialKojogakuToki)
    HtsCommon.SetNValue(txtChushoShikenkenkyuhiKojoKanogakuToki, tokubetsuKojoMeisaiRow.NChushoShikenkenkyuhiKojoKanogakuToki)
    HtsCommon.SetNValue(txtChushoShikenkenkyuhiChokaKoseigakuToki, tokubetsuKojoMeisaiRow.NChushoShikenkenkyuhiChokaKoseigakuToki)
    HtsCommon.SetNValue(txtChushoShikenkenkyuhiSpecialKojogakuToki, tokubetsuKojoMeisaiRow.NChushoShikenkenkyuhiSpecialKojogakuToki)
    HtsCommon.SetNValue(txtSpecialShikenkenkyuhiKojoKanogakuToki, tokubetsuKojoMeisaiRow.NSpecialShikenkenkyuhiKojoKanogakuToki)
    HtsCommon.SetNValue(txtSpecialShikenkenkyuhiChokaKoseigakuToki, tokubetsuKojoMeisaiRow.NSpecialShikenkenkyuhiChokaKoseigakuToki)
    HtsCommon.SetNValue(txtSpecialShikenkenkyuhiSpecialKojogakuToki, tokubetsuKojoMeisaiRow.NSpecialShikenkenkyuhiSpecialKojogakuToki)


    ' Items that have a ZenkiKei triple load it before their Toki triple, here the
    ' ChushoKikaishutoku columns. The ZenkiKei and Toki columns are separate, so changing one does
    ' not change the other.
    HtsCommon.SetNValue(txtChushoKikaishutokuKojoKanogakuZenkiKei, tokubetsuKojoMeisaiRow.NChushoKikaishutokuKojoKanogakuZenkiKei)
    HtsCommon.SetNValue(txtChushoKikaishutokuChokaKoseigakuZenkiKei, tokubetsuKojoMeisaiRow.NChushoKikaishutokuChokaKoseigakuZenkiKei)
    HtsCommon.SetNValue(txtChushoKikaishutokuSpecialKojogakuZenkiKei, tokubetsuKojoMeisaiRow.NChushoKikaishutokuSpecialKojogakuZenkiKei)

    HtsCommon.SetNValue(txtChushoKikaishutokuKojoKanogakuToki, tokubetsuKojoMeisaiRow.NChushoKikaishutokuKojoKanogakuToki)
    HtsCommon.SetNValue(txtChushoKikaishutokuChokaKoseigakuToki, tokubetsuKojoMeisaiRow.NChushoKikaishutokuChokaKoseigakuToki)
    HtsCommon.SetNValue(txtChushoKikaishutokuSpecialKojogakuToki, tokubetsuKojoMeisaiRow.NChushoKikaishutokuSpecialKojogakuToki)

    HtsCommon.SetNValue(txtOkinawaKikaishutokuKojoKanogakuZenkiKei, tokubetsuKojoMeisaiRow.NOkinawaKikaishutokuKojoKanogakuZenkiKei)
    HtsCommon.SetNValue(txtOkinawaKikaishutokuChokaKoseigakuZenkiKei, tokubetsuKojoMeisaiRow.NOkinawaKikaishutokuChokaKoseigakuZenkiKei)
    HtsCommon.SetNValue(txtOkinawaKikaishutokuSpecialKojogakuZenkiKei, tokubetsuKojoMeisaiRow.NOkinawaKikaishutokuSpecialKojogakuZenkiKei)

    HtsCommon.SetNValue(txtOkinawaKikaishutokuKojoKanogakuToki, tokubetsuKojoMeisaiRow.NOkinawaKikaishutokuKojoKanogakuToki)
    HtsCommon.SetNValue(txtOkinawaKikaishutokuChokaKoseigakuToki, tokubetsuKojoMeisaiRow.NOkinawaKikaishutokuChokaKoseigakuToki)
    HtsCommon.SetNValue(txtOkinawaKikaishutokuSpecialKojogakuToki, tokubetsuKojoMeisaiRow.NOkinawaKikaishutokuSpecialKojogakuToki)

    ' The groups from here down to the NinteiKokyoKifu columns have Toki triples only, with no
    ' ZenkiKei counterpart.
    HtsCommon.SetNValue(txtKokkasenryakuKikaishutokuKojoKanogakuToki, tokubetsuKojoMeisaiRow.NKokkasenryakuKikaishutokuKojoKanogakuToki)
    HtsCommon.SetNValue(txtKokkasenryakuKikaishutokuChokaKoseigakuToki, tokubetsuKojoMeisaiRow.NKokkasenryakuKikaishutokuChokaKoseigakuToki)
    HtsCommon.SetNValue(txtKokkasenryakuKikaishutokuSpecialKojogakuToki, tokubetsuKojoMeisaiRow.NKokkasenryakuKikaishutokuSpecialKojogakuToki)

    HtsCommon.SetNValue(txtKokusaisenryakuSpecialKikaishutokuKojoKanogakuToki, tokubetsuKojoMeisaiRow.NKokusaisenryakuSpecialKikaishutokuKojoKanogakuToki)
    HtsCommon.SetNValue(txtKokusaisenryakuSpecialKikaishutokuChokaKoseigakuToki, tokubetsuKojoMeisaiRow.NKokusaisenryakuSpecialKikaishutokuChokaKoseigakuToki)
    HtsCommon.SetNValue(txtKokusaisenryakuSpecialKikaishutokuSpecialKojogakuToki, tokubetsuKojoMeisaiRow.NKokusaisenryakuSpecialKikaishutokuSpecialKojogakuToki)

    HtsCommon.SetNValue(txtChiikiKeizaiKikaishutokuKojoKanogakuToki, tokubetsuKojoMeisaiRow.NChiikiKeizaiKikaishutokuKojoKanogakuToki)
    HtsCommon.SetNValue(txtChiikiKeizaiKikaishutokuChokaKoseigakuToki, tokubetsuKojoMeisaiRow.NChiikiKeizaiKikaishutokuChokaKoseigakuToki)
    HtsCommon.SetNValue(txtChiikiKeizaiKikaishutokuSpecialKojogakuToki, tokubetsuKojoMeisaiRow.NChiikiKeizaiKikaishutokuSpecialKojogakuToki)

    HtsCommon.SetNValue(txtChiikiKatsuryokuTatemonoShutokuKojoKanogakuToki, tokubetsuKojoMeisaiRow.NChiikiKatsuryokuTatemonoShutokuKojoKanogakuToki)
    HtsCommon.SetNValue(txtChiikiKatsuryokuTatemonoShutokuChokaKoseigakuToki, tokubetsuKojoMeisaiRow.NChiikiKatsuryokuTatemonoShutokuChokaKoseigakuToki)
    HtsCommon.SetNValue(txtChiikiKatsuryokuTatemonoShutokuSpecialKojogakuToki, tokubetsuKojoMeisaiRow.NChiikiKatsuryokuTatemonoShutokuSpecialKojogakuToki)

    HtsCommon.SetNValue(txtChiikiKatsuryokuKoyozokaKojoKanogakuToki, tokubetsuKojoMeisaiRow.NChiikiKatsuryokuKoyozokaKojoKanogakuToki)
    HtsCommon.SetNValue(txtChiikiKatsuryokuKoyozokaChokaKoseigakuToki, tokubetsuKojoMeisaiRow.NChiikiKatsuryokuKoyozokaChokaKoseigakuToki)
    HtsCommon.SetNValue(txtChiikiKatsuryokuKoyozokaSpecialKojogakuToki, tokubetsuKojoMeisaiRow.NChiikiKatsuryokuKoyozokaSpecialKojogakuToki)

    ' ChiikiKatsuryokuKoyozoka appears twice: the columns ending in Toki above, and the columns
    ' ending in SpecialToki here. These are distinct columns bound to distinct controls, so
    ' editing one triple's lines does not affect the other.
    HtsCommon.SetNValue(txtChiikiKatsuryokuKoyozokaKojoKanogakuSpecialToki, tokubetsuKojoMeisaiRow.NChiikiKatsuryokuKoyozokaKojoKanogakuSpecialToki)
    HtsCommon.SetNValue(txtChiikiKatsuryokuKoyozokaChokaKoseigakuSpecialToki, tokubetsuKojoMeisaiRow.NChiikiKatsuryokuKoyozokaChokaKoseigakuSpecialToki)
    HtsCommon.SetNValue(txtChiikiKatsuryokuKoyozokaSpecialKojogakuSpecialToki, tokubetsuKojoMeisaiRow.NChiikiKatsuryokuKoyozokaSpecialKojogakuSpecialToki)

    HtsCommon.SetNValue(txtNinteiKokyoKifuKojoKanogakuToki, tokubetsuKojoMeisaiRow.NNinteiKokyoKifuKojoKanogakuToki)
    HtsCommon.SetNValue(txtNinteiKokyoKifuChokaKoseigakuToki, tokubetsuKojoMeisaiRow.NNinteiKokyoKifuChokaKoseigakuToki)
    HtsCommon.SetNValue(txtNinteiKokyoKifuSpecialKojogakuToki, tokubetsuKojoMeisaiRow.NNinteiKokyoKifuSpecialKojogakuToki)

    HtsCommon.SetNValue(txtChushoTokuteiKeieiKojoKojoKanogakuZenkiKei, tokubetsuKojoMeisaiRow.NChushoTokuteiKeieiKojoKojoKanogakuZenkiKei)
    HtsCommon.SetNValue(txtChushoTokuteiKeieiKojoChokaKoseigakuZenkiKei, tokubetsuKojoMeisaiRow.NChushoTokuteiKeieiKojoChokaKoseigakuZenkiKei)
    HtsCommon.SetNValue(txtChushoTokuteiKeieiKojoSpecialKojogakuZenkiKei, tokubetsuKojoMeisaiRow.NChushoTokuteiKeieiKojoSpecialKojogakuZenkiKei)

    HtsCommon.SetNValue(txtChushoTokuteiKeieiKojoKojoKanogakuToki, tokubetsuKojoMeisaiRow.NChushoTokuteiKeieiKojoKojoKanogakuToki)
    ' This is the second and last overwrite flag in this method, taken from
    ' ChushoTokuteiKeieiKojoKojoKanogakuTokiKbn. Only the KojoKanogaku control of this triple
    ' carries the flag; its ChokaKoseigaku and SpecialKojogaku neighbours load the value alone.
    txtChushoTokuteiKeieiKojoKojoKanogakuToki.IsOverWrite = tokubetsuKojoMeisaiRow.ChushoTokuteiKeieiKojoKojoKanogakuTokiKbn
    HtsCommon.SetNValue(txtChushoTokuteiKeieiKojoChokaKoseigakuToki, tokubetsuKojoMeisaiRow.NChushoTokuteiKeieiKojoChokaKoseigakuToki)
    HtsCommon.SetNValue(txtChushoTokuteiKeieiKojoSpecialKojogakuToki, tokubetsuKojoMeisaiRow.NChushoTokuteiKeieiKojoSpecialKojogakuToki)

    ' Only the KojoKanogaku names of this item use KyuyoUp. The other two columns of each triple
    ' start with plain Kyuyo, so search for both spellings when tracing this item.
    HtsCommon.SetNValue(txtKyuyoUpKojoKanogakuZenkiKei, tokubetsuKojoMeisaiRow.NKyuyoUpKojoKanogakuZenkiKei)
    HtsCommon.SetNValue(txtKyuyoChokaKoseigakuZenkiKei, tokubetsuKojoMeisaiRow.NKyuyoChokaKoseigakuZenkiKei)
    HtsCommon.SetNValue(txtKyuyoSpecialKojogakuZenkiKei, tokubetsuKojoMeisaiRow.NKyuyoSpecialKojogakuZenkiKei)

    HtsCommon.SetNValue(txtKyuyoUpKojoKanogakuToki, tokubetsuKojoMeisaiRow.NKyuyoUpKojoKanogakuToki)
    HtsCommon.SetNValue(txtKyuyoChokaKoseigakuToki, tokubetsuKojoMeisaiRow.NKyuyoChokaKoseigakuToki)
    HtsCommon.SetNValue(txtKyuyoSpecialKojogakuToki, tokubetsuKojoMeisaiRow.NKyuyoSpecialKojogakuToki)

    HtsCommon.SetNValue(txtNinteiKodoJohoSetsubiKojoKanogakuToki, tokubetsuKojoMeisaiRow.NNinteiKodoJohoSetsubiKojoKanogakuToki)
    HtsCommon.SetNValue(txtNinteiKodoJohoSetsubiChokaKoseigakuToki, tokubetsuKojoMeisaiRow.NNinteiKodoJohoSetsubiChokaKoseigakuToki)
    HtsCommon.SetNValue(txtNinteiKodoJohoSetsubiSpecialKojogakuToki, tokubetsuKojoMeisaiRow.NNinteiKodoJohoSetsubiSpecialKojogakuToki)

    ' JigyoTekioSetsubi has three Toki triples, told apart by the Jyoho, Kurinobe and Koritsuka
    ' parts of their names. Keep those parts matched when adding or moving a line, because each
    ' control is paired with its column only by its own line.
    HtsCommon.SetNValue(txtJigyoTekioSetsubiKojoKanogakuJyohoToki, tokubetsuKojoMeisaiRow.NJigyoTekioSetsubiKojoKanogakuJyohoToki)
    HtsCommon.SetNValue(txtJigyoTekioSetsubiChokaKoseigakuJyohoToki, tokubetsuKojoMeisaiRow.NJigyoTekioSetsubiChokaKoseigakuJyohoToki)
    HtsCommon.SetNValue(txtJigyoTekioSetsubiSpecialKojogakuJyohoToki, tokubetsuKojoMeisaiRow.NJigyoTekioSetsubiSpecialKojogakuJyohoToki)

    HtsCommon.SetNValue(txtJigyoTekioSetsubiKojoKanogakuKurinobeToki, tokubetsuKojoMeisaiRow.NJigyoTekioSetsubiKojoKanogakuKurinobeToki)
    HtsCommon.SetNValue(txtJigyoTekioSetsubiChokaKoseigakuKurinobeToki, tokubetsuKojoMeisaiRow.NJigyoTekioSetsubiChokaKoseigakuKurinobeToki)
    HtsCommon.SetNValue(txtJigyoTekioSetsubiSpecialKojogakuKurinobeToki, tokubetsuKojoMeisaiRow.NJigyoTekioSetsubiSpecialKojogakuKurinobeToki)

    HtsCommon.SetNValue(txtJigyoTekioSetsubiKojoKanogakuKoritsukaToki, tokubetsuKojoMeisaiRow.NJigyoTekioSetsubiKojoKanogakuKoritsukaToki)
    HtsCommon.SetNValue(txtJigyoTekioSetsubiChokaKoseigakuKoritsukaToki, tokubetsuKojoMeisaiRow.NJigyoTekioSetsubiChokaKoseigakuKoritsukaToki)
    HtsCommon.SetNValue(txtJigyoTekioSetsubiSpecialKojogakuKoritsukaToki, tokubetsuKojoMeisaiRow.NJigyoTekioSetsubiSpecialKojogakuKoritsukaToki)

    ' Both SangyoKyosoryoku ZenkiKei triples, Handotai and then Tokutei, load before both Toki
    ' triples. In the other items, each ZenkiKei triple sits right before its own Toki triple.
    HtsCommon.SetNValue(txtSangyoKyosoryokuHandotaiKojoKanogakuZenkiKei, tokubetsuKojoMeisaiRow.NSangyoKyosoryokuHandotaiKojoKanogakuZenkiKei)
    HtsCommon.SetNValue(txtSangyoKyosoryokuHandotaiChokaKoseigakuZenkiKei, tokubetsuKojoMeisaiRow.NSangyoKyosoryokuHandotaiChokaKoseigakuZenkiKei)
    HtsCommon.SetNValue(txtSangyoKyosoryokuHandotaiSpecialKojogakuZenkiKei, tokubetsuKojoMeisaiRow.NSangyoKyosoryokuHandotaiSpecialKojogakuZenkiKei)

    HtsCommon.SetNValue(txtSangyoKyosoryokuTokuteiKojoKanogakuZenkiKei, tokubetsuKojoMeisaiRow.NSangyoKyosoryokuTokuteiKojoKanogakuZenkiKei)

    HtsCommon.SetNValue(txtSangyoKyosoryokuTokuteiChokaKoseigakuZenkiKei, tokubetsuKojoMeisaiRow.NSangyoKyosoryokuTokuteiChokaKoseigakuZenkiKei)
    HtsCommon.SetNValue(txtSangyoKyosoryokuTokuteiSpecialKojogakuZenkiKei, tokubetsuKojoMeisaiRow.NSangyoKyosoryokuTokuteiSpecialKojogakuZenkiKei)

    HtsCommon.SetNValue(txtSangyoKyosoryokuHandotaiKojoKanogakuToki, tokubetsuKojoMeisaiRow.NSangyoKyosoryokuHandotaiKojoKanogakuToki)
    HtsCommon.SetNValue(txtSangyoKyosoryokuHandotaiChokaKoseigakuToki, tokubetsuKojoMeisaiRow.NSangyoKyosoryokuHandotaiChokaKoseigakuToki)
    HtsCommon.SetNValue(txtSangyoKyosoryokuHandotaiSpecialKojogakuToki, tokubetsuKojoMeisaiRow.NSangyoKyosoryokuHandotaiSpecialKojogakuToki)

    HtsCommon.SetNValue(txtSangyoKyosoryokuTokuteiKojoKanogakuToki, tokubetsuKojoMeisaiRow.NSangyoKyosoryokuTokuteiKojoKanogakuToki)
    HtsCommon.SetNValue(txtSangyoKyosoryokuTokuteiChokaKoseigakuToki, tokubetsuKojoMeisaiRow.NSangyoKyosoryokuTokuteiChokaKoseigakuToki)
    HtsCommon.SetNValue(txtSangyoKyosoryokuTokuteiSpecialKojogakuToki, tokubetsuKojoMeisaiRow.NSangyoKyosoryokuTokuteiSpecialKojogakuToki)

    ' FukkoSangyoKikaiShutoku follows the usual order, with its ZenkiKei triple directly ahead of
    ' its Toki triple.
    HtsCommon.SetNValue(txtFukkoSangyoKikaiShutokuKojoKanogakuZenkiKei, tokubetsuKojoMeisaiRow.NFukkoSangyoKikaiShutokuKojoKanogakuZenkiKei)
    HtsCommon.SetNValue(txtFukkoSangyoKikaiShutokuChokaKoseigakuZenkiKei, tokubetsuKojoMeisaiRow.NFukkoSangyoKikaiShutokuChokaKoseigakuZenkiKei)
    HtsCommon.SetNValue(txtFukkoSangyoKikaiShutokuSpecialKojogakuZenkiKei, tokubetsuKojoMeisaiRow.NFukkoSangyoKikaiShutokuSpecialKojogakuZenkiKei)

    HtsCommon.SetNValue(txtFukkoSangyoKikaiShutokuKojoKanogakuToki, tokubetsuKojoMeisaiRow.NFukkoSangyoKikaiShutokuKojoKanogakuToki)
    HtsCommon.SetNValue(txtFukkoSangyoKikaiShutokuChokaKoseigakuToki, tokubetsuKojoMeisaiRow.NFukkoSangyoKikaiShutokuChokaKoseigakuToki)
    HtsCommon.SetNValue(txtFukkoSangyoKikaiShutokuSpecialKojogakuToki, tokubetsuKojoMeisaiRow.NFukkoSangyoKikaiShutokuSpecialKojogakuToki)

    ' FukkoSangyoKoyo has only a Toki triple.
    HtsCommon.SetNValue(txtFukkoSangyoKoyoKojoKanogakuToki, tokubetsuKojoMeisaiRow.NFukkoSangyoKoyoKojoKanogakuToki)
    HtsCommon.SetNValue(txtFukkoSangyoKoyoChokaKoseigakuToki, tokubetsuKojoMeisaiRow.NFukkoSangyoKoyoChokaKoseigakuToki)
    HtsCommon.SetNValue(txtFukkoSangyoKoyoSpecialKojogakuToki, tokubetsuKojoMeisaiRow.NFukkoSangyoKoyoSpecialKojogakuToki)

    ' The three totals are copied from the row like any other column. This method adds nothing up,
    ' so the totals shown are whatever the row holds and are not recomputed here from the groups
    ' above.
    HtsCommon.SetNValue(txtTotalKojoKanogaku, tokubetsuKojoMeisaiRow.NTotalKojoKanogaku)
    HtsCommon.SetNValue(txtTotalChokaKoseigaku, tokubetsuKojoMeisaiRow.NTotalChokaKoseigaku)
    HtsCommon.SetNValue(txtTotalSpecialKojogaku, tokubetsuKojoMeisaiRow.NTotalSpecialKojogaku)


    ' The flag is lowered only after the totals, the last values written. Any line added below
    ' this one would run with the flag already off.
    IsSettingData = False
  End Sub


End Class

' Copies one stored record onto this form. SetDataFuhyo takes the row at index 0 of MyData and
' passes each of its N-prefixed year and amount columns, together with the matching text control,
' to SetNValue. The fields fall into seven blocks. In each block, numbered slots hold a period
' start, a period end, a deductible amount and an excess amount, and a pair of prior-period totals
' follows the slots. Only the specific management-improvement equipment block also copies Kbn
' columns into the controls' IsOverWrite property. Option Strict Off permits implicit narrowing
' conversions and late binding throughout this file.
Option Strict Off
Option Explicit On

Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.UI
Imports GrapeCity.Win.BaseGrid
Partial Public Class frmHtsB06x06f
    Inherits frmHtsTreePageBase

#Region "[データ設定]"

    ''' <summary>データを画面に設定します。</summary>
    Private Sub SetDataFuhyo()

        ' Every value shown on the screen is read through this one typed row reference, so the
        ' controls always reflect a single record rather than a mix of rows.
        Dim r As HtsChokaKoseigakuMeisaiData.M_HtsChokaKoseigakuMeisaiRow

        ' Only the first row of MyData is used, so MyData must already hold a row at index 0
        ' before this runs. Any further rows are ignored by this method.
        r = Me.MyData(0)

        '中小企業者等の機械等を取得した場合（法人税額の特別控除用）
        SetNValue(Me.txtChushoKikaiShutokuJigyonendoFrom1, r.NChushoKikaiShutokuJigyonendoFrom1)
        ' The machinery block has two slots of four fields each (From, To, deductible, excess)
        ' plus two prior-period totals, so it binds 2 × 4 + 2 = 10 controls. The control name and
        ' column name differ only by the txt/N prefix, which keeps each pairing easy to check.
        SetNValue(Me.txtChushoKikaiShutokuJigyonendoTo1, r.NChushoKikaiShutokuJigyonendoTo1)
        SetNValue(Me.txtChushoKikaiShutokuTokiKojoKanogaku1, r.NChushoKikaiShutokuTokiKojoKanogaku1)
        SetNValue(Me.txtChushoKikaiShutokuChokaKoseigaku1, r.NChushoKikaiShutokuChokaKoseigaku1)
        SetNValue(Me.txtChushoKikaiShutokuJigyonendoFrom2, r.NChushoKikaiShutokuJigyonendoFrom2)
        SetNValue(Me.txtChushoKikaiShutokuJigyonendoTo2, r.NChushoKikaiShutokuJigyonendoTo2)
        SetNValue(Me.txtChushoKikaiShutokuTokiKojoKanogaku2, r.NChushoKikaiShutokuTokiKojoKanogaku2)
        SetNValue(Me.txtChushoKikaiShutokuChokaKoseigaku2, r.NChushoKikaiShutokuChokaKoseigaku2)
        ' The ZenkiKei pair is bound straight from its own columns like any other field. No sum
        ' over the slots above is computed here, so the totals show whatever the row already
        ' holds.
        SetNValue(Me.txtChushoKikaiShutokuKojoKanogakuZenkiKei, r.NChushoKikaiShutokuKojoKanogakuZenkiKei)
        SetNValue(Me.txtChushoKikaiShutokuChokaKoseigakuZenkiKei, r.NChushoKikaiShutokuChokaKoseigakuZenkiKei)

        '沖縄の特定中小企業者等が経営革新計画または経営力向上計画に基づいて機械等を取得した場合
        SetNValue(Me.txtOkinawaKikaishutokuJigyonendoFrom1, r.NOkinawaKikaishutokuJigyonendoFrom1)
        ' The Okinawa block runs to four slots, giving 4 × 4 + 2 = 18 SetNValue calls. Adding a
        ' slot means adding a From/To/deductible/excess quartet here, in the order the existing
        ' slots use.
        SetNValue(Me.txtOkinawaKikaishutokuJigyonendoTo1, r.NOkinawaKikaishutokuJigyonendoTo1)
        SetNValue(Me.txtOkinawaKikaishutokuTokiKojoKanogaku1, r.NOkinawaKikaishutokuTokiKojoKanogaku1)
        SetNValue(Me.txtOkinawaKikaishutokuChokaKoseigaku1, r.NOkinawaKikaishutokuChokaKoseigaku1)
        SetNValue(Me.txtOkinawaKikaishutokuJigyonendoFrom2, r.NOkinawaKikaishutokuJigyonendoFrom2)
        SetNValue(Me.txtOkinawaKikaishutokuJigyonendoTo2, r.NOkinawaKikaishutokuJigyonendoTo2)
        SetNValue(Me.txtOkinawaKikaishutokuTokiKojoKanogaku2, r.NOkinawaKikaishutokuTokiKojoKanogaku2)
        SetNValue(Me.txtOkinawaKikaishutokuChokaKoseigaku2, r.NOkinawaKikaishutokuChokaKoseigaku2)
        SetNValue(Me.txtOkinawaKikaishutokuJigyonendoFrom3, r.NOkinawaKikaishutokuJigyonendoFrom3)
        SetNValue(Me.txtOkinawaKikaishutokuJigyonendoTo3, r.NOkinawaKikaishutokuJigyonendoTo3)
        SetNValue(Me.txtOkinawaKikaishutokuTokiKojoKanogaku3, r.NOkinawaKikaishutokuTokiKojoKanogaku3)
        SetNValue(Me.txtOkinawaKikaishutokuChokaKoseigaku3, r.NOkinawaKikaishutokuChokaKoseigaku3)
        SetNValue(Me.txtOkinawaKikaishutokuJigyonendoFrom4, r.NOkinawaKikaishutokuJigyonendoFrom4)
        SetNValue(Me.txtOkinawaKikaishutokuJigyonendoTo4, r.NOkinawaKikaishutokuJigyonendoTo4)
        SetNValue(Me.txtOkinawaKikaishutokuTokiKojoKanogaku4, r.NOkinawaKikaishutokuTokiKojoKanogaku4)
        SetNValue(Me.txtOkinawaKikaishutokuChokaKoseigaku4, r.NOkinawaKikaishutokuChokaKoseigaku4)
        SetNValue(Me.txtOkinawaKikaishutokuKojoKanogakuZenkiKei, r.NOkinawaKikaishutokuKojoKanogakuZenkiKei)
        SetNValue(Me.txtOkinawaKikaishutokuChokaKoseigakuZenkiKei, r.NOkinawaKikaishutokuChokaKoseigakuZenkiKei)

        '中小企業者等が特定経営力向上設備等を取得した場合
        '適用関係事業年度
        SetNValue(Me.txtChushoTokuteiKeieiKojoJigyonendoFrom1, r.NChushoTokuteiKeieiKojoJigyonendoFrom1)
        ' Straight after each value is set, its IsOverWrite property is taken from the row's
        ' matching Kbn column. A control's overwrite state therefore travels with the record
        ' rather than being left over from an earlier load.
        txtChushoTokuteiKeieiKojoJigyonendoFrom1.IsOverWrite = r.ChushoTokuteiKeieiKojoJigyonendoFrom1Kbn
        ' The pairing repeats for the period end. A new field in this block needs both its
        ' SetNValue call and its Kbn assignment, or its overwrite state would not follow the
        ' loaded record.
        SetNValue(Me.txtChushoTokuteiKeieiKojoJigyonendoTo1, r.NChushoTokuteiKeieiKojoJigyonendoTo1)
        txtChushoTokuteiKeieiKojoJigyonendoTo1.IsOverWrite = r.ChushoTokuteiKeieiKojoJigyonendoTo1Kbn
        SetNValue(Me.txtChushoTokuteiKeieiKojoTokiKojoKanogaku1, r.NChushoTokuteiKeieiKojoTokiKojoKanogaku1)
        txtChushoTokuteiKeieiKojoTokiKojoKanogaku1.IsOverWrite = r.ChushoTokuteiKeieiKojoTokiKojoKanogaku1Kbn
        ' The excess amount has no Kbn column in this block, so only From, To and the
        ' current-period deductible carry an overwrite state. Across both slots that is six
        ' IsOverWrite assignments beside ten SetNValue calls.
        SetNValue(Me.txtChushoTokuteiKeieiKojoChokaKoseigaku1, r.NChushoTokuteiKeieiKojoChokaKoseigaku1)
        SetNValue(Me.txtChushoTokuteiKeieiKojoJigyonendoFrom2, r.NChushoTokuteiKeieiKojoJigyonendoFrom2)
        txtChushoTokuteiKeieiKojoJigyonendoFrom2.IsOverWrite = r.ChushoTokuteiKeieiKojoJigyonendoFrom2Kbn
        SetNValue(Me.txtChushoTokuteiKeieiKojoJigyonendoTo2, r.NChushoTokuteiKeieiKojoJigyonendoTo2)
        txtChushoTokuteiKeieiKojoJigyonendoTo2.IsOverWrite = r.ChushoTokuteiKeieiKojoJigyonendoTo2Kbn
        SetNValue(Me.txtChushoTokuteiKeieiKojoTokiKojoKanogaku2, r.NChushoTokuteiKeieiKojoTokiKojoKanogaku2)
        txtChushoTokuteiKeieiKojoTokiKojoKanogaku2.IsOverWrite = r.ChushoTokuteiKeieiKojoTokiKojoKanogaku2Kbn
        ' For slot 2, the excess control and column both carry an extra Toki segment
        ' (txtChushoTokuteiKeieiKojoTokiChokaKoseigaku2 ↔
        ' NChushoTokuteiKeieiKojoTokiChokaKoseigaku2). A rename must keep both sides in step.
        SetNValue(Me.txtChushoTokuteiKeieiKojoTokiChokaKoseigaku2, r.NChushoTokuteiKeieiKojoTokiChokaKoseigaku2)
        ' The two prior-period totals of this block have no Kbn assignment, unlike the slot fields
        ' above them.
        SetNValue(Me.txtChushoTokuteiKeieiKojoKojoKanogakuZenkiKei, r.NChushoTokuteiKeieiKojoKojoKanogakuZenkiKei)
        SetNValue(Me.txtChushoTokuteiKeieiKojoChokaKoseigakuZenkiKei, r.NChushoTokuteiKeieiKojoChokaKoseigakuZenkiKei)

        '所得の金額の計算上損金の額に算入された金額又は賃上げ促進税制の控除を受けた金額
        SetNValue(Me.txtKyuyoUpKojoJigyonendoFrom1, r.NKyuyoUpKojoJigyonendoFrom1)
        ' The wage-increase block has ten slots. Slot 1 binds only its period and deductible
        ' amount, while slots 2 to 10 bind all four fields. The block therefore makes 3 + 9 × 4 +
        ' 2 = 41 SetNValue calls, counting the two totals.
        SetNValue(Me.txtKyuyoUpKojoJigyonendoTo1, r.NKyuyoUpKojoJigyonendoTo1)
        ' The slot-1 deductible goes to SalaryIncreaseDeductibleAmount1 rather than a
        ' txtKyuyoUpKojo-prefixed control, so searches by the usual prefix will miss it.
        SetNValue(Me.SalaryIncreaseDeductibleAmount1, r.NKyuyoUpKojoKanogaku1)
        SetNValue(Me.txtKyuyoUpKojoJigyonendoFrom2, r.NKyuyoUpKojoJigyonendoFrom2)
        SetNValue(Me.txtKyuyoUpKojoJigyonendoTo2, r.NKyuyoUpKojoJigyonendoTo2)
        SetNValue(Me.txtKyuyoUpKojoKanogaku2, r.NKyuyoUpKojoKanogaku2)
        SetNValue(Me.txtKyuyoUpKojoChokaKoseigaku2, r.NKyuyoUpKojoChokaKoseigaku2)
        SetNValue(Me.txtKyuyoUpKojoJigyonendoFrom3, r.NKyuyoUpKojoJigyonendoFrom3)
        SetNValue(Me.txtKyuyoUpKojoJigyonendoTo3, r.NKyuyoUpKojoJigyonendoTo3)
        SetNValue(Me.txtKyuyoUpKojoKanogaku3, r.NKyuyoUpKojoKanogaku3)
        SetNValue(Me.txtKyuyoUpKojoChokaKoseigaku3, r.NKyuyoUpKojoChokaKoseigaku3)
        SetNValue(Me.txtKyuyoUpKojoJigyonendoFrom4, r.NKyuyoUpKojoJigyonendoFrom4)
        SetNValue(Me.txtKyuyoUpKojoJigyonendoTo4, r.NKyuyoUpKojoJigyonendoTo4)
        SetNValue(Me.txtKyuyoUpKojoKanogaku4, r.NKyuyoUpKojoKanogaku4)
        SetNValue(Me.txtKyuyoUpKojoChokaKoseigaku4, r.NKyuyoUpKojoChokaKoseigaku4)
        SetNValue(Me.txtKyuyoUpKojoJigyonendoFrom5, r.NKyuyoUpKojoJigyonendoFrom5)
        SetNValue(Me.txtKyuyoUpKojoJigyonendoTo5, r.NKyuyoUpKojoJigyonendoTo5)
        SetNValue(Me.txtKyuyoUpKojoKanogaku5, r.NKyuyoUpKojoKanogaku5)
        SetNValue(Me.txtKyuyoUpKojoChokaKoseigaku5, r.NKyuyoUpKojoChokaKoseigaku5)
        SetNValue(Me.txtKyuyoUpKojoJigyonendoFrom6, r.NKyuyoUpKojoJigyonendoFrom6)
        SetNValue(Me.txtKyuyoUpKojoJigyonendoTo6, r.NKyuyoUpKojoJigyonendoTo6)
        SetNValue(Me.txtKyuyoUpKojoKanogaku6, r.NKyuyoUpKojoKanogaku6)
        SetNValue(Me.txtKyuyoUpKojoChokaKoseigaku6, r.NKyuyoUpKojoChokaKoseigaku6)
        SetNValue(Me.txtKyuyoUpKojoJigyonendoFrom7, r.NKyuyoUpKojoJigyonendoFrom7)
        SetNValue(Me.txtKyuyoUpKojoJigyonendoTo7, r.NKyuyoUpKojoJigyonendoTo7)
        SetNValue(Me.txtKyuyoUpKojoKanogaku7, r.NKyuyoUpKojoKanogaku7)
        SetNValue(Me.txtKyuyoUpKojoChokaKoseigaku7, r.NKyuyoUpKojoChokaKoseigaku7)
        SetNValue(Me.txtKyuyoUpKojoJigyonendoFrom8, r.NKyuyoUpKojoJigyonendoFrom8)
        SetNValue(Me.txtKyuyoUpKojoJigyonendoTo8, r.NKyuyoUpKojoJigyonendoTo8)
        SetNValue(Me.txtKyuyoUpKojoKanogaku8, r.NKyuyoUpKojoKanogaku8)
        SetNValue(Me.txtKyuyoUpKojoChokaKoseigaku8, r.NKyuyoUpKojoChokaKoseigaku8)
        SetNValue(Me.txtKyuyoUpKojoJigyonendoFrom9, r.NKyuyoUpKojoJigyonendoFrom9)
        SetNValue(Me.txtKyuyoUpKojoJigyonendoTo9, r.NKyuyoUpKojoJigyonendoTo9)
        SetNValue(Me.txtKyuyoUpKojoKanogaku9, r.NKyuyoUpKojoKanogaku9)
        SetNValue(Me.txtKyuyoUpKojoChokaKoseigaku9, r.NKyuyoUpKojoChokaKoseigaku9)
        SetNValue(Me.txtKyuyoUpKojoJigyonendoFrom10, r.NKyuyoUpKojoJigyonendoFrom10)
        SetNValue(Me.txtKyuyoUpKojoJigyonendoTo10, r.NKyuyoUpKojoJigyonendoTo10)
        SetNValue(Me.txtKyuyoUpKojoKanogaku10, r.NKyuyoUpKojoKanogaku10)
        SetNValue(Me.txtKyuyoUpKojoChokaKoseigaku10, r.NKyuyoUpKojoChokaKoseigaku10)
        ' Both wage totals come straight from the row. The excess total's control and column use
        ' the shorter KyuyoChokaKoseigaku stem without UpKojo, so a search by prefix will not find
        ' them together.
        SetNValue(Me.txtKyuyoUpKojoKanogakuZenkiKei, r.NKyuyoUpKojoKanogakuZenkiKei)
        SetNValue(Me.txtKyuyoChokaKoseigakuZenkiKei, r.NKyuyoChokaKoseigakuZenkiKei)

        '産業競争力強化法の認定を受けた産業競争力強化事業適応事業用資産を取得した場合の課税の特例
        SetNValue(Me.txtSangyoKyosoryokuHandotaiJigyonendoFrom1, r.NSangyoKyosoryokuHandotaiJigyonendoFrom1)
        ' The first industrial-competitiveness block (Handotai) has three slots, giving 3 × 4 + 2
        ' = 14 bindings. Its deductible fields use the KojoKanogaku stem without the Toki segment
        ' that the machinery blocks use.
        SetNValue(Me.txtSangyoKyosoryokuHandotaiJigyonendoTo1, r.NSangyoKyosoryokuHandotaiJigyonendoTo1)
        SetNValue(Me.txtSangyoKyosoryokuHandotaiKojoKanogaku1, r.NSangyoKyosoryokuHandotaiKojoKanogaku1)
        SetNValue(Me.txtSangyoKyosoryokuHandotaiChokaKoseigaku1, r.NSangyoKyosoryokuHandotaiChokaKoseigaku1)
        SetNValue(Me.txtSangyoKyosoryokuHandotaiJigyonendoFrom2, r.NSangyoKyosoryokuHandotaiJigyonendoFrom2)
        SetNValue(Me.txtSangyoKyosoryokuHandotaiJigyonendoTo2, r.NSangyoKyosoryokuHandotaiJigyonendoTo2)
        SetNValue(Me.txtSangyoKyosoryokuHandotaiKojoKanogaku2, r.NSangyoKyosoryokuHandotaiKojoKanogaku2)
        SetNValue(Me.txtSangyoKyosoryokuHandotaiChokaKoseigaku2, r.NSangyoKyosoryokuHandotaiChokaKoseigaku2)
        SetNValue(Me.txtSangyoKyosoryokuHandotaiJigyonendoFrom3, r.NSangyoKyosoryokuHandotaiJigyonendoFrom3)
        SetNValue(Me.txtSangyoKyosoryokuHandotaiJigyonendoTo3, r.NSangyoKyosoryokuHandotaiJigyonendoTo3)
        SetNValue(Me.txtSangyoKyosoryokuHandotaiKojoKanogaku3, r.NSangyoKyosoryokuHandotaiKojoKanogaku3)
        SetNValue(Me.txtSangyoKyosoryokuHandotaiChokaKoseigaku3, r.NSangyoKyosoryokuHandotaiChokaKoseigaku3)
        ' The Handotai totals are bound from their own ZenkiKei columns, like every other block.
        SetNValue(Me.txtSangyoKyosoryokuHandotaiKojoKanogakuZenkiKei, r.NSangyoKyosoryokuHandotaiKojoKanogakuZenkiKei)
        SetNValue(Me.txtSangyoKyosoryokuHandotaiChokaKoseigakuZenkiKei, r.NSangyoKyosoryokuHandotaiChokaKoseigakuZenkiKei)

        ' The second industrial-competitiveness block (Tokutei) shares the SangyoKyosoryoku prefix
        ' but reads separate columns and has four slots, giving 4 × 4 + 2 = 18 bindings. Edits to
        ' one of these two blocks do not carry over to the other.
        SetNValue(Me.txtSangyoKyosoryokuTokuteiJigyonendoFrom1, r.NSangyoKyosoryokuTokuteiJigyonendoFrom1)
        SetNValue(Me.txtSangyoKyosoryokuTokuteiJigyonendoTo1, r.NSangyoKyosoryokuTokuteiJigyonendoTo1)
        SetNValue(Me.txtSangyoKyosoryokuTokuteiKojoKanogaku1, r.NSangyoKyosoryokuTokuteiKojoKanogaku1)
        SetNValue(Me.txtSangyoKyosoryokuTokuteiChokaKoseigaku1, r.NSangyoKyosoryokuTokuteiChokaKoseigaku1)
        SetNValue(Me.txtSangyoKyosoryokuTokuteiJigyonendoFrom2, r.NSangyoKyosoryokuTokuteiJigyonendoFrom2)
        SetNValue(Me.txtSangyoKyosoryokuTokuteiJigyonendoTo2, r.NSangyoKyosoryokuTokuteiJigyonendoTo2)
        SetNValue(Me.txtSangyoKyosoryokuTokuteiKojoKanogaku2, r.NSangyoKyosoryokuTokuteiKojoKanogaku2)
        SetNValue(Me.txtSangyoKyosoryokuTokuteiChokaKoseigaku2, r.NSangyoKyosoryokuTokuteiChokaKoseigaku2)
        SetNValue(Me.txtSangyoKyosoryokuTokuteiJigyonendoFrom3, r.NSangyoKyosoryokuTokuteiJigyonendoFrom3)
        SetNValue(Me.txtSangyoKyosoryokuTokuteiJigyonendoTo3, r.NSangyoKyosoryokuTokuteiJigyonendoTo3)
        SetNValue(Me.txtSangyoKyosoryokuTokuteiKojoKanogaku3, r.NSangyoKyosoryokuTokuteiKojoKanogaku3)
        SetNValue(Me.txtSangyoKyosoryokuTokuteiChokaKoseigaku3, r.NSangyoKyosoryokuTokuteiChokaKoseigaku3)
        SetNValue(Me.txtSangyoKyosoryokuTokuteiJigyonendoFrom4, r.NSangyoKyosoryokuTokuteiJigyonendoFrom4)
        SetNValue(Me.txtSangyoKyosoryokuTokuteiJigyonendoTo4, r.NSangyoKyosoryokuTokuteiJigyonendoTo4)
        SetNValue(Me.txtSangyoKyosoryokuTokuteiKojoKanogaku4, r.NSangyoKyosoryokuTokuteiKojoKanogaku4)
        SetNValue(Me.txtSangyoKyosoryokuTokuteiChokaKoseigaku4, r.NSangyoKyosoryokuTokuteiChokaKoseigaku4)
        ' As in the other blocks, the Tokutei totals close the block and are placed after every
        ' numbered slot.
        SetNValue(Me.txtSangyoKyosoryokuTokuteiKojoKanogakuZenkiKei, r.NSangyoKyosoryokuTokuteiKojoKanogakuZenkiKei)
        SetNValue(Me.txtSangyoKyosoryokuTokuteiChokaKoseigakuZenkiKei, r.NSangyoKyosoryokuTokuteiChokaKoseigakuZenkiKei)

        '中小事業者が特定復興産業集積区域内において機械等を取得した場合（復興産業集積区域内における特例）
        SetNValue(Me.txtFukkoSangyoKikaiShutokuJigyonendoFrom1, r.NFukkoSangyoKikaiShutokuJigyonendoFrom1)
        ' The reconstruction-zone machinery block mirrors the Okinawa layout: four slots with
        ' TokiKojoKanogaku deductibles, plus two totals, for 18 bindings.
        SetNValue(Me.txtFukkoSangyoKikaiShutokuJigyonendoTo1, r.NFukkoSangyoKikaiShutokuJigyonendoTo1)
        SetNValue(Me.txtFukkoSangyoKikaiShutokuTokiKojoKanogaku1, r.NFukkoSangyoKikaiShutokuTokiKojoKanogaku1)
        SetNValue(Me.txtFukkoSangyoKikaiShutokuChokaKoseigaku1, r.NFukkoSangyoKikaiShutokuChokaKoseigaku1)
        SetNValue(Me.txtFukkoSangyoKikaiShutokuJigyonendoFrom2, r.NFukkoSangyoKikaiShutokuJigyonendoFrom2)
        SetNValue(Me.txtFukkoSangyoKikaiShutokuJigyonendoTo2, r.NFukkoSangyoKikaiShutokuJigyonendoTo2)
        SetNValue(Me.txtFukkoSangyoKikaiShutokuTokiKojoKanogaku2, r.NFukkoSangyoKikaiShutokuTokiKojoKanogaku2)
        SetNValue(Me.txtFukkoSangyoKikaiShutokuChokaKoseigaku2, r.NFukkoSangyoKikaiShutokuChokaKoseigaku2)
        SetNValue(Me.txtFukkoSangyoKikaiShutokuJigyonendoFrom3, r.NFukkoSangyoKikaiShutokuJigyonendoFrom3)
        SetNValue(Me.txtFukkoSangyoKikaiShutokuJigyonendoTo3, r.NFukkoSangyoKikaiShutokuJigyonendoTo3)
        SetNValue(Me.txtFukkoSangyoKikaiShutokuTokiKojoKanogaku3, r.NFukkoSangyoKikaiShutokuTokiKojoKanogaku3)
        SetNValue(Me.txtFukkoSangyoKikaiShutokuChokaKoseigaku3, r.NFukkoSangyoKikaiShutokuChokaKoseigaku3)
        SetNValue(Me.txtFukkoSangyoKikaiShutokuJigyonendoFrom4, r.NFukkoSangyoKikaiShutokuJigyonendoFrom4)
        SetNValue(Me.txtFukkoSangyoKikaiShutokuJigyonendoTo4, r.NFukkoSangyoKikaiShutokuJigyonendoTo4)
        SetNValue(Me.txtFukkoSangyoKikaiShutokuTokiKojoKanogaku4, r.NFukkoSangyoKikaiShutokuTokiKojoKanogaku4)
        SetNValue(Me.txtFukkoSangyoKikaiShutokuChokaKoseigaku4, r.NFukkoSangyoKikaiShutokuChokaKoseigaku4)
        SetNValue(Me.txtFukkoSangyoKikaiShutokuKojoKanogakuZenkiKei, r.NFukkoSangyoKikaiShutokuKojoKanogakuZenkiKei)
        ' This is the last binding, so the whole method makes 10 + 18 + 10 + 41 + 14 + 18 + 18 =
        ' 129 SetNValue calls and 6 IsOverWrite assignments. Any new field on the schedule must be
        ' added here to appear on screen.
        SetNValue(Me.txtFukkoSangyoKikaiShutokuChokaKoseigakuZenkiKei, r.NFukkoSangyoKikaiShutokuChokaKoseigakuZenkiKei)

    End Sub

#End Region

End Class

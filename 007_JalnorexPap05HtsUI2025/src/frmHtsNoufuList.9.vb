' Fills the form's numbered amount boxes from rows of the typed table
' NoufuListMeisaiData.M_HtsNoufuListMeisai. Each block looks up one row by UserContext.JimushoID,
' UserContext.Komonsaki.NaibuID and a two-character detail code, then writes that row's amount
' columns into a fixed set of text boxes through HtsCommon.SetNValue. Most blocks first pass each
' amount through DecimalUtil.CutDecimal with the form's MaxValue and MinValue, but the code 19, 20
' and 21 rows are written unchanged. For those rows the code also chooses between the Up and Down
' amount columns and copies Kbn flags into each box's IsOverWrite. The code 19 and 20 rows are
' read only when the client's FromJigyoNendo passes a date check, and the code 20 block also reads
' the first row of HtsNoufuListInputData's basic-info table.
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.UI.ServiceGateway
Imports Jalnorex.Pap05.Hts.Data2025


Partial Public Class frmHtsNoufuList
    Inherits frmHtsNoufuListTreePageBase

    ''' <summary>
    '''   画面へのデータ表示
    ''' </summary>
    Private Sub SetHtsNoufuListMeisai()

        ' With no detail rows at all the method returns before any lookup. Nothing is cleared, so
        ' every box keeps whatever value it already showed.
        If NoufuListMeisaiData.M_HtsNoufuListMeisai.Count = 0 Then
            Return
        End If

        '○法人1「前年決算済額　税額」
        Dim h_hojinzei_01 As HtsNoufuListMeisaiData.M_HtsNoufuListMeisaiRow =
            NoufuListMeisaiData.M_HtsNoufuListMeisai.FindByJimushoIDNaibuIDMeisaiID(UserContext.JimushoID, UserContext.Komonsaki.NaibuID, "01")
        ' The FindBy lookup returns Nothing when no row matches this JimushoID, NaibuID and code
        ' 01. A fresh row from NewM_HtsNoufuListMeisaiRow then stands in so the six reads below
        ' have an object. The new row is only created and is never added to the table.
        If IsNothing(h_hojinzei_01) Then
            h_hojinzei_01 = NoufuListMeisaiData.M_HtsNoufuListMeisai.NewM_HtsNoufuListMeisaiRow
        End If
        ' Every CutDecimal block uses the same column-to-box mapping: Nenzei to box 1,
        ' YoteichukanNofu to 2, ShinkokuNofuDown to 3, MikomiNofu to 4, SashihikiNofuDown to 5 and
        ' RaikiyoteiNofu to 6. Where a block writes both Up and Down columns, the boxes are split
        ' into _1 and _2.
        HtsCommon.SetNValue(txtHojinzei1, DecimalUtil.CutDecimal(h_hojinzei_01.Nenzei, MaxValue, MinValue))
        '○法人2「予定中間納付額　税額」
        HtsCommon.SetNValue(txtHojinzei2, DecimalUtil.CutDecimal(h_hojinzei_01.YoteichukanNofu, MaxValue, MinValue))
        '○法人3「確定（又は修正）申告税額」
        HtsCommon.SetNValue(txtHojinzei3, DecimalUtil.CutDecimal(h_hojinzei_01.ShinkokuNofuDown, MaxValue, MinValue))
        '○法人4「未納額（複数延滞の場合は合算）　税額」
        HtsCommon.SetNValue(txtHojinzei4, DecimalUtil.CutDecimal(h_hojinzei_01.MikomiNofu, MaxValue, MinValue))
        '○法人5「差引納付額　税額」
        HtsCommon.SetNValue(txtHojinzei5, DecimalUtil.CutDecimal(h_hojinzei_01.SashihikiNofuDown, MaxValue, MinValue))
        '○法人6「来期予定納付額　税額」
        HtsCommon.SetNValue(txtHojinzei6, DecimalUtil.CutDecimal(h_hojinzei_01.RaikiyoteiNofu, MaxValue, MinValue))

        '○「所得税関係」
        Dim h_kojoShotokuzei_02 As HtsNoufuListMeisaiData.M_HtsNoufuListMeisaiRow =
            NoufuListMeisaiData.M_HtsNoufuListMeisai.FindByJimushoIDNaibuIDMeisaiID(UserContext.JimushoID, UserContext.Komonsaki.NaibuID, "02")
        '♦控除所得税1「前年決算済額　税額」
        HtsCommon.SetNValue(txtKojoShotokuzei1, DecimalUtil.CutDecimal(h_kojoShotokuzei_02.Nenzei, MaxValue, MinValue))
        '♦控除所得税2「現在納付額　税額」
        HtsCommon.SetNValue(txtKojoShotokuzei2, DecimalUtil.CutDecimal(h_kojoShotokuzei_02.YoteichukanNofu, MaxValue, MinValue))
        '♦控除所得税4「未納額（複数延滞の場合は合算）　税額」
        HtsCommon.SetNValue(txtKojoShotokuzei4, DecimalUtil.CutDecimal(h_kojoShotokuzei_02.ShinkokuNofuUp, MaxValue, MinValue))
        '♦控除所得税5-1「追加所得税　差引納付額　税額」
        HtsCommon.SetNValue(txtKojoShotokuzei5_1, DecimalUtil.CutDecimal(h_kojoShotokuzei_02.SashihikiNofuUp, MaxValue, MinValue))
        '♦控除所得税5-2「その他の所得税　差引納付額　税額」
        HtsCommon.SetNValue(txtKojoShotokuzei5_2, DecimalUtil.CutDecimal(h_kojoShotokuzei_02.SashihikiNofuDown, MaxValue, MinValue))

        ' The code 19 and 20 blocks run only when FromJigyoNendo is strictly later than the date
        ' literal. For an equal or earlier value their boxes are not touched and keep their prior
        ' contents. VB date literals read month/day/year.
        If #9/30/2014# < UserContext.Komonsaki.FromJigyoNendo Then
            ' Unlike the code 01 block, a missing row here is not replaced by a new one. The
            ' Nothing check skips the whole block instead, and amounts reach SetNValue raw,
            ' without CutDecimal.
            Dim chihoHojinZei_01 As HtsNoufuListMeisaiData.M_HtsNoufuListMeisaiRow =
            NoufuListMeisaiData.M_HtsNoufuListMeisai.FindByJimushoIDNaibuIDMeisaiID(UserContext.JimushoID, UserContext.Komonsaki.NaibuID, "19")
            If Not IsNothing(chihoHojinZei_01) Then
                HtsCommon.SetNValue(txtChihoHojinZei1, chihoHojinZei_01.Nenzei)
                HtsCommon.SetNValue(txtChihoHojinZei2, chihoHojinZei_01.YoteichukanNofu)
                ' Boxes 2, 3 and 5 take IsOverWrite straight from the row's Kbn flags with no
                ' UseOverWrite check. Only box 6 further down checks UseOverWrite first.
                txtChihoHojinZei2.IsOverWrite = chihoHojinZei_01.YoteichukanNofuKbn
                ' Box 3 shows ShinkokuNofuUp only when ShinkokuNofuDownKbn is True and Up is
                ' non-zero; otherwise it shows ShinkokuNofuDown. For example, with Kbn True, Up
                ' 500 and Down 300 the box shows 500. With Kbn True and Up 0 it shows 300. With
                ' Kbn False it shows 300 whatever Up holds.
                If chihoHojinZei_01.ShinkokuNofuDownKbn AndAlso chihoHojinZei_01.ShinkokuNofuUp <> 0 Then
                    HtsCommon.SetNValue(txtChihoHojinZei3, chihoHojinZei_01.ShinkokuNofuUp)
                Else
                    HtsCommon.SetNValue(txtChihoHojinZei3, chihoHojinZei_01.ShinkokuNofuDown)
                End If
                ' The same ShinkokuNofuDownKbn that picked the column above becomes the overwrite
                ' flag, set after the value is written.
                txtChihoHojinZei3.IsOverWrite = chihoHojinZei_01.ShinkokuNofuDownKbn
                HtsCommon.SetNValue(txtChihoHojinZei4, chihoHojinZei_01.MikomiNofu)
                ' Box 5 repeats the box 3 choice with the Sashihiki pair. It shows SashihikiNofuUp
                ' when SashihikiNofuDownKbn is True and Up is non-zero, else SashihikiNofuDown,
                ' and that same flag then goes to IsOverWrite.
                If chihoHojinZei_01.SashihikiNofuDownKbn AndAlso chihoHojinZei_01.SashihikiNofuUp <> 0 Then
                    HtsCommon.SetNValue(txtChihoHojinZei5, chihoHojinZei_01.SashihikiNofuUp)
                Else
                    HtsCommon.SetNValue(txtChihoHojinZei5, chihoHojinZei_01.SashihikiNofuDown)
                End If
                txtChihoHojinZei5.IsOverWrite = chihoHojinZei_01.SashihikiNofuDownKbn
                HtsCommon.SetNValue(txtChihoHojinZei6, chihoHojinZei_01.RaikiyoteiNofu)
                ' Box 6 gets its overwrite flag only when the control has UseOverWrite on.
                ' Otherwise IsOverWrite keeps whatever value it had before this call.
                If txtChihoHojinZei6.UseOverWrite Then
                    txtChihoHojinZei6.IsOverWrite = chihoHojinZei_01.RaikiyoteiNofuKbn
                End If
            End If
            ' Code 20 is looked up separately from code 19, so either block may run while the
            ' other is skipped because its row is missing.
            Dim chihoHojinZeiKojo_01 As HtsNoufuListMeisaiData.M_HtsNoufuListMeisaiRow =
                NoufuListMeisaiData.M_HtsNoufuListMeisai.FindByJimushoIDNaibuIDMeisaiID(UserContext.JimushoID, UserContext.Komonsaki.NaibuID, "20")
            If Not IsNothing(chihoHojinZeiKojo_01) Then
                HtsCommon.SetNValue(txtChihoHojinZeiKojo1, chihoHojinZeiKojo_01.Nenzei)
                HtsCommon.SetNValue(txtChihoHojinZeiKojo2, chihoHojinZeiKojo_01.YoteichukanNofu)
                txtChihoHojinZeiKojo2.IsOverWrite = chihoHojinZeiKojo_01.YoteichukanNofuKbn
                ' Box 3 takes ShinkokuNofuUp when Up is non-zero and either the first basic-info
                ' row's ShinkokuKbn is anything but "1" or ShinkokuNofuDownKbn is True; otherwise
                ' it takes ShinkokuNofuDown. With ShinkokuKbn "1", Kbn False and Up 500 it shows
                ' Down. With ShinkokuKbn "2", Kbn False and Up 500 it shows 500. Indexing
                ' M_HtsBasicInfo(0) needs at least one basic-info row.
                If (HtsNoufuListInputData.HtsBasicInfoData.M_HtsBasicInfo(0).ShinkokuKbn <> "1" OrElse chihoHojinZeiKojo_01.ShinkokuNofuDownKbn) _
                AndAlso chihoHojinZeiKojo_01.ShinkokuNofuUp <> 0 Then
                    '納税消費の入力できる項目
                    HtsCommon.SetNValue(txtChihoHojinZeiKojo3, chihoHojinZeiKojo_01.ShinkokuNofuUp)
                Else
                    '納税消費の入力できないの項目
                    HtsCommon.SetNValue(txtChihoHojinZeiKojo3, chihoHojinZeiKojo_01.ShinkokuNofuDown)
                End If
                ' This flag is guarded by UseOverWrite, unlike boxes 2, 5_1 and 5_2 of the same
                ' row, which are set unconditionally.
                If txtChihoHojinZeiKojo3.UseOverWrite Then
                    txtChihoHojinZeiKojo3.IsOverWrite = chihoHojinZeiKojo_01.ShinkokuNofuDownKbn
                End If
                ' Code 20 writes no box 4 or 6. Its Sashihiki pair goes to two boxes, Up to 5_1
                ' and Down to 5_2, each with its own Kbn flag, so no Up/Down choice is made here.
                HtsCommon.SetNValue(txtChihoHojinZeiKojo5_1, chihoHojinZeiKojo_01.SashihikiNofuUp)
                txtChihoHojinZeiKojo5_1.IsOverWrite = chihoHojinZeiKojo_01.SashihikiNofuUpKbn
                HtsCommon.SetNValue(txtChihoHojinZeiKojo5_2, chihoHojinZeiKojo_01.SashihikiNofuDown)
                txtChihoHojinZeiKojo5_2.IsOverWrite = chihoHojinZeiKojo_01.SashihikiNofuDownKbn
            End If
        End If

        ' Code 21 is read whatever the FromJigyoNendo check gave and is skipped only when its row
        ' is missing. Its values are written raw, and no overwrite flags are set.
        Dim hojinzeiKei_01 As HtsNoufuListMeisaiData.M_HtsNoufuListMeisaiRow =
            NoufuListMeisaiData.M_HtsNoufuListMeisai.FindByJimushoIDNaibuIDMeisaiID(UserContext.JimushoID, UserContext.Komonsaki.NaibuID, "21")
        If Not IsNothing(hojinzeiKei_01) Then
            HtsCommon.SetNValue(txtHojinzeiKei1, hojinzeiKei_01.Nenzei)
            HtsCommon.SetNValue(txtHojinzeiKei2, hojinzeiKei_01.YoteichukanNofu)
            ' Both ShinkokuNofu columns are shown here, but box 3_2 takes Up and box 3 takes Down.
            ' The 07, 08 and 11 blocks instead put Up in 3_1 and Down in 3_2.
            HtsCommon.SetNValue(txtHojinzeiKei3_2, hojinzeiKei_01.ShinkokuNofuUp)
            HtsCommon.SetNValue(txtHojinzeiKei3, hojinzeiKei_01.ShinkokuNofuDown)
            HtsCommon.SetNValue(txtHojinzeiKei4, hojinzeiKei_01.MikomiNofu)
            HtsCommon.SetNValue(txtHojinzeiKei5_1, hojinzeiKei_01.SashihikiNofuUp)
            HtsCommon.SetNValue(txtHojinzeiKei5_2, hojinzeiKei_01.SashihikiNofuDown)
            HtsCommon.SetNValue(txtHojinzeiKei6, hojinzeiKei_01.RaikiyoteiNofu)
        End If

        '○事業税関係
        '19:＊(地方）法人税 "02-19-税額(予定中間納付额)"
        '20:＊（地方）法人税控除所得税 "02-20-税額(予定中間納付额)"
        '03:事業税 "00-03-金額"
        Dim h_jigyozei_03 As HtsNoufuListMeisaiData.M_HtsNoufuListMeisaiRow =
            NoufuListMeisaiData.M_HtsNoufuListMeisai.FindByJimushoIDNaibuIDMeisaiID(UserContext.JimushoID, UserContext.Komonsaki.NaibuID, "03")
        '法人1「前年決算済額　税額」
        HtsCommon.SetNValue(txtJigyozei1, DecimalUtil.CutDecimal(h_jigyozei_03.Nenzei, MaxValue, MinValue))
        '法人2「予定中間納付額　税額」
        HtsCommon.SetNValue(txtJigyozei2, DecimalUtil.CutDecimal(h_jigyozei_03.YoteichukanNofu, MaxValue, MinValue))
        '法人3「確定（又は修正）申告税額」
        HtsCommon.SetNValue(txtJigyozei3, DecimalUtil.CutDecimal(h_jigyozei_03.ShinkokuNofuDown, MaxValue, MinValue))
        '法人4「未納額（複数延滞の場合は合算）　税額」
        HtsCommon.SetNValue(txtJigyozei4, DecimalUtil.CutDecimal(h_jigyozei_03.MikomiNofu, MaxValue, MinValue))
        '法人5「差引納付額　税額」
        HtsCommon.SetNValue(txtJigyozei5, DecimalUtil.CutDecimal(h_jigyozei_03.SashihikiNofuDown, MaxValue, MinValue))
        '法人6「来期予定納付額　税額」
        HtsCommon.SetNValue(txtJigyozei6, DecimalUtil.CutDecimal(h_jigyozei_03.RaikiyoteiNofu, MaxValue, MinValue))

        'C02 四 地方法人特別税 "00-04-金額"
        '16:地方法人特別税 "02-16-税額(予定中間納付额)"
        Dim h_chihohojintokubetsuzei_04 As HtsNoufuListMeisaiData.M_HtsNoufuListMeisaiRow =
            NoufuListMeisaiData.M_HtsNoufuListMeisai.FindByJimushoIDNaibuIDMeisaiID(UserContext.JimushoID, UserContext.Komonsaki.NaibuID, "16")
        '法人1「前年決算済額　税額」
        HtsCommon.SetNValue(txtChihohojintokubetsuzei1, DecimalUtil.CutDecimal(h_chihohojintokubetsuzei_04.Nenzei, MaxValue, MinValue))
        '法人2「予定中間納付額　税額」
        HtsCommon.SetNValue(txtChihohojintokubetsuzei2, DecimalUtil.CutDecimal(h_chihohojintokubetsuzei_04.YoteichukanNofu, MaxValue, MinValue))
        '法人3「確定（又は修正）申告税額」
        HtsCommon.SetNValue(txtChihohojintokubetsuzei3, DecimalUtil.CutDecimal(h_chihohojintokubetsuzei_04.ShinkokuNofuDown, MaxValue, MinValue))
        '法人4「未納額（複数延滞の場合は合算）　税額」
        HtsCommon.SetNValue(txtChihohojintokubetsuzei4, DecimalUtil.CutDecimal(h_chihohojintokubetsuzei_04.MikomiNofu, MaxValue, MinValue))
        '法人5「差引納付額　税額」
        HtsCommon.SetNValue(txtChihohojintokubetsuzei5, DecimalUtil.CutDecimal(h_chihohojintokubetsuzei_04.SashihikiNofuDown, MaxValue, MinValue))
        '法人6「来期予定納付額　税額」
        HtsCommon.SetNValue(txtChihohojintokubetsuzei6, DecimalUtil.CutDecimal(h_chihohojintokubetsuzei_04.RaikiyoteiNofu, MaxValue, MinValue))

        '○道府県民税割額  "01-05-年額"
        Dim h_dofukenHojinzeiWarigaku_05 As HtsNoufuListMeisaiData.M_HtsNoufuListMeisaiRow =
            NoufuListMeisaiData.M_HtsNoufuListMeisai.FindByJimushoIDNaibuIDMeisaiID(UserContext.JimushoID, UserContext.Komonsaki.NaibuID, "05")
        '法人1「前年決算済額　税額」
        HtsCommon.SetNValue(txtDofukenHojinzeiWarigaku1, DecimalUtil.CutDecimal(h_dofukenHojinzeiWarigaku_05.Nenzei, MaxValue, MinValue))
        '法人2「予定中間納付額　税額」
        HtsCommon.SetNValue(txtDofukenHojinzeiWarigaku2, DecimalUtil.CutDecimal(h_dofukenHojinzeiWarigaku_05.YoteichukanNofu, MaxValue, MinValue))
        '法人3「確定（又は修正）申告税額」
        HtsCommon.SetNValue(txtDofukenHojinzeiWarigaku3, DecimalUtil.CutDecimal(h_dofukenHojinzeiWarigaku_05.ShinkokuNofuDown, MaxValue, MinValue))
        'o	法人4「未納額（複数延滞の場合は合算）　税額」 	              非表示とする
        '法人6「来期予定納付額　税額」
        HtsCommon.SetNValue(txtDofukenHojinzeiWarigaku6, DecimalUtil.CutDecimal(h_dofukenHojinzeiWarigaku_05.RaikiyoteiNofu, MaxValue, MinValue))

        ' The 05 block above writes no box 4 or 5, and neither do the 09 and 10 blocks. Like every
        ' remaining code except 21, the 06 row is used with no Nothing check, so it must be in the
        ' table when this method runs.
        Dim h_dofukenKintoWarigaku_06 As HtsNoufuListMeisaiData.M_HtsNoufuListMeisaiRow =
            NoufuListMeisaiData.M_HtsNoufuListMeisai.FindByJimushoIDNaibuIDMeisaiID(UserContext.JimushoID, UserContext.Komonsaki.NaibuID, "06")
        ''○道府県民税均等割額  "01-06年額" 
        '法人1「前年決算済額　税額」
        HtsCommon.SetNValue(txtDofukenKintoWarigaku1, DecimalUtil.CutDecimal(h_dofukenKintoWarigaku_06.Nenzei, MaxValue, MinValue))
        '法人2「予定中間納付額　税額」
        HtsCommon.SetNValue(txtDofukenKintoWarigaku2, DecimalUtil.CutDecimal(h_dofukenKintoWarigaku_06.YoteichukanNofu, MaxValue, MinValue))
        '法人3「確定（又は修正）申告税額」
        HtsCommon.SetNValue(txtDofukenKintoWarigaku3, DecimalUtil.CutDecimal(h_dofukenKintoWarigaku_06.ShinkokuNofuDown, MaxValue, MinValue))
        '法人4「未納額（複数延滞の場合は合算）　税額」
        '但し　03，06から欄を削除した場合 当欄も非表示とする
        '法人6「来期予定納付額　税額」
        HtsCommon.SetNValue(txtDofukenKintoWarigaku4, DecimalUtil.CutDecimal(h_dofukenKintoWarigaku_06.RaikiyoteiNofu, MaxValue, MinValue))

        ' Code 07 is shown as stored, and nothing is summed from the codes above it. Columns 3 and
        ' 5 each fill two boxes, Up in _1 and Down in _2.
        Dim jonai_Dofukenminzeikei_07 As HtsNoufuListMeisaiData.M_HtsNoufuListMeisaiRow =
            NoufuListMeisaiData.M_HtsNoufuListMeisai.FindByJimushoIDNaibuIDMeisaiID(UserContext.JimushoID, UserContext.Komonsaki.NaibuID, "07")
        '○道府県民税計
        '法人1「前年決算済額　税額」
        HtsCommon.SetNValue(txtDofukenminzeiKei1, DecimalUtil.CutDecimal(jonai_Dofukenminzeikei_07.Nenzei, MaxValue, MinValue))
        '法人2「予定中間納付額　税額」
        HtsCommon.SetNValue(txtDofukenminzeiKei2, DecimalUtil.CutDecimal(jonai_Dofukenminzeikei_07.YoteichukanNofu, MaxValue, MinValue))
        '法人3「確定（又は修正）申告税額」
        HtsCommon.SetNValue(txtDofukenminzeiKei3_1, DecimalUtil.CutDecimal(jonai_Dofukenminzeikei_07.ShinkokuNofuUp, MaxValue, MinValue))
        ' The Down value lands in 3_2, right after the Up value went to 3_1. Swapping these would
        ' change which box each column fills.
        HtsCommon.SetNValue(txtDofukenminzeiKei3_2, DecimalUtil.CutDecimal(jonai_Dofukenminzeikei_07.ShinkokuNofuDown, MaxValue, MinValue))
        '法人4「未納額（複数延滞の場合は合算）　税額」
        HtsCommon.SetNValue(txtDofukenminzeiKei4, DecimalUtil.CutDecimal(jonai_Dofukenminzeikei_07.MikomiNofu, MaxValue, MinValue))
        '法人5「差引納付額　税額」
        HtsCommon.SetNValue(txtDofukenminzeiKei5_1, DecimalUtil.CutDecimal(jonai_Dofukenminzeikei_07.SashihikiNofuUp, MaxValue, MinValue))
        ' Box 5_2 takes SashihikiNofuDown, mirroring the 3_1/3_2 split for the Shinkoku pair.
        HtsCommon.SetNValue(txtDofukenminzeiKei5_2, DecimalUtil.CutDecimal(jonai_Dofukenminzeikei_07.SashihikiNofuDown, MaxValue, MinValue))
        '法人6「来期予定納付額　税額」
        HtsCommon.SetNValue(txtDofukenminzeiKei6, DecimalUtil.CutDecimal(jonai_Dofukenminzeikei_07.RaikiyoteiNofu, MaxValue, MinValue))

        '○事業税道府県民税計
        Dim jonai_Dofukenminzeikei_08 As HtsNoufuListMeisaiData.M_HtsNoufuListMeisaiRow =
            NoufuListMeisaiData.M_HtsNoufuListMeisai.FindByJimushoIDNaibuIDMeisaiID(UserContext.JimushoID, UserContext.Komonsaki.NaibuID, "08")
        ' 法人1「前年決算済額　税額」
        HtsCommon.SetNValue(txtJigyozeiDofukenminzeiKei1, DecimalUtil.CutDecimal(jonai_Dofukenminzeikei_08.Nenzei, MaxValue, MinValue))
        '法人2「予定中間納付額　税額」
        HtsCommon.SetNValue(txtJigyozeiDofukenminzeiKei2, DecimalUtil.CutDecimal(jonai_Dofukenminzeikei_08.YoteichukanNofu, MaxValue, MinValue))
        '法人3「確定（又は修正）申告税額」
        HtsCommon.SetNValue(txtJigyozeiDofukenminzeiKei3_1, DecimalUtil.CutDecimal(jonai_Dofukenminzeikei_08.ShinkokuNofuUp, MaxValue, MinValue))
        ' Code 08 follows the same Up-in-_1, Down-in-_2 split as code 07 for its column 3.
        HtsCommon.SetNValue(txtJigyozeiDofukenminzeiKei3_2, DecimalUtil.CutDecimal(jonai_Dofukenminzeikei_08.ShinkokuNofuDown, MaxValue, MinValue))
        '法人4「未納額（複数延滞の場合は合算）　税額」
        HtsCommon.SetNValue(txtJigyozeiDofukenminzeiKei4, DecimalUtil.CutDecimal(jonai_Dofukenminzeikei_08.MikomiNofu, MaxValue, MinValue))
        '法人5「差引納付額　税額」
        HtsCommon.SetNValue(txtJigyozeiDofukenminzeiKei5_1, DecimalUtil.CutDecimal(jonai_Dofukenminzeikei_08.SashihikiNofuUp, MaxValue, MinValue))
        ' Down goes to 5_2 here. Box 6 of this block is named 6_2, and no 6_1 box is written.
        HtsCommon.SetNValue(txtJigyozeiDofukenminzeiKei5_2, DecimalUtil.CutDecimal(jonai_Dofukenminzeikei_08.SashihikiNofuDown, MaxValue, MinValue))
        '法人6「来期予定納付額　税額」
        HtsCommon.SetNValue(txtJigyozeiDofukenminzeiKei6_2, DecimalUtil.CutDecimal(jonai_Dofukenminzeikei_08.RaikiyoteiNofu, MaxValue, MinValue))

        '○市町村民税法人税割額 "01-09-年額"
        Dim h_shityosonHojinzeiWarigaku_09 As HtsNoufuListMeisaiData.M_HtsNoufuListMeisaiRow =
            NoufuListMeisaiData.M_HtsNoufuListMeisai.FindByJimushoIDNaibuIDMeisaiID(UserContext.JimushoID, UserContext.Komonsaki.NaibuID, "09")
        '法人1「前年決算済額　税額」
        HtsCommon.SetNValue(txtShityosonHojinzeiWarigaku1, DecimalUtil.CutDecimal(h_shityosonHojinzeiWarigaku_09.Nenzei, MaxValue, MinValue))
        '法人2「予定中間納付額　税額」
        HtsCommon.SetNValue(txtShityosonHojinzeiWarigaku2, DecimalUtil.CutDecimal(h_shityosonHojinzeiWarigaku_09.YoteichukanNofu, MaxValue, MinValue))
        '法人3「確定（又は修正）申告税額」
        HtsCommon.SetNValue(txtShityosonHojinzeiWarigaku3, DecimalUtil.CutDecimal(h_shityosonHojinzeiWarigaku_09.ShinkokuNofuDown, MaxValue, MinValue))
        '法人6「来期予定納付額　税額」
        HtsCommon.SetNValue(txtShityosonHojinzeiWarigaku6, DecimalUtil.CutDecimal(h_shityosonHojinzeiWarigaku_09.RaikiyoteiNofu, MaxValue, MinValue))

        '○市町村民税均等割額  "01-10-年額" 
        Dim h_shityosonKintoWarigaku_10 As HtsNoufuListMeisaiData.M_HtsNoufuListMeisaiRow =
            NoufuListMeisaiData.M_HtsNoufuListMeisai.FindByJimushoIDNaibuIDMeisaiID(UserContext.JimushoID, UserContext.Komonsaki.NaibuID, "10")
        '法人1「前年決算済額　税額」
        HtsCommon.SetNValue(txtShityosonKintoWarigaku1, DecimalUtil.CutDecimal(h_shityosonKintoWarigaku_10.Nenzei, MaxValue, MinValue))
        '法人2「予定中間納付額　税額」
        HtsCommon.SetNValue(txtShityosonKintoWarigaku2, DecimalUtil.CutDecimal(h_shityosonKintoWarigaku_10.YoteichukanNofu, MaxValue, MinValue))
        '法人3「確定（又は修正）申告税額」
        HtsCommon.SetNValue(txtShityosonKintoWarigaku3, DecimalUtil.CutDecimal(h_shityosonKintoWarigaku_10.ShinkokuNofuDown, MaxValue, MinValue))
        '法人6「来期予定納付額　税額」
        HtsCommon.SetNValue(txtShityosonKintoWarigaku6, DecimalUtil.CutDecimal(h_shityosonKintoWarigaku_10.RaikiyoteiNofu, MaxValue, MinValue))

        '○法人市町村民税計  "01-11-年額" 
        Dim jonai_Shityosonminzeikei_11 As HtsNoufuListMeisaiData.M_HtsNoufuListMeisaiRow =
            NoufuListMeisaiData.M_HtsNoufuListMeisai.FindByJimushoIDNaibuIDMeisaiID(UserContext.JimushoID, UserContext.Komonsaki.NaibuID, "11")
        '法人1「前年決算済額　税額」
        HtsCommon.SetNValue(txtShityosonminzei1, DecimalUtil.CutDecimal(jonai_Shityosonminzeikei_11.Nenzei, MaxValue, MinValue))
        '法人2「予定中間納付額　税額」
        HtsCommon.SetNValue(txtShityosonminzei2, DecimalUtil.CutDecimal(jonai_Shityosonminzeikei_11.YoteichukanNofu, MaxValue, MinValue))
        '法人3「確定（又は修正）申告税額」
        HtsCommon.SetNValue(txtShityosonminzei3_1, DecimalUtil.CutDecimal(jonai_Shityosonminzeikei_11.ShinkokuNofuUp, MaxValue, MinValue))
        ' Code 11 uses the same Up/Down split as 07 and 08, with box 3_2 getting ShinkokuNofuDown.
        HtsCommon.SetNValue(txtShityosonminzei3_2, DecimalUtil.CutDecimal(jonai_Shityosonminzeikei_11.ShinkokuNofuDown, MaxValue, MinValue))
        '法人4「未納額（複数延滞の場合は合算）　税額」
        HtsCommon.SetNValue(txtShityosonminzei4, DecimalUtil.CutDecimal(jonai_Shityosonminzeikei_11.MikomiNofu, MaxValue, MinValue))
        '法人5「差引納付額　税額」
        HtsCommon.SetNValue(txtShityosonminzei5_1, DecimalUtil.CutDecimal(jonai_Shityosonminzeikei_11.SashihikiNofuUp, MaxValue, MinValue))
        ' Box 5_2 takes SashihikiNofuDown, after Up went to 5_1.
        HtsCommon.SetNValue(txtShityosonminzei5_2, DecimalUtil.CutDecimal(jonai_Shityosonminzeikei_11.SashihikiNofuDown, MaxValue, MinValue))
        '法人6「来期予定納付額　税額」
        HtsCommon.SetNValue(txtShityosonminzei6, DecimalUtil.CutDecimal(jonai_Shityosonminzeikei_11.RaikiyoteiNofu, MaxValue, MinValue))

        '■消費税関係
        '12:消費税(国税分) "00-12"
        Dim h_shohizei_12 As HtsNoufuListMeisaiData.M_HtsNoufuListMeisaiRow =
            NoufuListMeisaiData.M_HtsNoufuListMeisai.FindByJimushoIDNaibuIDMeisaiID(UserContext.JimushoID, UserContext.Komonsaki.NaibuID, "12")
        '法人1「前年決算済額　税額」
        HtsCommon.SetNValue(txtShohizei1, DecimalUtil.CutDecimal(h_shohizei_12.Nenzei, MaxValue, MinValue))
        '法人2「予定中間納付額　税額」
        HtsCommon.SetNValue(txtShohizei2, DecimalUtil.CutDecimal(h_shohizei_12.YoteichukanNofu, MaxValue, MinValue))
        '法人3「確定（又は修正）申告税額」
        HtsCommon.SetNValue(txtShohizei3, DecimalUtil.CutDecimal(h_shohizei_12.ShinkokuNofuDown, MaxValue, MinValue))
        '法人4「未納額（複数延滞の場合は合算）　税額」
        HtsCommon.SetNValue(txtShohizei4, DecimalUtil.CutDecimal(h_shohizei_12.MikomiNofu, MaxValue, MinValue))
        '法人5「差引納付額　税額」
        HtsCommon.SetNValue(txtShohizei5, DecimalUtil.CutDecimal(h_shohizei_12.SashihikiNofuDown, MaxValue, MinValue))
        '法人6「来期予定納付額　税額」
        HtsCommon.SetNValue(txtShohizei6, DecimalUtil.CutDecimal(h_shohizei_12.RaikiyoteiNofu, MaxValue, MinValue))
        ' Among the CutDecimal blocks, only codes 12 and 13 set an overwrite flag. It is copied
        ' from RaikiyoteiNofuKbn after the value is written, with no UseOverWrite check.
        txtShohizei6.IsOverWrite = h_shohizei_12.RaikiyoteiNofuKbn

        '○地方消費税(国税分) "00-13"
        Dim h_tihoShohizei_13 As HtsNoufuListMeisaiData.M_HtsNoufuListMeisaiRow =
            NoufuListMeisaiData.M_HtsNoufuListMeisai.FindByJimushoIDNaibuIDMeisaiID(UserContext.JimushoID, UserContext.Komonsaki.NaibuID, "13")
        '法人1「前年決算済額　税額」
        HtsCommon.SetNValue(txtTihoShohizei1, DecimalUtil.CutDecimal(h_tihoShohizei_13.Nenzei, MaxValue, MinValue))
        '法人2「予定中間納付額　税額」
        HtsCommon.SetNValue(txtTihoShohizei2, DecimalUtil.CutDecimal(h_tihoShohizei_13.YoteichukanNofu, MaxValue, MinValue))
        '法人3「確定（又は修正）申告税額」
        HtsCommon.SetNValue(txtTihoShohizei3, DecimalUtil.CutDecimal(h_tihoShohizei_13.ShinkokuNofuDown, MaxValue, MinValue))
        '法人4「未納額（複数延滞の場合は合算）　税額」
        HtsCommon.SetNValue(txtTihoShohizei4, DecimalUtil.CutDecimal(h_tihoShohizei_13.MikomiNofu, MaxValue, MinValue))
        '法人5「差引納付額　税額」
        HtsCommon.SetNValue(txtTihoShohizei5, DecimalUtil.CutDecimal(h_tihoShohizei_13.SashihikiNofuDown, MaxValue, MinValue))
        '法人6「来期予定納付額　税額」
        HtsCommon.SetNValue(txtTihoShohizei6, DecimalUtil.CutDecimal(h_tihoShohizei_13.RaikiyoteiNofu, MaxValue, MinValue))
        ' Box 6 of code 13 copies RaikiyoteiNofuKbn the same way code 12 does. The 14 and 15
        ' blocks below set no flags and write only values.
        txtTihoShohizei6.IsOverWrite = h_tihoShohizei_13.RaikiyoteiNofuKbn

        '○消費税及び地方消費税計　
        Dim h_shohizeiTou_14 As HtsNoufuListMeisaiData.M_HtsNoufuListMeisaiRow =
            NoufuListMeisaiData.M_HtsNoufuListMeisai.FindByJimushoIDNaibuIDMeisaiID(UserContext.JimushoID, UserContext.Komonsaki.NaibuID, "14")
        '法人1「前年決算済額　税額」
        HtsCommon.SetNValue(txtShohizeiTou1, DecimalUtil.CutDecimal(h_shohizeiTou_14.Nenzei, MaxValue, MinValue))
        '法人2「予定中間納付額　税額」
        HtsCommon.SetNValue(txtShohizeiTou2, DecimalUtil.CutDecimal(h_shohizeiTou_14.YoteichukanNofu, MaxValue, MinValue))
        '法人3「確定（又は修正）申告税額」
        HtsCommon.SetNValue(txtShohizeiTou3, DecimalUtil.CutDecimal(h_shohizeiTou_14.ShinkokuNofuDown, MaxValue, MinValue))
        '法人4「未納額（複数延滞の場合は合算）　税額」
        HtsCommon.SetNValue(txtShohizeiTou4, DecimalUtil.CutDecimal(h_shohizeiTou_14.MikomiNofu, MaxValue, MinValue))
        '法人5「差引納付額　税額」
        HtsCommon.SetNValue(txtShohizeiTou5, DecimalUtil.CutDecimal(h_shohizeiTou_14.SashihikiNofuDown, MaxValue, MinValue))
        '法人6「来期予定納付額　税額」
        HtsCommon.SetNValue(txtShohizeiTou6, DecimalUtil.CutDecimal(h_shohizeiTou_14.RaikiyoteiNofu, MaxValue, MinValue))

        '■スペース金額
        Dim h_spaceKingaku_15 As HtsNoufuListMeisaiData.M_HtsNoufuListMeisaiRow =
            NoufuListMeisaiData.M_HtsNoufuListMeisai.FindByJimushoIDNaibuIDMeisaiID(UserContext.JimushoID, UserContext.Komonsaki.NaibuID, "15")
        '法人1「前年決算済額　税額」
        HtsCommon.SetNValue(txtSpaceKingaku1, DecimalUtil.CutDecimal(h_spaceKingaku_15.Nenzei, MaxValue, MinValue))
        '法人2「予定中間納付額　税額」
        HtsCommon.SetNValue(txtSpaceKingaku2, DecimalUtil.CutDecimal(h_spaceKingaku_15.YoteichukanNofu, MaxValue, MinValue))
        '法人3「確定（又は修正）申告税額」
        HtsCommon.SetNValue(txtSpaceKingaku3, DecimalUtil.CutDecimal(h_spaceKingaku_15.ShinkokuNofuDown, MaxValue, MinValue))
        '法人4「未納額（複数延滞の場合は合算）　税額」
        HtsCommon.SetNValue(txtSpaceKingaku4, DecimalUtil.CutDecimal(h_spaceKingaku_15.MikomiNofu, MaxValue, MinValue))
        '法人5「差引納付額　税額」
        HtsCommon.SetNValue(txtSpaceKingaku5, DecimalUtil.CutDecimal(h_spaceKingaku_15.SashihikiNofuDown, MaxValue, MinValue))
        '法人6「来期予定納付額　税額」
        HtsCommon.SetNValue(txtSpaceKingaku6, DecimalUtil.CutDecimal(h_spaceKingaku_15.RaikiyoteiNofu, MaxValue, MinValue))

    End Sub

End Class

Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Hts.Data2025.HtsC06x04x03Data

Partial Public Class frmHtsC06x04x03 : Inherits frmHtsTreePageBase

#Region "データセット"

    ' 入力用クラスで読込まれたものをセットしていく
    Private Sub SetDataC06x04x03()

        ' データが無ければ帰る
        If ShinkokushoInputData.HtsC06x04x03Data.M_HtsC06x04x03.Count <= 0 Then Exit Sub
        ' Only the first record is shown on this page, and any later records in M_HtsC06x04x03 are
        ' left untouched. The Count check above is what makes reading index 0 safe.
        With ShinkokushoInputData.HtsC06x04x03Data.M_HtsC06x04x03(0)
            ' The two Kbn values go through this form's own routines before any text box is
            ' filled, rather than through HtsCommon.SetNValue.
            SetDataC06x04x03ShuKbn(.NShuKbn)
            ' Both Kbn routines read from the same record as every later line, index 0 of
            ' M_HtsC06x04x03, and ShuKbn is handed over before JuKbn.
            SetDataC06x04x03JuKbn(.NJuKbn)
            ' 備考
            HtsCommon.SetNValue(txtBiko, .Biko)
            ' Apart from the Kbn calls at the top, the assignments run in alphabetical order of
            ' control name, ignoring case. For example, txtJuAddress comes before
            ' txtJugyoshaSumTotal, and txtJuJimushoKasho comes after the JugyoshaTotal rows, so a
            ' new box keeps this layout if it is placed at its sorted spot. Biko above is the only
            ' value passed to SetNValue whose property lacks the N prefix.
            HtsCommon.SetNValue(txtHaishiAddress, .NHaishiAddress)
            ' The Haishi values come as an address, date and name triple. The Secchi group further
            ' down has the same three parts, and the Old group adds a fourth, Tsuki.
            HtsCommon.SetNValue(txtHaishiDate, .NHaishiDate)
            HtsCommon.SetNValue(txtHaishiName, .NHaishiName)
            ' The numbered rows come in four parallel sets (JimushoKasho, JimushoName,
            ' JugyoshaTotal and Tsuki), each with slots 1 to 23. The controls use a two-digit
            ' suffix but the data properties do not. For example, txtJimushoKasho05 takes
            ' .NJimushoKasho5 and txtTsuki12 takes .NTsuki12, so a renumbered line must change
            ' both sides.
            HtsCommon.SetNValue(txtJimushoKasho01, .NJimushoKasho1)
            ' Rows 2 to 23 of JimushoKasho follow one by one. Each set is filled as a whole column
            ' before the next set begins, so row n of the four sets is spread across four separate
            ' runs of lines.
            HtsCommon.SetNValue(txtJimushoKasho02, .NJimushoKasho2)
            HtsCommon.SetNValue(txtJimushoKasho03, .NJimushoKasho3)
            HtsCommon.SetNValue(txtJimushoKasho04, .NJimushoKasho4)
            HtsCommon.SetNValue(txtJimushoKasho05, .NJimushoKasho5)
            HtsCommon.SetNValue(txtJimushoKasho06, .NJimushoKasho6)
            HtsCommon.SetNValue(txtJimushoKasho07, .NJimushoKasho7)
            HtsCommon.SetNValue(txtJimushoKasho08, .NJimushoKasho8)
            HtsCommon.SetNValue(txtJimushoKasho09, .NJimushoKasho9)
            HtsCommon.SetNValue(txtJimushoKasho10, .NJimushoKasho10)
            HtsCommon.SetNValue(txtJimushoKasho11, .NJimushoKasho11)
            HtsCommon.SetNValue(txtJimushoKasho12, .NJimushoKasho12)
            HtsCommon.SetNValue(txtJimushoKasho13, .NJimushoKasho13)
            HtsCommon.SetNValue(txtJimushoKasho14, .NJimushoKasho14)
            HtsCommon.SetNValue(txtJimushoKasho15, .NJimushoKasho15)
            HtsCommon.SetNValue(txtJimushoKasho16, .NJimushoKasho16)
            HtsCommon.SetNValue(txtJimushoKasho17, .NJimushoKasho17)
            HtsCommon.SetNValue(txtJimushoKasho18, .NJimushoKasho18)
            HtsCommon.SetNValue(txtJimushoKasho19, .NJimushoKasho19)
            HtsCommon.SetNValue(txtJimushoKasho20, .NJimushoKasho20)
            HtsCommon.SetNValue(txtJimushoKasho21, .NJimushoKasho21)
            HtsCommon.SetNValue(txtJimushoKasho22, .NJimushoKasho22)
            HtsCommon.SetNValue(txtJimushoKasho23, .NJimushoKasho23)
            ' JimushoName starts again at row 1. A row such as 7 reads NJimushoKasho7,
            ' NJimushoName7, NJugyoshaTotal7 and NTsuki7 into txtJimushoKasho07, txtJimushoName07,
            ' txtJugyoshaTotal07 and txtTsuki07, which sit in four different places in this
            ' method.
            HtsCommon.SetNValue(txtJimushoName01, .NJimushoName1)
            HtsCommon.SetNValue(txtJimushoName02, .NJimushoName2)
            HtsCommon.SetNValue(txtJimushoName03, .NJimushoName3)
            HtsCommon.SetNValue(txtJimushoName04, .NJimushoName4)
            HtsCommon.SetNValue(txtJimushoName05, .NJimushoName5)
            HtsCommon.SetNValue(txtJimushoName06, .NJimushoName6)
            HtsCommon.SetNValue(txtJimushoName07, .NJimushoName7)
            HtsCommon.SetNValue(txtJimushoName08, .NJimushoName8)
            HtsCommon.SetNValue(txtJimushoName09, .NJimushoName9)
            HtsCommon.SetNValue(txtJimushoName10, .NJimushoName10)
            HtsCommon.SetNValue(txtJimushoName11, .NJimushoName11)
            HtsCommon.SetNValue(txtJimushoName12, .NJimushoName12)
            HtsCommon.SetNValue(txtJimushoName13, .NJimushoName13)
            HtsCommon.SetNValue(txtJimushoName14, .NJimushoName14)
            HtsCommon.SetNValue(txtJimushoName15, .NJimushoName15)
            HtsCommon.SetNValue(txtJimushoName16, .NJimushoName16)
            HtsCommon.SetNValue(txtJimushoName17, .NJimushoName17)
            HtsCommon.SetNValue(txtJimushoName18, .NJimushoName18)
            HtsCommon.SetNValue(txtJimushoName19, .NJimushoName19)
            HtsCommon.SetNValue(txtJimushoName20, .NJimushoName20)
            HtsCommon.SetNValue(txtJimushoName21, .NJimushoName21)
            HtsCommon.SetNValue(txtJimushoName22, .NJimushoName22)
            HtsCommon.SetNValue(txtJimushoName23, .NJimushoName23)
            ' The Ju address takes two boxes, JuAddress and JuAddressSub, while the Shu address
            ' below takes four: ShuAddress, ShuAddressChome, ShuAddressBan and ShuAddressGo.
            HtsCommon.SetNValue(txtJuAddress, .NJuAddress)
            HtsCommon.SetNValue(txtJuAddressSub, .NJuAddressSub)
            ' 総合計
            HtsCommon.SetNValue(txtJugyoshaSumTotal, .NJugyoshaSumTotal)
            ' The sum total above is loaded as stored, and this method does not add up rows 1 to
            ' 23. If NJugyoshaSumTotal differs from the sum of the row values, both are shown
            ' exactly as they were read.
            HtsCommon.SetNValue(txtJugyoshaTotal01, .NJugyoshaTotal1)
            HtsCommon.SetNValue(txtJugyoshaTotal02, .NJugyoshaTotal2)
            HtsCommon.SetNValue(txtJugyoshaTotal03, .NJugyoshaTotal3)
            HtsCommon.SetNValue(txtJugyoshaTotal04, .NJugyoshaTotal4)
            HtsCommon.SetNValue(txtJugyoshaTotal05, .NJugyoshaTotal5)
            HtsCommon.SetNValue(txtJugyoshaTotal06, .NJugyoshaTotal6)
            HtsCommon.SetNValue(txtJugyoshaTotal07, .NJugyoshaTotal7)
            HtsCommon.SetNValue(txtJugyoshaTotal08, .NJugyoshaTotal8)
            HtsCommon.SetNValue(txtJugyoshaTotal09, .NJugyoshaTotal9)
            HtsCommon.SetNValue(txtJugyoshaTotal10, .NJugyoshaTotal10)
            HtsCommon.SetNValue(txtJugyoshaTotal11, .NJugyoshaTotal11)
            HtsCommon.SetNValue(txtJugyoshaTotal12, .NJugyoshaTotal12)
            HtsCommon.SetNValue(txtJugyoshaTotal13, .NJugyoshaTotal13)
            HtsCommon.SetNValue(txtJugyoshaTotal14, .NJugyoshaTotal14)
            HtsCommon.SetNValue(txtJugyoshaTotal15, .NJugyoshaTotal15)
            HtsCommon.SetNValue(txtJugyoshaTotal16, .NJugyoshaTotal16)
            HtsCommon.SetNValue(txtJugyoshaTotal17, .NJugyoshaTotal17)
            HtsCommon.SetNValue(txtJugyoshaTotal18, .NJugyoshaTotal18)
            HtsCommon.SetNValue(txtJugyoshaTotal19, .NJugyoshaTotal19)
            HtsCommon.SetNValue(txtJugyoshaTotal20, .NJugyoshaTotal20)
            HtsCommon.SetNValue(txtJugyoshaTotal21, .NJugyoshaTotal21)
            HtsCommon.SetNValue(txtJugyoshaTotal22, .NJugyoshaTotal22)
            HtsCommon.SetNValue(txtJugyoshaTotal23, .NJugyoshaTotal23)
            ' JuJimushoKasho is a single box, separate from the 23 numbered JimushoKasho rows. It
            ' has no numeric suffix and maps to NJuJimushoKasho.
            HtsCommon.SetNValue(txtJuJimushoKasho, .NJuJimushoKasho)
            ' JuName completes the Ju group of text boxes: JuAddress, JuAddressSub, JuJimushoKasho
            ' and JuName, plus the Kbn value passed to SetDataC06x04x03JuKbn at the top.
            HtsCommon.SetNValue(txtJuName, .NJuName)
            ' This is the one value loaded through SetNValueCutNumeric instead of
            ' HtsCommon.SetNValue, so it is not handled like the other boxes. Keep that call if
            ' this line is moved or copied.
            SetNValueCutNumeric(txtKintowariGaku, .NKintowariGaku)
            ' The Old group has four boxes (address, date, name and Tsuki), and none of them gets
            ' an overwrite flag.
            HtsCommon.SetNValue(txtOldAddress, .NOldAddress)
            HtsCommon.SetNValue(txtOldDate, .NOldDate)
            HtsCommon.SetNValue(txtOldName, .NOldName)
            HtsCommon.SetNValue(txtOldTsuki, .NOldTsuki)
            ' The OtherDofuken group has three boxes, Calc, Nengaku and Tsuki, with no Up or Down
            ' split, unlike the special groups that follow.
            HtsCommon.SetNValue(txtOtherDofukenCalc, .NOtherDofukenCalc)
            ' Each overwrite flag comes from the matching Kbn property and is set right after its
            ' value, so a box and its flag always come from the same record. Only the Calc and
            ' Nengaku boxes carry such a flag, while the Ku and Tsuki boxes in the same groups
            ' have none.
            txtOtherDofukenCalc.IsOverWrite = .OtherDofukenCalcKbn
            HtsCommon.SetNValue(txtOtherDofukenNengaku, .NOtherDofukenNengaku)
            ' IsOverWrite takes the Kbn property as it is, with no explicit conversion in this
            ' method, so its type must be one the property accepts.
            txtOtherDofukenNengaku.IsOverWrite = .OtherDofukenNengakuKbn
            HtsCommon.SetNValue(txtOtherDofukenTsuki, .NOtherDofukenTsuki)
            ' Each special group splits into Over and Under, and each of those into Up and Down.
            ' That gives four Calc boxes with four overwrite flags, plus one flagged Nengaku box
            ' for each of Over and Under.
            HtsCommon.SetNValue(txtOtherSpecialOverCalcDown, .NOtherSpecialOverCalcDown)
            ' Across the whole method, 20 boxes receive an overwrite flag: 2 in OtherDofuken and 6
            ' in each of OtherSpecial, SpecialJu and SpecialShu.
            txtOtherSpecialOverCalcDown.IsOverWrite = .OtherSpecialOverCalcDownKbn
            HtsCommon.SetNValue(txtOtherSpecialOverCalcUp, .NOtherSpecialOverCalcUp)
            txtOtherSpecialOverCalcUp.IsOverWrite = .OtherSpecialOverCalcUpKbn
            ' Ku and Tsuki values each come as Up and Down, like Calc. That gives seven boxes for
            ' each of Over and Under in OtherSpecial, 14 in all.
            HtsCommon.SetNValue(txtOtherSpecialOverKuDown, .NOtherSpecialOverKuDown)
            HtsCommon.SetNValue(txtOtherSpecialOverKuUp, .NOtherSpecialOverKuUp)
            HtsCommon.SetNValue(txtOtherSpecialOverNengaku, .NOtherSpecialOverNengaku)
            txtOtherSpecialOverNengaku.IsOverWrite = .OtherSpecialOverNengakuKbn
            HtsCommon.SetNValue(txtOtherSpecialOverTsukiDown, .NOtherSpecialOverTsukiDown)
            HtsCommon.SetNValue(txtOtherSpecialOverTsukiUp, .NOtherSpecialOverTsukiUp)
            ' The Under half repeats the Over half line for line, with Under in place of Over in
            ' both the control and property names. Flags sit on the same three kinds of box:
            ' CalcDown, CalcUp and Nengaku.
            HtsCommon.SetNValue(txtOtherSpecialUnderCalcDown, .NOtherSpecialUnderCalcDown)
            txtOtherSpecialUnderCalcDown.IsOverWrite = .OtherSpecialUnderCalcDownKbn
            HtsCommon.SetNValue(txtOtherSpecialUnderCalcUp, .NOtherSpecialUnderCalcUp)
            txtOtherSpecialUnderCalcUp.IsOverWrite = .OtherSpecialUnderCalcUpKbn
            HtsCommon.SetNValue(txtOtherSpecialUnderKuDown, .NOtherSpecialUnderKuDown)
            HtsCommon.SetNValue(txtOtherSpecialUnderKuUp, .NOtherSpecialUnderKuUp)
            HtsCommon.SetNValue(txtOtherSpecialUnderNengaku, .NOtherSpecialUnderNengaku)
            txtOtherSpecialUnderNengaku.IsOverWrite = .OtherSpecialUnderNengakuKbn
            HtsCommon.SetNValue(txtOtherSpecialUnderTsukiDown, .NOtherSpecialUnderTsukiDown)
            HtsCommon.SetNValue(txtOtherSpecialUnderTsukiUp, .NOtherSpecialUnderTsukiUp)
            ' The Secchi triple matches the Haishi triple (address, date and name) and is loaded
            ' without overwrite flags.
            HtsCommon.SetNValue(txtSecchiAddress, .NSecchiAddress)
            HtsCommon.SetNValue(txtSecchiDate, .NSecchiDate)
            HtsCommon.SetNValue(txtSecchiName, .NSecchiName)
            ' The Shu group loads seven boxes here: the address in four parts, JugyoshaTotal, name
            ' and Tsuki. The Kbn value passed to SetDataC06x04x03ShuKbn at the top also belongs to
            ' this group.
            HtsCommon.SetNValue(txtShuAddress, .NShuAddress)
            HtsCommon.SetNValue(txtShuAddressBan, .NShuAddressBan)
            HtsCommon.SetNValue(txtShuAddressChome, .NShuAddressChome)
            HtsCommon.SetNValue(txtShuAddressGo, .NShuAddressGo)
            ' ShuJugyoshaTotal is a single value, apart from both the 23 JugyoshaTotal rows and
            ' JugyoshaSumTotal, and nothing in this method links the three.
            HtsCommon.SetNValue(txtShuJugyoshaTotal, .NShuJugyoshaTotal)
            HtsCommon.SetNValue(txtShuName, .NShuName)
            HtsCommon.SetNValue(txtShuTsuki, .NShuTsuki)
            ' SpecialJu has the same seven-box shape per side as OtherSpecial, with flags on the
            ' same CalcDown, CalcUp and Nengaku boxes.
            HtsCommon.SetNValue(txtSpecialJuOverCalcDown, .NSpecialJuOverCalcDown)
            txtSpecialJuOverCalcDown.IsOverWrite = .SpecialJuOverCalcDownKbn
            HtsCommon.SetNValue(txtSpecialJuOverCalcUp, .NSpecialJuOverCalcUp)
            txtSpecialJuOverCalcUp.IsOverWrite = .SpecialJuOverCalcUpKbn
            HtsCommon.SetNValue(txtSpecialJuOverKuDown, .NSpecialJuOverKuDown)
            HtsCommon.SetNValue(txtSpecialJuOverKuUp, .NSpecialJuOverKuUp)
            HtsCommon.SetNValue(txtSpecialJuOverNengaku, .NSpecialJuOverNengaku)
            txtSpecialJuOverNengaku.IsOverWrite = .SpecialJuOverNengakuKbn
            HtsCommon.SetNValue(txtSpecialJuOverTsukiDown, .NSpecialJuOverTsukiDown)
            HtsCommon.SetNValue(txtSpecialJuOverTsukiUp, .NSpecialJuOverTsukiUp)
            HtsCommon.SetNValue(txtSpecialJuUnderCalcDown, .NSpecialJuUnderCalcDown)
            txtSpecialJuUnderCalcDown.IsOverWrite = .SpecialJuUnderCalcDownKbn
            HtsCommon.SetNValue(txtSpecialJuUnderCalcUp, .NSpecialJuUnderCalcUp)
            txtSpecialJuUnderCalcUp.IsOverWrite = .SpecialJuUnderCalcUpKbn
            HtsCommon.SetNValue(txtSpecialJuUnderKuDown, .NSpecialJuUnderKuDown)
            HtsCommon.SetNValue(txtSpecialJuUnderKuUp, .NSpecialJuUnderKuUp)
            HtsCommon.SetNValue(txtSpecialJuUnderNengaku, .NSpecialJuUnderNengaku)
            txtSpecialJuUnderNengaku.IsOverWrite = .SpecialJuUnderNengakuKbn
            HtsCommon.SetNValue(txtSpecialJuUnderTsukiDown, .NSpecialJuUnderTsukiDown)
            HtsCommon.SetNValue(txtSpecialJuUnderTsukiUp, .NSpecialJuUnderTsukiUp)
            ' The SpecialShu group has no Ku boxes, unlike the SpecialJu and OtherSpecial groups.
            ' For each Over and Under it loads only Calc, Nengaku and Tsuki.
            HtsCommon.SetNValue(txtSpecialShuOverCalcDown, .NSpecialShuOverCalcDown)
            ' With no Ku boxes, each SpecialShu side has five boxes, ten in all, yet the group
            ' still carries six flags, the same number as the other special groups.
            txtSpecialShuOverCalcDown.IsOverWrite = .SpecialShuOverCalcDownKbn
            HtsCommon.SetNValue(txtSpecialShuOverCalcUp, .NSpecialShuOverCalcUp)
            txtSpecialShuOverCalcUp.IsOverWrite = .SpecialShuOverCalcUpKbn
            HtsCommon.SetNValue(txtSpecialShuOverNengaku, .NSpecialShuOverNengaku)
            txtSpecialShuOverNengaku.IsOverWrite = .SpecialShuOverNengakuKbn
            HtsCommon.SetNValue(txtSpecialShuOverTsukiDown, .NSpecialShuOverTsukiDown)
            HtsCommon.SetNValue(txtSpecialShuOverTsukiUp, .NSpecialShuOverTsukiUp)
            HtsCommon.SetNValue(txtSpecialShuUnderCalcDown, .NSpecialShuUnderCalcDown)
            txtSpecialShuUnderCalcDown.IsOverWrite = .SpecialShuUnderCalcDownKbn
            HtsCommon.SetNValue(txtSpecialShuUnderCalcUp, .NSpecialShuUnderCalcUp)
            txtSpecialShuUnderCalcUp.IsOverWrite = .SpecialShuUnderCalcUpKbn
            HtsCommon.SetNValue(txtSpecialShuUnderNengaku, .NSpecialShuUnderNengaku)
            txtSpecialShuUnderNengaku.IsOverWrite = .SpecialShuUnderNengakuKbn
            HtsCommon.SetNValue(txtSpecialShuUnderTsukiDown, .NSpecialShuUnderTsukiDown)
            HtsCommon.SetNValue(txtSpecialShuUnderTsukiUp, .NSpecialShuUnderTsukiUp)
            ' Tsuki is the last of the four numbered sets. Its rows are separate from OldTsuki,
            ' ShuTsuki and the Tsuki boxes of the OtherDofuken and special groups, which have no
            ' row number.
            HtsCommon.SetNValue(txtTsuki01, .NTsuki1)
            HtsCommon.SetNValue(txtTsuki02, .NTsuki2)
            HtsCommon.SetNValue(txtTsuki03, .NTsuki3)
            HtsCommon.SetNValue(txtTsuki04, .NTsuki4)
            HtsCommon.SetNValue(txtTsuki05, .NTsuki5)
            HtsCommon.SetNValue(txtTsuki06, .NTsuki6)
            HtsCommon.SetNValue(txtTsuki07, .NTsuki7)
            HtsCommon.SetNValue(txtTsuki08, .NTsuki8)
            HtsCommon.SetNValue(txtTsuki09, .NTsuki9)
            HtsCommon.SetNValue(txtTsuki10, .NTsuki10)
            HtsCommon.SetNValue(txtTsuki11, .NTsuki11)
            HtsCommon.SetNValue(txtTsuki12, .NTsuki12)
            HtsCommon.SetNValue(txtTsuki13, .NTsuki13)
            HtsCommon.SetNValue(txtTsuki14, .NTsuki14)
            HtsCommon.SetNValue(txtTsuki15, .NTsuki15)
            HtsCommon.SetNValue(txtTsuki16, .NTsuki16)
            HtsCommon.SetNValue(txtTsuki17, .NTsuki17)
            HtsCommon.SetNValue(txtTsuki18, .NTsuki18)
            HtsCommon.SetNValue(txtTsuki19, .NTsuki19)
            HtsCommon.SetNValue(txtTsuki20, .NTsuki20)
            HtsCommon.SetNValue(txtTsuki21, .NTsuki21)
            HtsCommon.SetNValue(txtTsuki22, .NTsuki22)
            ' Slot 23 is the highest row in each of the four sets, so one more row would need a
            ' new line in each set, four in all, plus the matching controls and properties.
            HtsCommon.SetNValue(txtTsuki23, .NTsuki23)
        End With

    End Sub

#End Region

End Class

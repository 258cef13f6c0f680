' Copies the current contents of the form's input controls into the single row of the
' M_HtsY06x04x03 table held in ShinkokushoYoteiInputResultData.HtsY06x04x03Data, creating that row
' on first use. GetDataY06x04x03 either reuses row 0 or builds a new detached row stamped with
' JimushoID and NaibuID from UserContext. It then fills every column from its matching control
' through HtsCommon.GetNValue and attaches the row only at the end. Paired Kbn columns record each
' computed field's IsOverWrite state next to its value. Option Strict Off lets these assignments
' rely on implicit narrowing conversions and late binding.
Option Strict Off

Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Hts.Data2025.HtsY06x04x03Data

Partial Public Class frmHtsY06x04x03
    Inherits frmHtsShinkokushoYoteiInputTreePageBase

#Region "データ取得メソッド"

    ''' <summary>
    '''　帳票データを取得します。
    ''' </summary>
    Private Sub GetDataY06x04x03()
        'データ行の設定
        Dim row As M_HtsY06x04x03Row
        ' The method only ever reads row 0 and only adds a row when the table is empty, so
        ' repeated calls keep updating the same record rather than growing the table.
        If 0 = ShinkokushoYoteiInputResultData.HtsY06x04x03Data.M_HtsY06x04x03.Count Then
            ' NewM_HtsY06x04x03Row returns a row with the table's schema that is not yet part of
            ' the table, so the assignments below fill it while it is still detached.
            row = ShinkokushoYoteiInputResultData.HtsY06x04x03Data.M_HtsY06x04x03.NewM_HtsY06x04x03Row()

            ' The identifying columns are set only on a newly created row; an existing row 0 keeps
            ' the JimushoID and NaibuID it already holds, even if UserContext has changed since it
            ' was created.
            row.JimushoID = UserContext.JimushoID

            row.NaibuID = UserContext.Komonsaki.NaibuID

        Else
            ' Reusing the attached row means every assignment below edits the table's data
            ' directly as it runs, not in one step at the end of the method.
            row = ShinkokushoYoteiInputResultData.HtsY06x04x03Data.M_HtsY06x04x03(0)
        End If

        ' These two Kbn columns come from the GetDataY06x04x03JuKbn and GetDataY06x04x03ShuKbn
        ' methods rather than straight from a single control.
        row.NJuKbn = GetDataY06x04x03JuKbn()
        row.NShuKbn = GetDataY06x04x03ShuKbn()
        ' From here on, each column is filled from the control with the matching name via
        ' HtsCommon.GetNValue. Adding a field to the form needs both a column on the row type and
        ' a line here, or the control's value is never stored.
        row.NHaishiAddress = HtsCommon.GetNValue(txtHaishiAddress)
        row.NHaishiDate = HtsCommon.GetNValue(txtHaishiDate)
        row.NHaishiName = HtsCommon.GetNValue(txtHaishiName)
        ' The numbered groups run from 1 to 23. Control names are zero-padded but column names are
        ' not, so txtJimushoKasho01 feeds NJimushoKasho1. The lines follow the column names sorted
        ' as text, which is why NJimushoKasho2 appears after NJimushoKasho19.
        row.NJimushoKasho1 = HtsCommon.GetNValue(txtJimushoKasho01)
        row.NJimushoKasho10 = HtsCommon.GetNValue(txtJimushoKasho10)
        row.NJimushoKasho11 = HtsCommon.GetNValue(txtJimushoKasho11)
        row.NJimushoKasho12 = HtsCommon.GetNValue(txtJimushoKasho12)
        row.NJimushoKasho13 = HtsCommon.GetNValue(txtJimushoKasho13)
        row.NJimushoKasho14 = HtsCommon.GetNValue(txtJimushoKasho14)
        row.NJimushoKasho15 = HtsCommon.GetNValue(txtJimushoKasho15)
        row.NJimushoKasho16 = HtsCommon.GetNValue(txtJimushoKasho16)
        row.NJimushoKasho17 = HtsCommon.GetNValue(txtJimushoKasho17)
        row.NJimushoKasho18 = HtsCommon.GetNValue(txtJimushoKasho18)
        row.NJimushoKasho19 = HtsCommon.GetNValue(txtJimushoKasho19)
        row.NJimushoKasho2 = HtsCommon.GetNValue(txtJimushoKasho02)
        row.NJimushoKasho20 = HtsCommon.GetNValue(txtJimushoKasho20)
        row.NJimushoKasho21 = HtsCommon.GetNValue(txtJimushoKasho21)
        row.NJimushoKasho22 = HtsCommon.GetNValue(txtJimushoKasho22)
        row.NJimushoKasho23 = HtsCommon.GetNValue(txtJimushoKasho23)
        row.NJimushoKasho3 = HtsCommon.GetNValue(txtJimushoKasho03)
        row.NJimushoKasho4 = HtsCommon.GetNValue(txtJimushoKasho04)
        row.NJimushoKasho5 = HtsCommon.GetNValue(txtJimushoKasho05)
        row.NJimushoKasho6 = HtsCommon.GetNValue(txtJimushoKasho06)
        row.NJimushoKasho7 = HtsCommon.GetNValue(txtJimushoKasho07)
        row.NJimushoKasho8 = HtsCommon.GetNValue(txtJimushoKasho08)
        row.NJimushoKasho9 = HtsCommon.GetNValue(txtJimushoKasho09)
        ' Same 1 to 23 mapping as the Kasho group: txtJimushoName09 feeds NJimushoName9. A missed
        ' or mismatched line leaves that column holding its previous value when row 0 is reused.
        row.NJimushoName1 = HtsCommon.GetNValue(txtJimushoName01)
        row.NJimushoName10 = HtsCommon.GetNValue(txtJimushoName10)
        row.NJimushoName11 = HtsCommon.GetNValue(txtJimushoName11)
        row.NJimushoName12 = HtsCommon.GetNValue(txtJimushoName12)
        row.NJimushoName13 = HtsCommon.GetNValue(txtJimushoName13)
        row.NJimushoName14 = HtsCommon.GetNValue(txtJimushoName14)
        row.NJimushoName15 = HtsCommon.GetNValue(txtJimushoName15)
        row.NJimushoName16 = HtsCommon.GetNValue(txtJimushoName16)
        row.NJimushoName17 = HtsCommon.GetNValue(txtJimushoName17)
        row.NJimushoName18 = HtsCommon.GetNValue(txtJimushoName18)
        row.NJimushoName19 = HtsCommon.GetNValue(txtJimushoName19)
        row.NJimushoName2 = HtsCommon.GetNValue(txtJimushoName02)
        row.NJimushoName20 = HtsCommon.GetNValue(txtJimushoName20)
        row.NJimushoName21 = HtsCommon.GetNValue(txtJimushoName21)
        row.NJimushoName22 = HtsCommon.GetNValue(txtJimushoName22)
        row.NJimushoName23 = HtsCommon.GetNValue(txtJimushoName23)
        row.NJimushoName3 = HtsCommon.GetNValue(txtJimushoName03)
        row.NJimushoName4 = HtsCommon.GetNValue(txtJimushoName04)
        row.NJimushoName5 = HtsCommon.GetNValue(txtJimushoName05)
        row.NJimushoName6 = HtsCommon.GetNValue(txtJimushoName06)
        row.NJimushoName7 = HtsCommon.GetNValue(txtJimushoName07)
        row.NJimushoName8 = HtsCommon.GetNValue(txtJimushoName08)
        row.NJimushoName9 = HtsCommon.GetNValue(txtJimushoName09)
        row.NJuAddress = HtsCommon.GetNValue(txtJuAddress)
        row.NJuAddressSub = HtsCommon.GetNValue(txtJuAddressSub)
        ' The overall total and the 23 numbered totals are each read from their own controls.
        ' Nothing here adds up the numbered values, so NJugyoshaSumTotal is stored exactly as its
        ' control holds it.
        row.NJugyoshaSumTotal = HtsCommon.GetNValue(txtJugyoshaSumTotal)
        row.NJugyoshaTotal1 = HtsCommon.GetNValue(txtJugyoshaTotal01)
        row.NJugyoshaTotal10 = HtsCommon.GetNValue(txtJugyoshaTotal10)
        row.NJugyoshaTotal11 = HtsCommon.GetNValue(txtJugyoshaTotal11)
        row.NJugyoshaTotal12 = HtsCommon.GetNValue(txtJugyoshaTotal12)
        row.NJugyoshaTotal13 = HtsCommon.GetNValue(txtJugyoshaTotal13)
        row.NJugyoshaTotal14 = HtsCommon.GetNValue(txtJugyoshaTotal14)
        row.NJugyoshaTotal15 = HtsCommon.GetNValue(txtJugyoshaTotal15)
        row.NJugyoshaTotal16 = HtsCommon.GetNValue(txtJugyoshaTotal16)
        row.NJugyoshaTotal17 = HtsCommon.GetNValue(txtJugyoshaTotal17)
        row.NJugyoshaTotal18 = HtsCommon.GetNValue(txtJugyoshaTotal18)
        row.NJugyoshaTotal19 = HtsCommon.GetNValue(txtJugyoshaTotal19)
        row.NJugyoshaTotal2 = HtsCommon.GetNValue(txtJugyoshaTotal02)
        row.NJugyoshaTotal20 = HtsCommon.GetNValue(txtJugyoshaTotal20)
        row.NJugyoshaTotal21 = HtsCommon.GetNValue(txtJugyoshaTotal21)
        row.NJugyoshaTotal22 = HtsCommon.GetNValue(txtJugyoshaTotal22)
        row.NJugyoshaTotal23 = HtsCommon.GetNValue(txtJugyoshaTotal23)
        row.NJugyoshaTotal3 = HtsCommon.GetNValue(txtJugyoshaTotal03)
        row.NJugyoshaTotal4 = HtsCommon.GetNValue(txtJugyoshaTotal04)
        row.NJugyoshaTotal5 = HtsCommon.GetNValue(txtJugyoshaTotal05)
        row.NJugyoshaTotal6 = HtsCommon.GetNValue(txtJugyoshaTotal06)
        row.NJugyoshaTotal7 = HtsCommon.GetNValue(txtJugyoshaTotal07)
        row.NJugyoshaTotal8 = HtsCommon.GetNValue(txtJugyoshaTotal08)
        row.NJugyoshaTotal9 = HtsCommon.GetNValue(txtJugyoshaTotal09)
        row.NJuJimushoKasho = HtsCommon.GetNValue(txtJuJimushoKasho)
        row.NJuName = HtsCommon.GetNValue(txtJuName)
        row.NOldAddress = HtsCommon.GetNValue(txtOldAddress)
        row.NOldDate = HtsCommon.GetNValue(txtOldDate)
        row.NOldName = HtsCommon.GetNValue(txtOldName)
        row.NOldTsuki = HtsCommon.GetNValue(txtOldTsuki)
        ' Computed amounts come in pairs: the value column is set through GetNValue, and a Kbn
        ' column takes the control's IsOverWrite flag. The row therefore keeps both the figure and
        ' whether the control marks it as overwritten.
        row.NOtherDofukenNengaku = HtsCommon.GetNValue(txtOtherDofukenNengaku)
        row.OtherDofukenNengakuKbn = txtOtherDofukenNengaku.IsOverWrite
        ' Tsuki and Ku columns have no Kbn partner; only the Nengaku and Calc columns carry one. A
        ' new computed field therefore needs its own Kbn line to keep its overwrite state.
        row.NOtherDofukenTsuki = HtsCommon.GetNValue(txtOtherDofukenTsuki)
        row.NOtherDofukenCalc = HtsCommon.GetNValue(txtOtherDofukenCalc)
        row.OtherDofukenCalcKbn = txtOtherDofukenCalc.IsOverWrite
        ' The OtherSpecial block repeats one layout for Over and Under, each with Up and Down
        ' halves. Its Ku and Tsuki columns are plain values, while CalcDown, CalcUp and Nengaku
        ' also store IsOverWrite.
        row.NOtherSpecialOverKuDown = HtsCommon.GetNValue(txtOtherSpecialOverKuDown)
        row.NOtherSpecialOverCalcDown = HtsCommon.GetNValue(txtOtherSpecialOverCalcDown)
        row.OtherSpecialOverCalcDownKbn = txtOtherSpecialOverCalcDown.IsOverWrite
        row.NOtherSpecialOverKuUp = HtsCommon.GetNValue(txtOtherSpecialOverKuUp)
        row.NOtherSpecialOverCalcUp = HtsCommon.GetNValue(txtOtherSpecialOverCalcUp)
        row.OtherSpecialOverCalcUpKbn = txtOtherSpecialOverCalcUp.IsOverWrite
        row.NOtherSpecialOverNengaku = HtsCommon.GetNValue(txtOtherSpecialOverNengaku)
        row.OtherSpecialOverNengakuKbn = txtOtherSpecialOverNengaku.IsOverWrite
        row.NOtherSpecialOverTsukiDown = HtsCommon.GetNValue(txtOtherSpecialOverTsukiDown)
        row.NOtherSpecialOverTsukiUp = HtsCommon.GetNValue(txtOtherSpecialOverTsukiUp)
        row.NOtherSpecialUnderKuDown = HtsCommon.GetNValue(txtOtherSpecialUnderKuDown)
        row.NOtherSpecialUnderCalcDown = HtsCommon.GetNValue(txtOtherSpecialUnderCalcDown)
        row.OtherSpecialUnderCalcDownKbn = txtOtherSpecialUnderCalcDown.IsOverWrite
        row.NOtherSpecialUnderKuUp = HtsCommon.GetNValue(txtOtherSpecialUnderKuUp)
        row.NOtherSpecialUnderCalcUp = HtsCommon.GetNValue(txtOtherSpecialUnderCalcUp)
        row.OtherSpecialUnderCalcUpKbn = txtOtherSpecialUnderCalcUp.IsOverWrite
        row.NOtherSpecialUnderNengaku = HtsCommon.GetNValue(txtOtherSpecialUnderNengaku)
        row.OtherSpecialUnderNengakuKbn = txtOtherSpecialUnderNengaku.IsOverWrite
        row.NOtherSpecialUnderTsukiDown = HtsCommon.GetNValue(txtOtherSpecialUnderTsukiDown)
        row.NOtherSpecialUnderTsukiUp = HtsCommon.GetNValue(txtOtherSpecialUnderTsukiUp)
        row.NSecchiAddress = HtsCommon.GetNValue(txtSecchiAddress)
        row.NSecchiDate = HtsCommon.GetNValue(txtSecchiDate)
        row.NSecchiName = HtsCommon.GetNValue(txtSecchiName)
        row.NShuAddress = HtsCommon.GetNValue(txtShuAddress)
        ' The Shu address is kept in four separate columns (the base plus Chome, Ban and Go), each
        ' filled from its own control, and nothing here joins them.
        row.NShuAddressBan = HtsCommon.GetNValue(txtShuAddressBan)
        row.NShuAddressChome = HtsCommon.GetNValue(txtShuAddressChome)
        row.NShuAddressGo = HtsCommon.GetNValue(txtShuAddressGo)
        row.NShuJugyoshaTotal = HtsCommon.GetNValue(txtShuJugyoshaTotal)
        row.NShuName = HtsCommon.GetNValue(txtShuName)
        row.NShuTsuki = HtsCommon.GetNValue(txtShuTsuki)
        ' SpecialJu follows the same Over/Under and Up/Down layout as OtherSpecial, with the same
        ' three overwrite-tracked columns on each side.
        row.NSpecialJuOverKuDown = HtsCommon.GetNValue(txtSpecialJuOverKuDown)
        row.NSpecialJuOverCalcDown = HtsCommon.GetNValue(txtSpecialJuOverCalcDown)
        row.SpecialJuOverCalcDownKbn = txtSpecialJuOverCalcDown.IsOverWrite
        row.NSpecialJuOverKuUp = HtsCommon.GetNValue(txtSpecialJuOverKuUp)
        row.NSpecialJuOverCalcUp = HtsCommon.GetNValue(txtSpecialJuOverCalcUp)
        row.SpecialJuOverCalcUpKbn = txtSpecialJuOverCalcUp.IsOverWrite
        row.NSpecialJuOverNengaku = HtsCommon.GetNValue(txtSpecialJuOverNengaku)
        row.SpecialJuOverNengakuKbn = txtSpecialJuOverNengaku.IsOverWrite
        row.NSpecialJuOverTsukiDown = HtsCommon.GetNValue(txtSpecialJuOverTsukiDown)
        row.NSpecialJuOverTsukiUp = HtsCommon.GetNValue(txtSpecialJuOverTsukiUp)
        row.NSpecialJuUnderKuDown = HtsCommon.GetNValue(txtSpecialJuUnderKuDown)
        row.NSpecialJuUnderCalcDown = HtsCommon.GetNValue(txtSpecialJuUnderCalcDown)
        row.SpecialJuUnderCalcDownKbn = txtSpecialJuUnderCalcDown.IsOverWrite
        row.NSpecialJuUnderKuUp = HtsCommon.GetNValue(txtSpecialJuUnderKuUp)
        row.NSpecialJuUnderCalcUp = HtsCommon.GetNValue(txtSpecialJuUnderCalcUp)
        row.SpecialJuUnderCalcUpKbn = txtSpecialJuUnderCalcUp.IsOverWrite
        row.NSpecialJuUnderNengaku = HtsCommon.GetNValue(txtSpecialJuUnderNengaku)
        row.SpecialJuUnderNengakuKbn = txtSpecialJuUnderNengaku.IsOverWrite
        row.NSpecialJuUnderTsukiDown = HtsCommon.GetNValue(txtSpecialJuUnderTsukiDown)
        row.NSpecialJuUnderTsukiUp = HtsCommon.GetNValue(txtSpecialJuUnderTsukiUp)
        ' SpecialShu has no Ku columns. Each side stores Nengaku, Tsuki and Calc values, with Kbn
        ' flags on Nengaku, CalcDown and CalcUp.
        row.NSpecialShuOverNengaku = HtsCommon.GetNValue(txtSpecialShuOverNengaku)
        row.SpecialShuOverNengakuKbn = txtSpecialShuOverNengaku.IsOverWrite
        row.NSpecialShuOverTsukiDown = HtsCommon.GetNValue(txtSpecialShuOverTsukiDown)
        row.NSpecialShuOverCalcDown = HtsCommon.GetNValue(txtSpecialShuOverCalcDown)
        row.SpecialShuOverCalcDownKbn = txtSpecialShuOverCalcDown.IsOverWrite
        row.NSpecialShuOverTsukiUp = HtsCommon.GetNValue(txtSpecialShuOverTsukiUp)
        row.NSpecialShuOverCalcUp = HtsCommon.GetNValue(txtSpecialShuOverCalcUp)
        row.SpecialShuOverCalcUpKbn = txtSpecialShuOverCalcUp.IsOverWrite
        row.NSpecialShuUnderNengaku = HtsCommon.GetNValue(txtSpecialShuUnderNengaku)
        row.SpecialShuUnderNengakuKbn = txtSpecialShuUnderNengaku.IsOverWrite
        row.NSpecialShuUnderTsukiDown = HtsCommon.GetNValue(txtSpecialShuUnderTsukiDown)
        row.NSpecialShuUnderCalcDown = HtsCommon.GetNValue(txtSpecialShuUnderCalcDown)
        row.SpecialShuUnderCalcDownKbn = txtSpecialShuUnderCalcDown.IsOverWrite
        row.NSpecialShuUnderTsukiUp = HtsCommon.GetNValue(txtSpecialShuUnderTsukiUp)
        row.NSpecialShuUnderCalcUp = HtsCommon.GetNValue(txtSpecialShuUnderCalcUp)
        row.SpecialShuUnderCalcUpKbn = txtSpecialShuUnderCalcUp.IsOverWrite
        ' The 23 Tsuki columns use the same zero-padding mapping as the groups above, so
        ' txtTsuki05 feeds NTsuki5.
        row.NTsuki1 = HtsCommon.GetNValue(txtTsuki01)
        row.NTsuki10 = HtsCommon.GetNValue(txtTsuki10)
        row.NTsuki11 = HtsCommon.GetNValue(txtTsuki11)
        row.NTsuki12 = HtsCommon.GetNValue(txtTsuki12)
        row.NTsuki13 = HtsCommon.GetNValue(txtTsuki13)
        row.NTsuki14 = HtsCommon.GetNValue(txtTsuki14)
        row.NTsuki15 = HtsCommon.GetNValue(txtTsuki15)
        row.NTsuki16 = HtsCommon.GetNValue(txtTsuki16)
        row.NTsuki17 = HtsCommon.GetNValue(txtTsuki17)
        row.NTsuki18 = HtsCommon.GetNValue(txtTsuki18)
        row.NTsuki19 = HtsCommon.GetNValue(txtTsuki19)
        row.NTsuki2 = HtsCommon.GetNValue(txtTsuki02)
        row.NTsuki20 = HtsCommon.GetNValue(txtTsuki20)
        row.NTsuki21 = HtsCommon.GetNValue(txtTsuki21)
        row.NTsuki22 = HtsCommon.GetNValue(txtTsuki22)
        row.NTsuki23 = HtsCommon.GetNValue(txtTsuki23)
        row.NTsuki3 = HtsCommon.GetNValue(txtTsuki03)
        row.NTsuki4 = HtsCommon.GetNValue(txtTsuki04)
        row.NTsuki5 = HtsCommon.GetNValue(txtTsuki05)
        row.NTsuki6 = HtsCommon.GetNValue(txtTsuki06)
        row.NTsuki7 = HtsCommon.GetNValue(txtTsuki07)
        row.NTsuki8 = HtsCommon.GetNValue(txtTsuki08)
        row.NTsuki9 = HtsCommon.GetNValue(txtTsuki09)
        row.NBiko = HtsCommon.GetNValue(txtBiko)

        ' The count is tested again instead of reusing the first test's outcome. With an empty
        ' table the detached row is added now; with an existing row nothing is added, because
        ' adding a row that already belongs to its table raises an exception in ADO.NET.
        If 0 = ShinkokushoYoteiInputResultData.HtsY06x04x03Data.M_HtsY06x04x03.Count Then
            ' Adding only after every column is set means the table never holds a partly filled
            ' new row.
            ShinkokushoYoteiInputResultData.HtsY06x04x03Data.M_HtsY06x04x03.AddM_HtsY06x04x03Row(row)
        End If
        ' Clearing the local only drops this method's reference; the row itself stays reachable
        ' through the table.
        row = Nothing
    End Sub

#End Region

End Class

' Copies the current contents of this page's input controls into the single record of the
' M_HtsC06x04x03 table held by ShinkokushoInputData, so the entered data is kept in the dataset
' and not only on screen. GetDataC06x04x03 updates row 0 when one exists. Otherwise it builds a
' detached row, takes the key columns from UserContext, and appends the row only after every
' column is filled. Plain values pass through HtsCommon.GetNValue, two columns come from the
' helper methods GetDataC06x04x03JuKbn and GetDataC06x04x03ShuKbn, and each paired Kbn column
' stores the IsOverWrite state of the box whose value it follows.
Option Strict On
Option Explicit On
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.LanguageExtensions
Imports Jalnorex.Pap05.Framework.Library.TextBoxFormatter
Imports Jalnorex.Pap05.Framework.UI.Spread
Imports Jalnorex.Pap05.Framework.UI.ParameterInformation
Imports Jalnorex.Pap05.Framework.Data.Backup
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Hts.Data2025

Partial Public Class frmHtsC06x04x03
    Inherits frmHtsTreePageBase

    ''' <summary>
    ''' 取得データの振り分け
    ''' </summary>
    Private Sub GetDataC06x04x03()

        ' Typed row that receives every value below; it points either at the existing first row or
        ' at a new row that is not yet in the table.
        Dim dRow As HtsC06x04x03Data.M_HtsC06x04x03Row

        ' With no record, a fresh row is built from the table's schema; with one or more records,
        ' only index 0 is updated and any later rows are left untouched.
        If 0 = Me.ShinkokushoInputData.HtsC06x04x03Data.M_HtsC06x04x03.Count Then
            'レコードがない場合
            dRow = Me.ShinkokushoInputData.HtsC06x04x03Data.M_HtsC06x04x03.NewM_HtsC06x04x03Row
            'キー項目は初期セット
            dRow.JimushoID = Me.UserContext.JimushoID
            ' The key columns are set only for a new row; an existing row keeps the JimushoID and
            ' NaibuID it already has, even if UserContext now holds different values.
            dRow.NaibuID = Me.UserContext.Komonsaki.NaibuID
        Else
            'レコードがある場合
            dRow = Me.ShinkokushoInputData.HtsC06x04x03Data.M_HtsC06x04x03(0)
        End If

        'データセット
        dRow.NJuKbn = GetDataC06x04x03JuKbn()
        ' Both of these columns are computed by helper methods of this class, not read straight
        ' from a single control.
        dRow.NShuKbn = GetDataC06x04x03ShuKbn()
        ' From here on, each column takes the value of its like-named text box through
        ' HtsCommon.GetNValue, so any handling of blank or formatted input is decided in that one
        ' helper.
        dRow.NHaishiAddress = HtsCommon.GetNValue(Me.txtHaishiAddress)
        dRow.NHaishiDate = HtsCommon.GetNValue(Me.txtHaishiDate)
        dRow.NHaishiName = HtsCommon.GetNValue(Me.txtHaishiName)
        ' The numbered groups run from 1 to 23 and are written in the text order of the column
        ' names (1, 10 to 19, 2, 20 to 23, 3 to 9). The control names are zero-padded to two
        ' digits but the column names are not, so txtJimushoKasho01 feeds NJimushoKasho1.
        dRow.NJimushoKasho1 = HtsCommon.GetNValue(Me.txtJimushoKasho01)
        dRow.NJimushoKasho10 = HtsCommon.GetNValue(Me.txtJimushoKasho10)
        dRow.NJimushoKasho11 = HtsCommon.GetNValue(Me.txtJimushoKasho11)
        dRow.NJimushoKasho12 = HtsCommon.GetNValue(Me.txtJimushoKasho12)
        dRow.NJimushoKasho13 = HtsCommon.GetNValue(Me.txtJimushoKasho13)
        dRow.NJimushoKasho14 = HtsCommon.GetNValue(Me.txtJimushoKasho14)
        dRow.NJimushoKasho15 = HtsCommon.GetNValue(Me.txtJimushoKasho15)
        dRow.NJimushoKasho16 = HtsCommon.GetNValue(Me.txtJimushoKasho16)
        dRow.NJimushoKasho17 = HtsCommon.GetNValue(Me.txtJimushoKasho17)
        dRow.NJimushoKasho18 = HtsCommon.GetNValue(Me.txtJimushoKasho18)
        dRow.NJimushoKasho19 = HtsCommon.GetNValue(Me.txtJimushoKasho19)
        ' Item 2 sits here only because of that text ordering; a 24th item would need a column, a
        ' control and a line in each of the four numbered groups.
        dRow.NJimushoKasho2 = HtsCommon.GetNValue(Me.txtJimushoKasho02)
        dRow.NJimushoKasho20 = HtsCommon.GetNValue(Me.txtJimushoKasho20)
        dRow.NJimushoKasho21 = HtsCommon.GetNValue(Me.txtJimushoKasho21)
        dRow.NJimushoKasho22 = HtsCommon.GetNValue(Me.txtJimushoKasho22)
        dRow.NJimushoKasho23 = HtsCommon.GetNValue(Me.txtJimushoKasho23)
        dRow.NJimushoKasho3 = HtsCommon.GetNValue(Me.txtJimushoKasho03)
        dRow.NJimushoKasho4 = HtsCommon.GetNValue(Me.txtJimushoKasho04)
        dRow.NJimushoKasho5 = HtsCommon.GetNValue(Me.txtJimushoKasho05)
        dRow.NJimushoKasho6 = HtsCommon.GetNValue(Me.txtJimushoKasho06)
        dRow.NJimushoKasho7 = HtsCommon.GetNValue(Me.txtJimushoKasho07)
        dRow.NJimushoKasho8 = HtsCommon.GetNValue(Me.txtJimushoKasho08)
        dRow.NJimushoKasho9 = HtsCommon.GetNValue(Me.txtJimushoKasho09)
        ' Same 1 to 23 mapping as above, for the name boxes; for example, txtJimushoName09
        ' supplies NJimushoName9.
        dRow.NJimushoName1 = HtsCommon.GetNValue(Me.txtJimushoName01)
        dRow.NJimushoName10 = HtsCommon.GetNValue(Me.txtJimushoName10)
        dRow.NJimushoName11 = HtsCommon.GetNValue(Me.txtJimushoName11)
        dRow.NJimushoName12 = HtsCommon.GetNValue(Me.txtJimushoName12)
        dRow.NJimushoName13 = HtsCommon.GetNValue(Me.txtJimushoName13)
        dRow.NJimushoName14 = HtsCommon.GetNValue(Me.txtJimushoName14)
        dRow.NJimushoName15 = HtsCommon.GetNValue(Me.txtJimushoName15)
        dRow.NJimushoName16 = HtsCommon.GetNValue(Me.txtJimushoName16)
        dRow.NJimushoName17 = HtsCommon.GetNValue(Me.txtJimushoName17)
        dRow.NJimushoName18 = HtsCommon.GetNValue(Me.txtJimushoName18)
        dRow.NJimushoName19 = HtsCommon.GetNValue(Me.txtJimushoName19)
        dRow.NJimushoName2 = HtsCommon.GetNValue(Me.txtJimushoName02)
        dRow.NJimushoName20 = HtsCommon.GetNValue(Me.txtJimushoName20)
        dRow.NJimushoName21 = HtsCommon.GetNValue(Me.txtJimushoName21)
        dRow.NJimushoName22 = HtsCommon.GetNValue(Me.txtJimushoName22)
        dRow.NJimushoName23 = HtsCommon.GetNValue(Me.txtJimushoName23)
        dRow.NJimushoName3 = HtsCommon.GetNValue(Me.txtJimushoName03)
        dRow.NJimushoName4 = HtsCommon.GetNValue(Me.txtJimushoName04)
        dRow.NJimushoName5 = HtsCommon.GetNValue(Me.txtJimushoName05)
        dRow.NJimushoName6 = HtsCommon.GetNValue(Me.txtJimushoName06)
        dRow.NJimushoName7 = HtsCommon.GetNValue(Me.txtJimushoName07)
        dRow.NJimushoName8 = HtsCommon.GetNValue(Me.txtJimushoName08)
        dRow.NJimushoName9 = HtsCommon.GetNValue(Me.txtJimushoName09)
        dRow.NJuAddress = HtsCommon.GetNValue(Me.txtJuAddress)
        dRow.NJuAddressSub = HtsCommon.GetNValue(Me.txtJuAddressSub)
        ' The sum column is read from its own text box and is not added up here from the 23
        ' NJugyoshaTotal columns below, so whatever the box shows is what is stored.
        dRow.NJugyoshaSumTotal = HtsCommon.GetNValue(Me.txtJugyoshaSumTotal)
        ' Worked case of the padding rule: txtJugyoshaTotal01 goes to NJugyoshaTotal1, and
        ' txtJugyoshaTotal23 goes to NJugyoshaTotal23.
        dRow.NJugyoshaTotal1 = HtsCommon.GetNValue(Me.txtJugyoshaTotal01)
        dRow.NJugyoshaTotal10 = HtsCommon.GetNValue(Me.txtJugyoshaTotal10)
        dRow.NJugyoshaTotal11 = HtsCommon.GetNValue(Me.txtJugyoshaTotal11)
        dRow.NJugyoshaTotal12 = HtsCommon.GetNValue(Me.txtJugyoshaTotal12)
        dRow.NJugyoshaTotal13 = HtsCommon.GetNValue(Me.txtJugyoshaTotal13)
        dRow.NJugyoshaTotal14 = HtsCommon.GetNValue(Me.txtJugyoshaTotal14)
        dRow.NJugyoshaTotal15 = HtsCommon.GetNValue(Me.txtJugyoshaTotal15)
        dRow.NJugyoshaTotal16 = HtsCommon.GetNValue(Me.txtJugyoshaTotal16)
        dRow.NJugyoshaTotal17 = HtsCommon.GetNValue(Me.txtJugyoshaTotal17)
        dRow.NJugyoshaTotal18 = HtsCommon.GetNValue(Me.txtJugyoshaTotal18)
        dRow.NJugyoshaTotal19 = HtsCommon.GetNValue(Me.txtJugyoshaTotal19)
        dRow.NJugyoshaTotal2 = HtsCommon.GetNValue(Me.txtJugyoshaTotal02)
        dRow.NJugyoshaTotal20 = HtsCommon.GetNValue(Me.txtJugyoshaTotal20)
        dRow.NJugyoshaTotal21 = HtsCommon.GetNValue(Me.txtJugyoshaTotal21)
        dRow.NJugyoshaTotal22 = HtsCommon.GetNValue(Me.txtJugyoshaTotal22)
        dRow.NJugyoshaTotal23 = HtsCommon.GetNValue(Me.txtJugyoshaTotal23)
        dRow.NJugyoshaTotal3 = HtsCommon.GetNValue(Me.txtJugyoshaTotal03)
        dRow.NJugyoshaTotal4 = HtsCommon.GetNValue(Me.txtJugyoshaTotal04)
        dRow.NJugyoshaTotal5 = HtsCommon.GetNValue(Me.txtJugyoshaTotal05)
        dRow.NJugyoshaTotal6 = HtsCommon.GetNValue(Me.txtJugyoshaTotal06)
        dRow.NJugyoshaTotal7 = HtsCommon.GetNValue(Me.txtJugyoshaTotal07)
        dRow.NJugyoshaTotal8 = HtsCommon.GetNValue(Me.txtJugyoshaTotal08)
        dRow.NJugyoshaTotal9 = HtsCommon.GetNValue(Me.txtJugyoshaTotal09)
        dRow.NJuJimushoKasho = HtsCommon.GetNValue(Me.txtJuJimushoKasho)
        dRow.NJuName = HtsCommon.GetNValue(Me.txtJuName)
        ' These Old columns map one to one to their text boxes, with no flag column alongside.
        dRow.NOldAddress = HtsCommon.GetNValue(Me.txtOldAddress)
        dRow.NOldDate = HtsCommon.GetNValue(Me.txtOldDate)
        dRow.NOldName = HtsCommon.GetNValue(Me.txtOldName)
        dRow.NOldTsuki = HtsCommon.GetNValue(Me.txtOldTsuki)
        ' Value and flag come in pairs: the value column is filled first, then the matching Kbn
        ' column gets that same control's IsOverWrite.
        dRow.NOtherDofukenNengaku = HtsCommon.GetNValue(Me.txtOtherDofukenNengaku)
        ' IsOverWrite is read from the text box itself and does not pass through GetNValue, so the
        ' flag is stored exactly as the control reports it.
        dRow.NOtherDofukenNengakuKbn = Me.txtOtherDofukenNengaku.IsOverWrite
        dRow.NOtherDofukenTsuki = HtsCommon.GetNValue(Me.txtOtherDofukenTsuki)
        dRow.NOtherDofukenCalc = HtsCommon.GetNValue(Me.txtOtherDofukenCalc)
        dRow.NOtherDofukenCalcKbn = Me.txtOtherDofukenCalc.IsOverWrite
        ' Each Other and SpecialJu block has the same layout: KuDown and KuUp, each followed by
        ' its CalcDown or CalcUp, then Nengaku, TsukiDown and TsukiUp. Only the two Calc columns
        ' and Nengaku carry a Kbn flag.
        dRow.NOtherSpecialOverKuDown = HtsCommon.GetNValue(Me.txtOtherSpecialOverKuDown)
        dRow.NOtherSpecialOverCalcDown = HtsCommon.GetNValue(Me.txtOtherSpecialOverCalcDown)
        dRow.NOtherSpecialOverCalcDownKbn = Me.txtOtherSpecialOverCalcDown.IsOverWrite
        dRow.NOtherSpecialOverKuUp = HtsCommon.GetNValue(Me.txtOtherSpecialOverKuUp)
        dRow.NOtherSpecialOverCalcUp = HtsCommon.GetNValue(Me.txtOtherSpecialOverCalcUp)
        dRow.NOtherSpecialOverCalcUpKbn = Me.txtOtherSpecialOverCalcUp.IsOverWrite
        dRow.NOtherSpecialOverNengaku = HtsCommon.GetNValue(Me.txtOtherSpecialOverNengaku)
        dRow.NOtherSpecialOverNengakuKbn = Me.txtOtherSpecialOverNengaku.IsOverWrite
        dRow.NOtherSpecialOverTsukiDown = HtsCommon.GetNValue(Me.txtOtherSpecialOverTsukiDown)
        dRow.NOtherSpecialOverTsukiUp = HtsCommon.GetNValue(Me.txtOtherSpecialOverTsukiUp)
        ' The Under block mirrors the Over block above, column for column, including the same
        ' three Kbn flags.
        dRow.NOtherSpecialUnderKuDown = HtsCommon.GetNValue(Me.txtOtherSpecialUnderKuDown)
        dRow.NOtherSpecialUnderCalcDown = HtsCommon.GetNValue(Me.txtOtherSpecialUnderCalcDown)
        dRow.NOtherSpecialUnderCalcDownKbn = Me.txtOtherSpecialUnderCalcDown.IsOverWrite
        dRow.NOtherSpecialUnderKuUp = HtsCommon.GetNValue(Me.txtOtherSpecialUnderKuUp)
        dRow.NOtherSpecialUnderCalcUp = HtsCommon.GetNValue(Me.txtOtherSpecialUnderCalcUp)
        dRow.NOtherSpecialUnderCalcUpKbn = Me.txtOtherSpecialUnderCalcUp.IsOverWrite
        dRow.NOtherSpecialUnderNengaku = HtsCommon.GetNValue(Me.txtOtherSpecialUnderNengaku)
        dRow.NOtherSpecialUnderNengakuKbn = Me.txtOtherSpecialUnderNengaku.IsOverWrite
        dRow.NOtherSpecialUnderTsukiDown = HtsCommon.GetNValue(Me.txtOtherSpecialUnderTsukiDown)
        dRow.NOtherSpecialUnderTsukiUp = HtsCommon.GetNValue(Me.txtOtherSpecialUnderTsukiUp)
        ' Each of these three Secchi columns maps one to one to a text box, with no flag.
        dRow.NSecchiAddress = HtsCommon.GetNValue(Me.txtSecchiAddress)
        dRow.NSecchiDate = HtsCommon.GetNValue(Me.txtSecchiDate)
        dRow.NSecchiName = HtsCommon.GetNValue(Me.txtSecchiName)
        ' The address is held in four separate columns (the base text plus the Chome, Ban and Go
        ' boxes); each is read independently and nothing joins them here.
        dRow.NShuAddress = HtsCommon.GetNValue(Me.txtShuAddress)
        dRow.NShuAddressBan = HtsCommon.GetNValue(Me.txtShuAddressBan)
        dRow.NShuAddressChome = HtsCommon.GetNValue(Me.txtShuAddressChome)
        dRow.NShuAddressGo = HtsCommon.GetNValue(Me.txtShuAddressGo)
        ' Like the sum column above, this total is stored as its box shows it; nothing here checks
        ' it against other columns.
        dRow.NShuJugyoshaTotal = HtsCommon.GetNValue(Me.txtShuJugyoshaTotal)
        dRow.NShuName = HtsCommon.GetNValue(Me.txtShuName)
        dRow.NShuTsuki = HtsCommon.GetNValue(Me.txtShuTsuki)
        ' The SpecialJu blocks follow the Other layout exactly, so a column added to one block
        ' would need the same line in its sibling blocks to keep them aligned.
        dRow.NSpecialJuOverKuDown = HtsCommon.GetNValue(Me.txtSpecialJuOverKuDown)
        dRow.NSpecialJuOverCalcDown = HtsCommon.GetNValue(Me.txtSpecialJuOverCalcDown)
        dRow.NSpecialJuOverCalcDownKbn = Me.txtSpecialJuOverCalcDown.IsOverWrite
        dRow.NSpecialJuOverKuUp = HtsCommon.GetNValue(Me.txtSpecialJuOverKuUp)
        dRow.NSpecialJuOverCalcUp = HtsCommon.GetNValue(Me.txtSpecialJuOverCalcUp)
        dRow.NSpecialJuOverCalcUpKbn = Me.txtSpecialJuOverCalcUp.IsOverWrite
        dRow.NSpecialJuOverNengaku = HtsCommon.GetNValue(Me.txtSpecialJuOverNengaku)
        dRow.NSpecialJuOverNengakuKbn = Me.txtSpecialJuOverNengaku.IsOverWrite
        dRow.NSpecialJuOverTsukiDown = HtsCommon.GetNValue(Me.txtSpecialJuOverTsukiDown)
        dRow.NSpecialJuOverTsukiUp = HtsCommon.GetNValue(Me.txtSpecialJuOverTsukiUp)
        dRow.NSpecialJuUnderKuDown = HtsCommon.GetNValue(Me.txtSpecialJuUnderKuDown)
        dRow.NSpecialJuUnderCalcDown = HtsCommon.GetNValue(Me.txtSpecialJuUnderCalcDown)
        dRow.NSpecialJuUnderCalcDownKbn = Me.txtSpecialJuUnderCalcDown.IsOverWrite
        dRow.NSpecialJuUnderKuUp = HtsCommon.GetNValue(Me.txtSpecialJuUnderKuUp)
        dRow.NSpecialJuUnderCalcUp = HtsCommon.GetNValue(Me.txtSpecialJuUnderCalcUp)
        dRow.NSpecialJuUnderCalcUpKbn = Me.txtSpecialJuUnderCalcUp.IsOverWrite
        dRow.NSpecialJuUnderNengaku = HtsCommon.GetNValue(Me.txtSpecialJuUnderNengaku)
        dRow.NSpecialJuUnderNengakuKbn = Me.txtSpecialJuUnderNengaku.IsOverWrite
        dRow.NSpecialJuUnderTsukiDown = HtsCommon.GetNValue(Me.txtSpecialJuUnderTsukiDown)
        dRow.NSpecialJuUnderTsukiUp = HtsCommon.GetNValue(Me.txtSpecialJuUnderTsukiUp)
        ' Unlike the Other and SpecialJu blocks, the SpecialShu blocks have no KuDown or KuUp
        ' columns. TsukiDown and TsukiUp sit beside CalcDown and CalcUp, and only Nengaku,
        ' CalcDown and CalcUp carry Kbn flags.
        dRow.NSpecialShuOverNengaku = HtsCommon.GetNValue(Me.txtSpecialShuOverNengaku)
        dRow.NSpecialShuOverNengakuKbn = Me.txtSpecialShuOverNengaku.IsOverWrite
        dRow.NSpecialShuOverTsukiDown = HtsCommon.GetNValue(Me.txtSpecialShuOverTsukiDown)
        dRow.NSpecialShuOverCalcDown = HtsCommon.GetNValue(Me.txtSpecialShuOverCalcDown)
        dRow.NSpecialShuOverCalcDownKbn = Me.txtSpecialShuOverCalcDown.IsOverWrite
        dRow.NSpecialShuOverTsukiUp = HtsCommon.GetNValue(Me.txtSpecialShuOverTsukiUp)
        dRow.NSpecialShuOverCalcUp = HtsCommon.GetNValue(Me.txtSpecialShuOverCalcUp)
        dRow.NSpecialShuOverCalcUpKbn = Me.txtSpecialShuOverCalcUp.IsOverWrite
        dRow.NSpecialShuUnderNengaku = HtsCommon.GetNValue(Me.txtSpecialShuUnderNengaku)
        dRow.NSpecialShuUnderNengakuKbn = Me.txtSpecialShuUnderNengaku.IsOverWrite
        dRow.NSpecialShuUnderTsukiDown = HtsCommon.GetNValue(Me.txtSpecialShuUnderTsukiDown)
        dRow.NSpecialShuUnderCalcDown = HtsCommon.GetNValue(Me.txtSpecialShuUnderCalcDown)
        dRow.NSpecialShuUnderCalcDownKbn = Me.txtSpecialShuUnderCalcDown.IsOverWrite
        dRow.NSpecialShuUnderTsukiUp = HtsCommon.GetNValue(Me.txtSpecialShuUnderTsukiUp)
        dRow.NSpecialShuUnderCalcUp = HtsCommon.GetNValue(Me.txtSpecialShuUnderCalcUp)
        dRow.NSpecialShuUnderCalcUpKbn = Me.txtSpecialShuUnderCalcUp.IsOverWrite
        ' Same 1 to 23 padding rule as the other numbered groups; for example, txtTsuki05 supplies
        ' NTsuki5.
        dRow.NTsuki1 = HtsCommon.GetNValue(Me.txtTsuki01)
        dRow.NTsuki10 = HtsCommon.GetNValue(Me.txtTsuki10)
        dRow.NTsuki11 = HtsCommon.GetNValue(Me.txtTsuki11)
        dRow.NTsuki12 = HtsCommon.GetNValue(Me.txtTsuki12)
        dRow.NTsuki13 = HtsCommon.GetNValue(Me.txtTsuki13)
        dRow.NTsuki14 = HtsCommon.GetNValue(Me.txtTsuki14)
        dRow.NTsuki15 = HtsCommon.GetNValue(Me.txtTsuki15)
        dRow.NTsuki16 = HtsCommon.GetNValue(Me.txtTsuki16)
        dRow.NTsuki17 = HtsCommon.GetNValue(Me.txtTsuki17)
        dRow.NTsuki18 = HtsCommon.GetNValue(Me.txtTsuki18)
        dRow.NTsuki19 = HtsCommon.GetNValue(Me.txtTsuki19)
        dRow.NTsuki2 = HtsCommon.GetNValue(Me.txtTsuki02)
        dRow.NTsuki20 = HtsCommon.GetNValue(Me.txtTsuki20)
        dRow.NTsuki21 = HtsCommon.GetNValue(Me.txtTsuki21)
        dRow.NTsuki22 = HtsCommon.GetNValue(Me.txtTsuki22)
        dRow.NTsuki23 = HtsCommon.GetNValue(Me.txtTsuki23)
        dRow.NTsuki3 = HtsCommon.GetNValue(Me.txtTsuki03)
        dRow.NTsuki4 = HtsCommon.GetNValue(Me.txtTsuki04)
        dRow.NTsuki5 = HtsCommon.GetNValue(Me.txtTsuki05)
        dRow.NTsuki6 = HtsCommon.GetNValue(Me.txtTsuki06)
        dRow.NTsuki7 = HtsCommon.GetNValue(Me.txtTsuki07)
        dRow.NTsuki8 = HtsCommon.GetNValue(Me.txtTsuki08)
        dRow.NTsuki9 = HtsCommon.GetNValue(Me.txtTsuki09)
        ' This is the last column set; because the row is appended only after this point, a new
        ' record never enters the table partly filled.
        dRow.NBiko = HtsCommon.GetNValue(Me.txtBiko)


        ' The count is checked again instead of being remembered from the first test. Nothing
        ' between the two checks adds to the table, so this is true exactly when the row was newly
        ' created above.
        If 0 = Me.ShinkokushoInputData.HtsC06x04x03Data.M_HtsC06x04x03.Count Then
            ' A row from NewM_HtsC06x04x03Row stays detached until it is added, so without this
            ' call a new record's values would be lost. An existing row already belongs to the
            ' table, and adding it again would raise an exception.
            Me.ShinkokushoInputData.HtsC06x04x03Data.M_HtsC06x04x03.AddM_HtsC06x04x03Row(dRow)
        End If

        ' Clears only the local reference; the row itself stays in the table.
        dRow = Nothing

    End Sub

End Class

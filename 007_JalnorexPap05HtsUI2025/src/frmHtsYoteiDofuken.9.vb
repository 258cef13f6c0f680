' UpdateData writes what the user entered on this prefecture form back into the in-memory typed
' DataSet. It first reads the prefecture code from the child row at PreIndex. It then finds the
' matching M_HtsYoteiDofuken row by office ID, client internal ID and that code, and overwrites
' its columns from the form's controls, plus a few header values in M_HtsBasicInfo and
' TblCmmKomonsakiInfo. After that, every prefecture row that still lacks either eLTAX code gets
' both codes from the eLTAX guide when the guide leaves a single clear choice. It relies on shared
' form state set elsewhere: PreIndex, UserContext, the *Kbn members, selectedTeishutsusaki and
' ZeimokuKbn.
Option Explicit On

Imports Jalnorex.Pap05.Framework.UI.Extensions
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Framework.Report.Base
Imports Jalnorex.Pap05.Framework.Report.Engine
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025

Imports GrapeCity.Win.BaseGrid
Imports GrapeCity.Win.Input
Imports GrapeCity.Win.MultiRow
Imports GrapeCity.Win.WorkBook

Partial Public Class frmHtsYoteiDofuken
    Inherits frmHtsShinkokushoYoteiInputTreePageBase

#Region "更新処理"
    ''' <summary>
    ''' Copies control values into DataSet rows and does not validate them or persist to any store.
    ''' Nullable columns follow one pattern: a missing value calls the row's Set...Null method, so
    ''' the column holds DBNull rather than an empty string or zero. Columns exposed through
    ''' N-prefixed properties are assigned directly from GetNValue or DBValue instead.
    ''' </summary>
    Private Sub UpdateData()

        '変数定義
        Dim TodofukenCode As String         '法人都道府県コード

        ' Despite the name this is the whole basic-info DataTable; only its first row, HeadRow(0),
        ' is written below, so the table must already hold at least one row when a prefecture row
        ' is found.
        Dim HeadRow As Hts.Data2025.HtsBasicInfoData.M_HtsBasicInfoDataTable = _
            Me.HtsShinkokushoYoteiInputData.HtsBasicInfoData.M_HtsBasicInfo
        ' The prefecture table; PreIndex picks the row whose code keys the update, and the loop at
        ' the end walks every row of it.
        Dim ChildRow As Hts.Data2025.HtsYoteiDofukenData.M_HtsYoteiDofukenDataTable = _
            Me.HtsShinkokushoYoteiInputData.HtsYoteiDofukenData.M_HtsYoteiDofuken


        '主データの更新
        If cboToDoFuKen.Items.Count > 0 Then
            ' An empty selection leaves the method at once. That also skips the eLTAX code
            ' back-fill loop at the end, which runs only when this point is passed or the combo
            ' box has no items.
            If cboToDoFuKen.Text.Equals("") = True Then
                Exit Sub
            End If
            If cboToDoFuKen.Text Is Nothing Then
                Exit Sub
            End If
            ' The key is read from the row at PreIndex, not from the combo box text, so PreIndex
            ' must be a valid index into ChildRow or this line throws.
            TodofukenCode = ChildRow(Me.PreIndex).TodofukenCode

            '法人都道府県を検索する
            Dim ChildDR As Hts.Data2025.HtsYoteiDofukenData.M_HtsYoteiDofukenRow = _
                Me.HtsShinkokushoYoteiInputData.HtsYoteiDofukenData.M_HtsYoteiDofuken.FindByJimushoIDNaibuIDTodofukenCode(UserContext.JimushoID, UserContext.Komonsaki.NaibuID, TodofukenCode)

            ' When no row matches office, client and prefecture code, no columns are written;
            ' execution still falls through to the eLTAX back-fill loop.
            If ChildDR Is Nothing = False Then      '法人都道府県が見つかった場合

                '法人都道府県データの更新
                If txtHeadSeiri.Text Is Nothing Or txtHeadSeiri.Text = "" Then                          '整理番号
                    ' For these header text fields, both Nothing and an empty string store DBNull,
                    ' so a cleared box never leaves "" in the row.
                    ChildDR.SetSeiriNumberNull()
                Else
                    ChildDR.SeiriNumber = txtHeadSeiri.Text
                End If
                If txtHeadJimusho.Text Is Nothing Or txtHeadJimusho.Text = "" Then                      '事務所番号
                    ChildDR.SetJimushoNumberNull()
                Else
                    ChildDR.JimushoNumber = txtHeadJimusho.Text
                End If
                If txtHeadHojinNumber.Text Is Nothing Or txtHeadHojinNumber.Text = "" Then              '法人番号
                    ChildDR.SetHojinNumberNull()
                Else
                    ChildDR.HojinNumber = txtHeadHojinNumber.Text
                End If
                If txtHeadShinkokuKbn.Text Is Nothing Or txtHeadShinkokuKbn.Text = "" Then              '申告区分
                    ChildDR.SetShinokuKbnNull()
                Else
                    ChildDR.ShinokuKbn = txtHeadShinkokuKbn.Text
                End If
                If txtHeadZeiJimusho.Text Is Nothing Or txtHeadZeiJimusho.Text = "" Then                '提出先県税事務所名
                    ChildDR.SetTeishutsuKenzeiNameNull()
                Else
                    ' The name is padded with 30 spaces, sliced by MidB from position 1 for 30,
                    ' and trimmed. Padding guarantees the source is long enough for the slice, and
                    ' TrimEnd strips the padding again, e.g. "ABC" becomes "ABC" plus 27 spaces
                    ' and is then stored as "ABC"; longer input is cut at the 30 limit.
                    ChildDR.TeishutsuKenzeiName = Framework.Library.Strings.MidB(txtHeadZeiJimusho.Text + Space(30), 1, 30).TrimEnd
                End If

                ' Capital goes to a different table, TblCmmKomonsakiInfo, and only its first row,
                ' which must exist.
                If txtHeadZenKimatsuShihonKingaku1.Value Is Nothing Then                                'Ｅ項目_資本金額
                    TblCmmKomonsakiInfo(0).SetShihonkinNull()
                Else
                    TblCmmKomonsakiInfo(0).Shihonkin = txtHeadZenKimatsuShihonKingaku1.Value
                End If
                If txtHeadZenKimatsuShihonKingaku2.Value Is Nothing Then                                'Ｆ項目_前期末資本等の金額又は前期末純資産金額等（未満）
                    ' Written to the first basic-info row, so this value is shared by the client
                    ' rather than stored per prefecture.
                    HeadRow(0).SetZenkiShisanUnderNull()
                Else
                    HeadRow(0).ZenkiShisanUnder = txtHeadZenKimatsuShihonKingaku2.Value
                End If
                ' GetNValue's result is assigned as is; no separate null branch is needed for
                ' N-prefixed columns.
                HeadRow(0).NZenKimatsuShihonGassan = GetNValue(txtHeadZenKimatsuShihonGassan)       'Ｃ+Ｆ項目_前期末資本等の金額又は前期末純資産金額等（合算）
                HeadRow(0).NZenkiShisanTotal = GetNValue(txtHeadZenkiShisanTotal)                       '前期末資産計（合計）

                ' A missing month count stores DBNull; otherwise the value is kept as text, padded
                ' to at least two characters.
                If txtZenJigyoZeiMonth.Value Is Nothing Then                                            '前事業年度等の月数
                    ChildDR.SetZenTsukisuNull()
                ElseIf CType(txtZenJigyoZeiMonth.Value, String).Length = 1 Then
                    ' A single-digit month count gets a leading zero, e.g. 6 becomes "06", while
                    ' 12 stays "12"; any longer text is stored unchanged.
                    ChildDR.ZenTsukisu = "0" + CType(txtZenJigyoZeiMonth.Value, String)
                Else
                    ChildDR.ZenTsukisu = CType(txtZenJigyoZeiMonth.Value, String)
                End If

                If txtKingaku03.Value Is Nothing Then                                                   '当期の均等割額　控除金額（再掲）
                    ChildDR.SetTominzeiShuseiToukiHojinzeiNull()
                Else
                    ChildDR.TominzeiShuseiToukiHojinzei = txtKingaku03.Value
                End If
                If txtKingaku23.Value Is Nothing Then                                                   '修正後の法人事業税額
                    ChildDR.SetShuseiJigyozeigakuNull()
                Else
                    ChildDR.ShuseiJigyozeigaku = txtKingaku23.Value
                End If
                If txtTsukiSu.Value Is Nothing Then                                                     '月数（再掲）
                    ChildDR.SetTominzeiKintowariTsukisuNull()
                Else
                    ' Unlike the previous-year month count above, this month count is stored
                    ' without padding, so 6 is stored as "6".
                    ChildDR.TominzeiKintowariTsukisu = CType(txtTsukiSu.Value, String)
                End If

                If txtKazeiGaku25.Value Is Nothing Then                                                 '前年度の所得金額又は欠損金額　同額（再掲）
                    ChildDR.SetZennenShotokuTotalNull()
                Else
                    ChildDR.ZennenShotokuTotal = txtKazeiGaku25.Value
                End If
                ' Each *Kbn column takes the control's IsOverWrite flag, and the value is stored
                ' next to it; the two are written as a pair so the row records whether the amount
                ' was entered by hand.
                ChildDR.TominzeiKintowariCalcKbn = txtKintoMotoKingaku.IsOverWrite                      '都道府県民税金当割額計算対象額　区分
                If txtKintoMotoKingaku.Value Is Nothing Then                                            '都道府県民税金当割額計算対象額
                    ChildDR.SetTominzeiKintowariCalcNull()
                Else
                    ChildDR.TominzeiKintowariCalc = txtKintoMotoKingaku.Value
                End If
                If txtShotokuKingakuKazeihyoujun.Value Is Nothing Then                                  '所得金額に対する税額　課税標準
                    ChildDR.SetShotokuKingakuKazeiNull()
                Else
                    ChildDR.ShotokuKingakuKazei = txtShotokuKingakuKazeihyoujun.Value
                End If
                If txtShotokuKingakuZeigaku.Value Is Nothing Then                                       '所得金額に対する税額　税額
                    ChildDR.SetShotokuKingakuZeigakuNull()
                Else
                    ChildDR.ShotokuKingakuZeigaku = txtShotokuKingakuZeigaku.Value
                End If

                If txtKingaku08a.Value Is Nothing Then                                                  '前年度の法人税額から控除する金額　内訳　（ａ）法人税額特別控除額
                    ChildDR.SetZennenMeisaiHojinzeiKobetuKakkoNull()
                Else
                    ChildDR.ZennenMeisaiHojinzeiKobetuKakko = txtKingaku08a.Value
                End If
                If txtKingaku08b.Value Is Nothing Then                                                  '前年度の法人税額から控除する金額　内訳　（ｂ）
                    ChildDR.SetZennenMeisaiHojinzeiKobetuNull()
                Else
                    ChildDR.ZennenMeisaiHojinzeiKobetu = txtKingaku08b.Value
                End If
                If txtKazeiGaku31.Value Is Nothing Then                                                 '前年度の法人税額から控除する金額　内訳　税額（不均一課税地分）　計
                    ChildDR.SetZennenFukakachiwariTotalNull()
                Else
                    ChildDR.ZennenFukakachiwariTotal = txtKazeiGaku31.Value
                End If
                If txtKazeiGaku32.Value Is Nothing Then                                                 '前年度の法人税額から控除する金額　内訳　税額（不均一課税地分）　課税標準
                    ChildDR.SetZennenFukakachiwariKazeiNull()
                Else
                    ChildDR.ZennenFukakachiwariKazei = txtKazeiGaku32.Value
                End If
                If txtZeiRitsu32.Value Is Nothing Then                                                  '前年度の法人税額から控除する金額　内訳　税額（不均一課税地分）　税率
                    ChildDR.SetZennenFukakachiwariZeiritsuNull()
                Else
                    ChildDR.ZennenFukakachiwariZeiritsu = txtZeiRitsu32.Value
                End If
                If txtKingaku09.Value Is Nothing Then                                                   '前年度の法人税額から控除する金額　内訳　（ｂ）の税額の控除しきれない金額
                    ChildDR.SetZennenMeisaiHojinzeiWarigakuNull()
                Else
                    ChildDR.ZennenMeisaiHojinzeiWarigaku = txtKingaku09.Value
                End If
                ' Assigned through GetNValue, so no explicit null branch sits beside the
                ' surrounding Set...Null pairs.
                ChildDR.NZennenMeisaiTodofukenKifuKojoGaku = GetNValue(txtZennenMeisaiTodofukenKifuKojoGaku)  '前年度の法人税額から控除する金額　内訳　（ｂ）のうち都道府県知事が指定するものの寄附金額
                If txtKazeiGaku33.Value Is Nothing Then                                                 '前年度の法人税額から控除する金額　内訳　税額（資本割分）　計
                    ChildDR.SetZennenShihonwariTotalNull()
                Else
                    ChildDR.ZennenShihonwariTotal = txtKazeiGaku33.Value
                End If
                If txtZennenMeisaiForeignShotokuKojoGaku.Value Is Nothing Then
                    ChildDR.SetZennenMeisaiForeignShotokuKojoGakuNull()
                Else
                    ChildDR.ZennenMeisaiForeignShotokuKojoGaku = txtZennenMeisaiForeignShotokuKojoGaku.Value
                End If

                If txtKingaku10.Value Is Nothing Then                                                   '前年度の法人税額から控除する金額　内訳　（ｃ）
                    ChildDR.SetZennenMeisaiGaikokuHojinKojoNull()
                Else
                    ChildDR.ZennenMeisaiGaikokuHojinKojo = txtKingaku10.Value
                End If
                If txtKazeiGaku34.Value Is Nothing Then                                                 '前年度の法人税額から控除する金額　内訳　税額（資本割分）　課税標準
                    ChildDR.SetZennenShihonwariKazeiNull()
                Else
                    ChildDR.ZennenShihonwariKazei = txtKazeiGaku34.Value
                End If
                If txtZeiRitsu34.Value Is Nothing Then                                                  '前年度の法人税額から控除する金額　内訳　税額（資本割分）　税率
                    ChildDR.SetZennenShihonwariZeiritsuNull()
                Else
                    ChildDR.ZennenShihonwariZeiritsu = txtZeiRitsu34.Value
                End If
                If txtKingaku11.Value Is Nothing Then                                                   '前年度の法人税額から控除する金額　内訳　（ｄ）
                    ChildDR.SetZennenMeisaiKasouKeiriNull()
                Else
                    ChildDR.ZennenMeisaiKasouKeiri = txtKingaku11.Value
                End If
                If txtKazeiGaku35.Value Is Nothing Then                                                 '前年度の法人税額から控除する金額　内訳　税額（収入割分）　計
                    ChildDR.SetZennenShunyuwariTotalNull()
                Else
                    ChildDR.ZennenShunyuwariTotal = txtKazeiGaku35.Value
                End If
                If txtKazeiGaku36.Value Is Nothing Then                                                 '前年度の法人税額から控除する金額　内訳　税額（収入割分）　課税標準
                    ChildDR.SetZennenShunyuwariKazeiNull()
                Else
                    ChildDR.ZennenShunyuwariKazei = txtKazeiGaku36.Value
                End If
                If txtZeiRitsu36.Value Is Nothing Then                                                  '前年度の法人税額から控除する金額　内訳　税額（収入割分）　税率
                    ChildDR.SetZennenShunyuwariZeiritsuNull()
                Else
                    ChildDR.ZennenShunyuwariZeiritsu = txtZeiRitsu36.Value
                End If
                If txtKingaku13.Value Is Nothing Then                                                   '前年度の法人税額から控除する金額　内訳　（ｅ）
                    ChildDR.SetZennenMeisaiSozeiJoyakuNull()
                Else
                    ChildDR.ZennenMeisaiSozeiJoyaku = txtKingaku13.Value
                End If
                ChildDR.NZennenJigyoTokuteiKifuKojoGaku = GetNValue(txtZennenJigyoTokuteiKifuKojoGaku)  '前年度の法人税額から控除する金額　内訳　（ｅ）のうち事業活動を特定の地域又は分野において応援する法人に寄附した金額
                ChildDR.ZennenMeisaiNoufuHojinzeiKbn = txtZennenMeisaiNoufuHojinzeiKbn.IsOverWrite           '前年度の法人税額から控除する金額　内訳　（f）　区分
                ' The value comes from the same control whose IsOverWrite flag was stored on the
                ' line before, keeping flag and amount in step.
                ChildDR.NZennenMeisaiNoufuHojinzei = GetNValue(txtZennenMeisaiNoufuHojinzeiKbn)         '前年度の法人税額から控除する金額　内訳　（ｆ）

                If txtKingaku38.Value Is Nothing Then                                                   '前年度の法人税額から控除する金額　内訳　（g）
                    ChildDR.SetZennenKasouKeiriNull()
                Else
                    ChildDR.ZennenKasouKeiri = txtKingaku38.Value
                End If
                If txtKingaku39.Value Is Nothing Then                                                   '前年度の法人税額から控除する金額　内訳　（h）
                    ChildDR.SetZennenSozeiJoyakuNull()
                Else
                    ChildDR.ZennenSozeiJoyaku = txtKingaku39.Value
                End If
                If txtKingaku15.Value Is Nothing Then                                                   '前年度の法人税額から控除する金額　内訳　（ｉ）
                    ChildDR.SetZennenMeisaiLeaseHojinzeiNull()
                Else
                    ChildDR.ZennenMeisaiLeaseHojinzei = txtKingaku15.Value
                End If

                If txtKingaku41.Value Is Nothing Then                                                   '前年度の納付すべき事業税額　事業税　所得金額又は欠損金額
                    ChildDR.SetZennenNofuJigyozeiShotokuNull()
                Else
                    ChildDR.ZennenNofuJigyozeiShotoku = txtKingaku41.Value
                End If
                If txtKingaku42.Value Is Nothing Then                                                   '前年度の納付すべき事業税額　事業税　不均一課税適用額
                    ChildDR.SetZennenNofuJigyozeiFukakachiNull()
                Else
                    ChildDR.ZennenNofuJigyozeiFukakachi = txtKingaku42.Value
                End If
                If txtKingaku16.Value Is Nothing Then                                                   '前事業年度等の地方法人税額（所得税及び復興特別所得税の額を含む。）
                    ChildDR.SetZennenMeisaiSashihikiHojinzeigakuNull()
                Else
                    ChildDR.ZennenMeisaiSashihikiHojinzeigaku = txtKingaku16.Value
                End If
                If txtKingaku43.Value Is Nothing Then                                                   '前年度の納付すべき事業税額　事業税　資本等の金額
                    ChildDR.SetZennenNofuJigyozeiShihonNull()
                Else
                    ChildDR.ZennenNofuJigyozeiShihon = txtKingaku43.Value
                End If
                If txtKingaku44.Value Is Nothing Then                                                   '前年度の納付すべき事業税額　収入金額の確定申告額
                    ChildDR.SetZennenNofuJigyozeiShunyuNull()
                Else
                    ChildDR.ZennenNofuJigyozeiShunyu = txtKingaku44.Value
                End If

                If txtShotokuwariKazei.Value Is Nothing Then                                            '所得割額　課税標準
                    ChildDR.SetShotokuwariKazeiNull()
                Else
                    ChildDR.ShotokuwariKazei = txtShotokuwariKazei.Value
                End If
                If txtShotokuwariZeiritsu.Value Is Nothing Then                                         '所得割額　税率
                    ChildDR.SetShotokuwariZeiritsuNull()
                Else
                    ChildDR.ShotokuwariZeiritsu = txtShotokuwariZeiritsu.Value
                End If
                If txtShunyuwariKazei.Value Is Nothing Then                                             '収入割額　課税標準
                    ChildDR.SetShunyuwariKazeiNull()
                Else
                    ChildDR.ShunyuwariKazei = txtShunyuwariKazei.Value
                End If
                If txtShunyuwariZeiritsu.Value Is Nothing Then                                          '収入割額　税率
                    ChildDR.SetShunyuwariZeiritsuNull()
                Else
                    ChildDR.ShunyuwariZeiritsu = txtShunyuwariZeiritsu.Value
                End If
                If txtKasokeiriKojogaku.Value Is Nothing Then                                           '控除所得割額　仮装経理に基づく過大申告の内訳の額
                    ChildDR.SetKasokeiriKojogakuNull()
                Else
                    ChildDR.KasokeiriKojogaku = txtKasokeiriKojogaku.Value
                End If
                If txtSozeiKojogaku.Value Is Nothing Then                                               '控除所得割額　租税条約に基づく控除の額
                    ChildDR.SetSozeiKojogakuNull()
                Else
                    ChildDR.SozeiKojogaku = txtSozeiKojogaku.Value
                End If

                ' Dates go in via the control's DBValue, so whatever DBValue yields, including an
                ' empty database value, is stored directly.
                ChildDR.NZennendoFrom = txtJigyoDateFr.DBValue                                          '前年度　開始
                If txtKingaku45.Value Is Nothing Then                                                   '前年度　法附則第１５条の４に基づく減額後の税額
                    ChildDR.SetHo15no4ZeigakuNull()
                Else
                    ChildDR.Ho15no4Zeigaku = txtKingaku45.Value
                End If

                ChildDR.NZennendoTo = txtJigyoDateTo.DBValue                                            '前年度　終了

                ' Only Nothing stores DBNull here; an empty string is kept as "" in Bikou, unlike
                ' the header fields near the top, which also treat "" as null.
                If txtBiko.Text Is Nothing Then                                                         '前年度備考
                    ChildDR.SetBikouNull()
                Else
                    ChildDR.Bikou = txtBiko.Text
                End If

                ' The *Kbn flags for the name and address block come from form members, not from
                ' the controls' IsOverWrite, so they must be set elsewhere before this runs.
                ChildDR.JigyoShumokuKbn = JigyoShumokuKbn
                If txtHeadShumoku.Text Is Nothing Then      '事業種目  ＮＯＴ　仕変７
                    ChildDR.SetJigyoShumokuNull()
                Else
                    ' Same pad, MidB and TrimEnd pattern as the tax office name, with a limit of
                    ' 40 instead of 30.
                    ChildDR.JigyoShumoku = Framework.Library.Strings.MidB(txtHeadShumoku.Text + Space(40), 1, 40).TrimEnd    '事業種目
                End If
                ChildDR.ShitenAddressKbn = ShitenAddressKbn
                If txtHeadAddress1.Text Is Nothing Then      '支店・出張所所在地  ＮＯＴ　仕変７
                    ChildDR.SetSheitenAddressNull()
                Else
                    ' The address text is stored without any length cut, unlike the business type
                    ' and representative fields.
                    ChildDR.SheitenAddress = txtHeadAddress1.Text  '支店・出張所所在地
                End If
                ChildDR.HontenAddressKbn = HontenAddressKbn
                If txtHeadAddress2.Text Is Nothing Then      '本店又は主たる事務所の所在地  ＮＯＴ　仕変７
                    ChildDR.SetHontenAddressNull()
                Else
                    ChildDR.HontenAddress = txtHeadAddress2.Text '本店又は主たる事務所の所在地
                End If

                ChildDR.HojinFuriganaKbn = HojinFuriganaKbn
                If txtHeadHojinFuri.Text Is Nothing Then      '事業者の名称（フリガナ）　仕変7
                    ChildDR.SetHojinFuriganaNull()
                Else
                    ChildDR.HojinFurigana = txtHeadHojinFuri.Text '事業者の名称（フリガナ）
                End If
                ChildDR.HojinNameKbn = HojinNameKbn
                If txtHeadHojin.Text Is Nothing Then      '事業者の名称　仕変7
                    ChildDR.SetHojinNameNull()
                Else
                    ChildDR.HojinName = txtHeadHojin.Text      '事業者の名称
                End If
                ChildDR.DaihyoshaFuriganaKbn = DaihyoshaFuriganaKbn
                If txtHeadDaiFuri.Text Is Nothing Then      '代表者の氏名（フリガナ）
                    ChildDR.SetDaihyoshaFuriganaNull()
                Else
                    ' Same 40-limit pad, MidB and TrimEnd pattern as the business type.
                    ChildDR.DaihyoshaFurigana = Framework.Library.Strings.MidB(txtHeadDaiFuri.Text + Space(40), 1, 40).TrimEnd  '代表者の氏名（フリガナ）
                End If
                ChildDR.KeiriSekininshaFuriganaKbn = KeiriSekininshaFuriganaKbn
                ' The furigana value goes through GetNValue, while the name below uses the Nothing
                ' check with a null setter.
                ChildDR.NKeiriSekininshaFurigana = GetNValue(txtKeiriSekininshaFurigana)  '経理責任者の氏名（フリガナ）
                ChildDR.KeiriSekininshaNameKbn = KeiriSekininshaNameKbn
                If txtHeadKeiriName.Text Is Nothing Then      '経理責任者の氏名
                    ChildDR.SetKeiriSekininshaNameNull()
                Else
                    ChildDR.KeiriSekininshaName = txtHeadKeiriName.Text        '経理責任者の氏名
                End If
                ChildDR.DaihyoshaNameKbn = DaihyoshaNameKbn
                If txtHeadDaiName.Text Is Nothing Then      '代表者の氏名
                    ChildDR.SetDaihyoshaNameNull()
                Else
                    ' Same 40-limit pad, MidB and TrimEnd pattern.
                    ChildDR.DaihyoshaName = Framework.Library.Strings.MidB(txtHeadDaiName.Text + Space(40), 1, 40).TrimEnd        '代表者の氏名
                End If
                ChildDR.HtsJimushoNameKbn = txtJimushoName.IsOverWrite
                ' No null branch: the office name and the tax accountant name below are stored as
                ' whatever Text holds, alongside their IsOverWrite flags.
                ChildDR.HtsJimushoName = txtJimushoName.Text                                            '事務所名
                ChildDR.KanyoZeirishiNameKbn = txtZeirishiName.IsOverWrite
                ChildDR.KanyoZeirishiName = txtZeirishiName.Text                                        '関与税理士名

                ' For a client whose fiscal year begins on or after the fixed cutoff date in the
                ' condition and whose first chiho basic-info row has AddressOutputKbn "0", the
                ' four telephone columns are left untouched and keep their previous values. In
                ' every other case the flag and the three number parts are copied.
                If DateValue("2025/04/01") <= UserContext.Komonsaki.FromJigyoNendo AndAlso TblHtsChihoBasicInfo(0).AddressOutputKbn = "0" Then
                    ' なにもしない
                Else
                    ChildDR.NozeichiTelKbn = txtHeadTel.IsOverWrite                                             '電話番号（納税地）　区分
                    ChildDR.NozeichiTelShigai = txtHeadTel.Tel1                                             '電話番号（納税地）　市外
                    ChildDR.NozeichiTelShinai = txtHeadTel.Tel2                                             '電話番号（納税地）　市内
                    ChildDR.NozeichiTelBango = txtHeadTel.Tel3                                              '電話番号（納税地）　番号
                End If

                ChildDR.KanyoZeirishiTelKbn = txtKanyoZeirishiTel.IsOverWrite                           '関与税理士電話　事業区分
                ' The tax accountant's phone is taken whole from DBValue, not split into three
                ' parts like the taxpayer's phone.
                ChildDR.NKanyoZeirishiTel = txtKanyoZeirishiTel.DBValue                                 '関与税理士電話　事業

                ChildDR.ShotokuWarigakuKbn = txtKingaku18.IsOverWrite                                   '所得割　所得割額　区分
                ' Null is set only when Text is Nothing; otherwise Value is stored, whatever it
                ' holds.
                If txtKingaku18.Text Is Nothing Then                                                    '所得割　所得割額
                    ChildDR.SetShotokuWarigakuNull()
                Else
                    ChildDR.ShotokuWarigaku = txtKingaku18.Value
                End If
                ChildDR.FukakachiWarigakuKbn = txtKingaku19.IsOverWrite                                 '所得割　控除不足還付額　控除不足還付額　区分
                If txtKingaku19.Text Is Nothing Then                                                    '所得割　控除不足還付額　控除不足還付額
                    ChildDR.SetFukakachiWarigakuNull()
                Else
                    ChildDR.FukakachiWarigaku = txtKingaku19.Value
                End If

                ChildDR.TominzeiYoteiShinkokuKbn = txtKingaku02.IsOverWrite                             '都道府県民税　予定納税額又は予定申告法人税額　区分
                ' The flag and DBValue are stored together, with no Nothing check, as for the
                ' other N-prefixed columns.
                ChildDR.NTominzeiYoteiShinkoku = txtKingaku02.DBValue                                   '都道府県民税　予定納税額又は予定申告法人税額

                ChildDR.ShihonWarigakuKbn = txtKingaku20.IsOverWrite                                    '資本割額　資本割額　区分
                If txtKingaku20.Text Is Nothing Then                                                    '資本割額　資本割額
                    ChildDR.SetShihonWarigakuNull()
                Else
                    ChildDR.ShihonWarigaku = txtKingaku20.Value
                End If
                ChildDR.ShunyuWarigakuKbn = txtKingaku21.IsOverWrite                                    '収入割額　区分
                If txtKingaku21.Text Is Nothing Then                                                    '収入割額
                    ChildDR.SetShunyuWarigakuNull()
                Else
                    ChildDR.ShunyuWarigaku = txtKingaku21.Value
                End If
                ChildDR.ChihoHojinzeiTokubetsuzeigakuKbn = txtChihoHouzinTokubetsu.IsOverWrite          '地方法人特別税額　法人税割額   区分
                If txtChihoHouzinTokubetsu.Text Is Nothing Then                                         '地方法人特別税額　法人税割額
                    ChildDR.SetChihoHojinzeiTokubetsuzeigakuNull()
                Else
                    ChildDR.ChihoHojinzeiTokubetsuzeigaku = txtChihoHouzinTokubetsu.Value
                End If

                '所轄税務署（eLTAX地方公共団体コード）
                If selectedTeishutsusaki.chihoKokyoCode = "" Then
                    ' An empty local-government code is stored as DBNull. Null eLTAX codes are
                    ' what the loop after this block looks for and tries to fill.
                    ChildDR.SetEltaxChihoKokyoCodeNull()
                Else
                    ChildDR.EltaxChihoKokyoCode = selectedTeishutsusaki.chihoKokyoCode
                End If
                '所轄税務署（eLTAX税務署コード）
                If selectedTeishutsusaki.zeimuJimushoCode = "" Then
                    ChildDR.SetEltaxZeimuJimushoCodeNull()
                Else
                    ' Both eLTAX codes come from selectedTeishutsusaki, which must already hold
                    ' the submission destination chosen for this prefecture.
                    ChildDR.EltaxZeimuJimushoCode = selectedTeishutsusaki.zeimuJimushoCode
                End If

            End If
        End If

        ' This loop runs over every prefecture row, not only the row edited above, so rows never
        ' opened on this form can also receive eLTAX codes.
        Dim count As Integer = 0
        While count <= ChildRow.Count() - 1
            ' A row is sent to the guide if either code is null. When it is filled, both codes are
            ' overwritten, including one that was already set.
            If ChildRow(count).IsEltaxChihoKokyoCodeNull() OrElse ChildRow(count).IsEltaxZeimuJimushoCodeNull() Then
                Dim eltaxGuideData As New GuideResultData()
                ' The guide is built from the DataSet's eLTAX taxpayer-tax-item and tax-office
                ' data, filtered by ZeimokuKbn and this row's own prefecture code.
                eltaxGuideData.GuideView = HtsGuideObserver.CreateEltaxTeishutsusakiGuideData( _
                                                HtsShinkokushoYoteiInputData.DssELtaxNozeishaZeimokuInfo, _
                                                HtsShinkokushoYoteiInputData.DssELtaxZeimuJimushoData, _
                                                ZeimokuKbn, ChildRow(count).TodofukenCode)
                ' Codes are filled only when the guide's first table has exactly two rows, and the
                ' second row (index 1) is used. With any other count, including zero, the row
                ' keeps its nulls.
                If eltaxGuideData.GuideView.Tables(0).Rows.Count = 2 Then
                    ' The guide's "Code" column becomes the local-government code and "NarrowCode"
                    ' the tax-office code.
                    ChildRow(count).NEltaxChihoKokyoCode = eltaxGuideData.GuideView.Tables(0).Rows(1)("Code")
                    ChildRow(count).NEltaxZeimuJimushoCode = eltaxGuideData.GuideView.Tables(0).Rows(1)("NarrowCode")
                End If
            End If
            ' Manual index step; the While condition compares against Count() - 1, so an empty
            ' table skips the loop entirely.
            count = count + 1
        End While

    End Sub
#End Region

End Class

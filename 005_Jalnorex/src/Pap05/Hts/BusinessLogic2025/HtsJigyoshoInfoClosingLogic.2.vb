' Rebuilds the M_HtsC06 table of the given DataSet so that it holds one row per two-character
' prefecture code found among the M_HtsJigyoshoInfo offices whose ShuJigyoshoKbn is True. The rows
' are worked on in a copy of the table that has two extra columns, sort and delkbn. For each
' prefecture code the copy either gains a new row marked I, with every amount cleared, or the
' matching existing row is marked U and has its address, phone and InyoShurui fields refreshed.
' SetBunkatsuKijun is run on each of these rows. Rows left unmarked are dropped, and the rest are
' sorted by office number and copied back into the caller's table. Each copied row then goes
' through JigyoshoInfoInyo with a filter built from its prefecture code, and the same DataSet that
' was passed in is returned.
Imports Jalnorex.Pap05.Framework.BusinessLogic
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library


Namespace Pap05.Hts.BusinessLogic2025
    Partial Public Class HtsJigyoshoInfoClosingLogic
        Inherits BusinessLogicBase

        ''' <summary>
        ''' M_HtsC06の再構築
        ''' </summary>
        Private Function remakeM_HtsC06(ByVal UserContext As UserContextData, ByVal ds As DataSet) As DataSet

            ' buff is a scratch copy, so the helper columns can be added and rows matched without
            ' touching the caller's table until the final copy-back; buff itself is never
            ' returned.
            Dim buff As DataSet = New DataSet()       'リターン用作業データセットの生成
            ' M_HtsBasicInfo, M_CmmKomonsakiInfo and M_HtsB010Common are read below at Rows(0)
            ' without a count check, so each must hold at least one row or the indexer throws
            ' before any rebuilding starts.
            Dim kojinKabuFlag As Boolean
            Dim futsuHojin As Decimal
            Dim hojinKbn As String
            Dim todoufuken As String
            Dim shuRow As DataRowView

            ' Merge copies both the schema and the current rows of ds's M_HtsC06 into buff, so
            ' rows saved earlier can be found and updated through the view below.
            buff.Merge(ds.Tables("M_HtsC06"))
            ' sort and delkbn exist only in buff's copy; they drive the final ordering and the
            ' keep-or-drop filter and are never columns of ds's own table.
            buff.Tables("M_HtsC06").Columns.Add("sort", GetType(Integer)) 'データテーブルに、ソート番号の列を追加
            buff.Tables("M_HtsC06").Columns.Add("delkbn", GetType(String))

            ' One DefaultView is reused for every lookup by changing its RowFilter. Because the
            ' view is live, rows added in an earlier iteration are found by later ones.
            Dim duplicatedView As DataView = buff.Tables("M_HtsC06").DefaultView
            ' honkaigyo stays an empty string when M_HtsJigyoshoInfo has no rows or its first
            ' row's Shurui is not "0", and in that case the head-office address columns are filled
            ' from an empty value.
            Dim honkaigyo As String = ""
            Dim blRow As DataRow

            '本店所在地の設定
            '●●2011/9/2 DB化ができていないため、所在地の構築を行う
            If ds.Tables("M_HtsJigyoshoInfo").Rows.Count > 0 Then
                ' Only the first row of M_HtsJigyoshoInfo is examined, and only a Shurui of "0"
                ' there supplies the head-office address.
                If NullReplace.NStr(ds.Tables("M_HtsJigyoshoInfo").Rows(0)("Shurui")) = "0" Then
                    ' Prefecture and city are right-trimmed before concatenation, so trailing
                    ' padding does not end up inside the address; the street part is appended as
                    ' stored.
                    honkaigyo = NullReplace.NStr(ds.Tables("M_HtsJigyoshoInfo").Rows(0)("Todoufuken")).TrimEnd() + _
                                NullReplace.NStr(ds.Tables("M_HtsJigyoshoInfo").Rows(0)("Shichoson")).TrimEnd() + _
                                NullReplace.NStr(ds.Tables("M_HtsJigyoshoInfo").Rows(0)("Address"))
                End If
            End If

            '法人種類
            hojinKbn = NullReplace.NStr(ds.Tables("M_HtsBasicInfo").Rows(0)("HojinKbn"))
            '資本金等の額
            futsuHojin = NullReplace.NDec(ds.Tables("M_CmmKomonsakiInfo").Rows(0)("Shihonkin"))
            '普通法人・一般社団法人区分
            kojinKabuFlag = NullReplace.NBool((ds.Tables("M_HtsBasicInfo").Rows(0)("FutsuHojinIppanShadanKbn")))
            '清算法人区分
            todoufuken = NullReplace.NStr(ds.Tables("M_HtsBasicInfo").Rows(0)("SeisanHojinKbn"))
            '解散時の資本金等の額 2014/09/10
            Dim kaishiKinkatsu As Decimal = NullReplace.NDec(ds.Tables("M_HtsB010Common").Rows(0)("KaisanShihonkin"))

            ' The starting value is longer than two characters, so it can never equal a
            ' two-character prefix and the first qualifying office is always processed; afterwards
            ' it holds the last prefecture code handled.
            Dim before_tdfk As String = "DummyString"
            Dim blRowKishuJigyosho As DataRow
            ' No sort expression is given, so offices are visited in the order DataTable.Select
            ' returns them.
            For Each blRowKishuJigyosho In ds.Tables("M_HtsJigyoshoInfo").Select("ShuJigyoshoKbn = 'True'")
                ' Only an office whose two-character prefix differs from the one just handled is
                ' processed, so consecutive offices 13101 and 13104 give a single pass for "13".
                ' If "13" comes back after another prefix, the lookup finds the row made earlier
                ' and takes the update branch, so no duplicate is added.
                If Not (Left(NullReplace.NStr(blRowKishuJigyosho.Item("ShichosonCode")), 2) = before_tdfk) Then

                    ' The code is stored before the lookup so that the filter, the new row and
                    ' SetBunkatsuKijun all use the same two-character value.
                    before_tdfk = Left(NullReplace.NStr(blRowKishuJigyosho.Item("ShichosonCode")), 2)

                    ' JimushoID is quoted as a string and NaibuID is compared unquoted as a
                    ' number. Only Item(0) of the result is used below, so if several rows match,
                    ' the others stay unmarked and are dropped by the final filter.
                    duplicatedView.RowFilter = String.Concat("JimushoID = '", UserContext.JimushoID, "' AND ", _
                            "NaibuID = ", CStr(UserContext.Komonsaki.NaibuID), " AND ", _
                            "TodofukenCode = '", before_tdfk, "'")

                    ' No row yet for this prefecture: a new row is built with the identity columns
                    ' set and the addresses and phone taken from the office, while every amount
                    ' column is DBNull and every Kbn flag is False.
                    If duplicatedView.Count <= 0 Then
                        blRow = buff.Tables("M_HtsC06").NewRow
                        ' sort takes the office's JigyoshoNumber, and this is what orders the
                        ' rebuilt table at the end.
                        blRow("sort") = NullReplace.NInt(blRowKishuJigyosho.Item("JigyoshoNumber"))
                        blRow("delkbn") = "I"
                        blRow("JimushoID") = UserContext.JimushoID
                        blRow("NaibuID") = UserContext.Komonsaki.NaibuID
                        blRow("TodofukenCode") = before_tdfk
                        blRow("TodofukenName") = NullReplace.NStr(blRowKishuJigyosho.Item("Todoufuken"))
                        '帳票作成自動判断区分
                        blRow("ChohyoSakuseiAutoHandanKbn") = "1"
                        blRow("SeiriNumber") = DBNull.Value
                        blRow("JimushoNumber") = DBNull.Value
                        blRow("HojinNumber") = DBNull.Value
                        blRow("ShinokuKbn") = DBNull.Value
                        '提出先県税事務所名
                        blRow("TeishutsuKenzeiName") = DBNull.Value
                        blRow("TeishutsuKenzeiNameKbn") = False

                        '支店所在地－所在地
                        blRow("ShitenAddress") = Strings.MidB2(
                                NullReplace.NStr(blRowKishuJigyosho.Item("Todoufuken")).TrimEnd() + _
                                NullReplace.NStr(blRowKishuJigyosho.Item("Shichoson")).TrimEnd() + _
                                NullReplace.NStr(blRowKishuJigyosho.Item("Address")), 1, 60).Value
                        '支店所在地－所在地連動部分
                        blRow("ShitenAddressJigyosyoRendo") = Strings.MidB2(
                                NullReplace.NStr(blRowKishuJigyosho.Item("Todoufuken")).TrimEnd() + _
                                NullReplace.NStr(blRowKishuJigyosho.Item("Shichoson")).TrimEnd() + _
                                NullReplace.NStr(blRowKishuJigyosho.Item("Address")), 1, 60).Value

                        ' Both ShitenAddress columns above are the office's trimmed prefecture,
                        ' city and address passed through Strings.MidB2 from position 1 with
                        ' length 60, and the Honten columns below do the same with honkaigyo.
                        ' ShitenAddressKbn and HontenAddressKbn start False, so later rebuilds
                        ' keep refreshing these addresses.
                        blRow("ShitenAddressKbn") = False
                        '本店所在地－所在地
                        blRow("HontenAddress") = Strings.MidB2( _
                                honkaigyo, 1, 60
                                ).Value
                        '本店所在地－所在地連動部分
                        blRow("HontenAddressJigyosyoRendo") = Strings.MidB2( _
                                honkaigyo, 1, 60
                                ).Value
                        blRow("HontenAddressKbn") = False
                        ' TelKbn starts False; the update branch never consults it and always
                        ' rewrites the three Rendo phone parts.
                        blRow("TelKbn") = False

                        '電話
                        Dim strTel() As String = NullReplace.NStr(blRowKishuJigyosho.Item("Tel")).Split(CChar("-"))
                        ' Split returns one element even for an empty string, so this first branch
                        ' is always taken. For "03-1234-5678" the three parts fill Shigai, Shinai
                        ' and Bango; for a number without hyphens only TelShigaiRendo gets a value
                        ' and the other two become DBNull.
                        If strTel.Length > 0 Then
                            blRow("TelShigaiRendo") = replaceDBNull(strTel(0))
                        Else
                            blRow("TelShigaiRendo") = DBNull.Value
                        End If
                        If strTel.Length > 1 Then
                            blRow("TelShinaiRendo") = replaceDBNull(strTel(1))
                        Else
                            blRow("TelShinaiRendo") = DBNull.Value
                        End If
                        ' Any fourth or later hyphen-separated part is ignored.
                        If strTel.Length > 2 Then
                            blRow("TelBangoRendo") = replaceDBNull(strTel(2))
                        Else
                            blRow("TelBangoRendo") = DBNull.Value
                        End If

                        ' The name, furigana and business-type flags start False; the update
                        ' branch does not touch them, so an existing row keeps its own values.
                        blRow("HojinNameKbn") = False
                        blRow("HojinFuriganaKbn") = False
                        blRow("DaihyoshaNameKbn") = False
                        blRow("DaihyoshaFuriganaKbn") = False
                        blRow("KeiriSekininshaNameKbn") = False
                        blRow("KeiriSekininshaFuriganaKbn") = False
                        blRow("JigyoShumokuKbn") = False

                        '課税標準となる法人税額
                        blRow("KazeiHojinZei") = DBNull.Value
                        '分割課税標準額
                        blRow("BunkatsuKazeiGaku") = DBNull.Value
                        '法人税割_税率
                        blRow("HojinZeiwariRitsu") = DBNull.Value
                        blRow("HojinZeiwariRitsuKbn") = False
                        '法人税割額
                        blRow("HojinZeiwariGaku") = DBNull.Value
                        '外国関係会社等に係る控除対象所得税額等相当額
                        blRow("ForeignShotokuKojoGaku") = DBNull.Value
                        '外国の法人税等の額の控除額
                        blRow("ForeignHojinKojoGaku") = DBNull.Value
                        '仮装経理に基づく法人税割額の控除額
                        blRow("KasoKeiriHojinZeiwariKojoGaku") = DBNull.Value
                        '差引法人税割額
                        blRow("SashihikiHojinZeiwariGaku") = DBNull.Value
                        '既に納付の確定した当期分の法人税割額
                        blRow("KakuteiToukiHojinZeiwariGaku") = DBNull.Value
                        ' This method computes no tax figures: every amount column of a new row is
                        ' DBNull, and the update branch leaves an existing row's amounts
                        ' unchanged.
                        blRow("KakuteiToukiHojinZeiwariChukanGaku") = DBNull.Value
                        '租税条約の実施に係る法人税割額の控除額
                        blRow("SozeiHojinZeiwariKojoGaku") = DBNull.Value
                        '納付すべき法人税割額
                        blRow("NofuHojinZeiwariGaku") = DBNull.Value

                        '均等割額_月数
                        blRow("KintowariJimushoTsuki") = DBNull.Value
                        blRow("KintowariNenGaku") = DBNull.Value
                        blRow("KintowariNenGakuKbn") = False
                        blRow("KintowariNenKintowariGaku") = DBNull.Value
                        blRow("KintowariNenKintowariGakuKbn") = False
                        '既に納付の確定した当期分の均等割額
                        blRow("KintowariKakuteiKintowariGaku") = DBNull.Value
                        blRow("KintowariKakuteiKintowariChukanGaku") = DBNull.Value
                        '納付すべき均等割額
                        blRow("KintowariNofuKintowariGaku") = DBNull.Value

                        '納付すべき道府県民税額
                        blRow("NofuDofukenminZei") = DBNull.Value
                        blRow("MikomiNofuZei") = DBNull.Value
                        '差引
                        blRow("SashihikiDofukenminZei") = DBNull.Value

                        '東京都_特別区分
                        blRow("TokyoSpecialKazeiGaku") = DBNull.Value
                        blRow("TokyoSpecialKazeiRitsu") = DBNull.Value
                        blRow("TokyoSpecialKazeiRitsuKbn") = False
                        blRow("TokyoSpecialKazeiZei") = DBNull.Value
                        '東京都_市町村分
                        blRow("TokyoshichosonKazeiGaku") = DBNull.Value
                        ' These column names are used exactly as spelled; a name that does not
                        ' match the table schema makes the DataRow indexer throw.
                        blRow("TokyoshichosonlKazeiRitsu") = DBNull.Value
                        blRow("TokyoshichosonlKazeiRitsuKbn") = False
                        blRow("TokyoshichosonlKazeiZei") = DBNull.Value

                        '所得割額の課税標準額の総額
                        blRow("ShotokuwariSogakuKazeiGaku") = DBNull.Value
                        '年400万円以下の金額
                        blRow("Shotokuwari400UnderKazeiGaku") = DBNull.Value
                        blRow("Shotokuwari400UnderZeiRitsu") = DBNull.Value
                        blRow("Shotokuwari400UnderZeiRitsuKbn") = False
                        blRow("Shotokuwari400UnderZeiGaku") = DBNull.Value

                        '年400万円を超え年800万円以下の金額
                        blRow("Shotokuwari800UnderKazeiGaku") = DBNull.Value
                        blRow("Shotokuwari800UnderZeiRitsu") = DBNull.Value
                        blRow("Shotokuwari800UnderZeiRitsuKbn") = False
                        blRow("Shotokuwari800UnderZeiGaku") = DBNull.Value

                        '年800万円を超える金額
                        blRow("Shotokuwari800OverKazeiGaku") = DBNull.Value
                        blRow("Shotokuwari800OverZeiRitsu") = DBNull.Value
                        blRow("Shotokuwari800OverZeiRitsuKbn") = False
                        blRow("Shotokuwari800OverZeiGaku") = DBNull.Value

                        '所得割額の合計
                        blRow("ShotokuwariKazeiTotalGaku") = DBNull.Value
                        blRow("ShotokuwariZeiTotal") = DBNull.Value

                        '軽減税率不適用法人の金額
                        blRow("ShotokuwariKeigenKazeiGaku") = DBNull.Value
                        blRow("ShotokuwariKeigenZeiRitsu") = DBNull.Value
                        blRow("ShotokuwariKeigenZeiRitsuKbn") = False
                        blRow("ShotokuwariKeigenZeiGaku") = DBNull.Value

                        '付加価値割
                        blRow("FukakachiSogaku") = DBNull.Value
                        blRow("FukakachiKazeiGaku") = DBNull.Value
                        blRow("FukakachiZeiRitsu") = DBNull.Value
                        blRow("FukakachiZeiRitsuKbn") = False
                        blRow("FukakachiZeiGaku") = DBNull.Value

                        '資本割
                        blRow("ShihonSogaku") = DBNull.Value
                        blRow("ShihonKazeiGaku") = DBNull.Value
                        blRow("ShihonZeiRitsu") = DBNull.Value
                        blRow("ShihonZeiRitsuKbn") = False
                        blRow("ShihonZeiGaku") = DBNull.Value

                        '収入割
                        blRow("ShunyuKazeiGaku") = DBNull.Value
                        blRow("ShunyuZeiRitsu") = DBNull.Value
                        blRow("ShunyuZeiGaku") = DBNull.Value

                        '事業税額の合計額
                        blRow("JigyoZeiTotal") = DBNull.Value

                        '仮装経理に基づく事業税額の控除額
                        blRow("KasoKeiriJigyoZeiKojoGaku") = DBNull.Value
                        '差引事業税額
                        blRow("SashihikiJigyoZeiGaku") = DBNull.Value
                        '既に納付の確定した当期分の事業税額
                        blRow("KakuteiToukiJigyoZeiGaku") = DBNull.Value
                        blRow("KakuteiToukiJigyoZeiGakuKbn") = False
                        blRow("KakuteiToukiJigyoZeiChukanGaku") = DBNull.Value
                        blRow("ChukanShotokuwariGaku") = DBNull.Value
                        blRow("ChukanFukakachiGaku") = DBNull.Value
                        blRow("ChukanShihonGaku") = DBNull.Value
                        blRow("ChukanShunyuGaku") = DBNull.Value

                        '租税条約の実施に係る事業税額の控除額
                        blRow("SozeiJigyoZeiKojoGaku") = DBNull.Value
                        '納付すべき事業税額
                        blRow("NofuJigyoZeiGaku") = DBNull.Value
                        blRow("NofuJigyoZeiShotokuwariGaku") = DBNull.Value
                        blRow("NofuJigyoZeiShotokuwariGakuKbn") = False
                        blRow("NofuJigyoZeiFukakachiGaku") = DBNull.Value
                        blRow("NofuJigyoZeiFukakachiGakuKbn") = False
                        blRow("NofuJigyoZeiShihonGaku") = DBNull.Value
                        blRow("NofuJigyoZeiShihonGakuKbn") = False
                        blRow("NofuJigyoZeiShunyuGaku") = DBNull.Value
                        blRow("NofuJigyoZeiMikomiGaku") = DBNull.Value

                        '差引事業税額
                        blRow("SashihikiJigyoZei") = DBNull.Value

                        '所得割
                        blRow("ShotokuwariKazei") = DBNull.Value
                        blRow("ShotokuwariZeiritsu") = DBNull.Value
                        blRow("ShotokuwariZeiritsuKbn") = False
                        blRow("ShotokuwariZeigaku") = DBNull.Value

                        '収入割
                        blRow("ShunyuwariKazei") = DBNull.Value
                        ' ShunyuwariZeiritsu is the only rate column set to 0 rather than DBNull
                        ' in a new row.
                        blRow("ShunyuwariZeiritsu") = 0
                        blRow("ShunyuwariZeigaku") = DBNull.Value

                        '特別法人事業税額の合計額
                        blRow("TotalChihohojin") = DBNull.Value
                        '仮装経理に基づく控除額
                        blRow("KasokeiriKojogaku") = DBNull.Value
                        '差引特別法人事業税額
                        blRow("SashihikiTokubetsuZeiGaku") = DBNull.Value
                        blRow("TokiChihohojinUp") = DBNull.Value
                        blRow("TokiChihohojin") = DBNull.Value
                        '租税条約に基づく控除額
                        blRow("SozeiJoyakuKojogaku") = DBNull.Value
                        '納付すべき特別法人事業税額
                        blRow("NofusubekiTokubetsuzeigaku") = DBNull.Value

                        blRow("MikomiNofuGaku") = DBNull.Value
                        blRow("Sashihiki") = DBNull.Value

                        blRow("ChoshuYuyoZeiGaku") = DBNull.Value
                        '還付中間納付額
                        blRow("KanpuchukanNofuGaku") = DBNull.Value

                        '還付金融機関_銀行名
                        blRow("KampuKinyuBankName") = DBNull.Value
                        blRow("KampuKinyuBankNameKbn") = False

                        '還付金融機関_支店名
                        blRow("KampuKinyuShitenName") = DBNull.Value
                        blRow("KampuKinyuShitenNameKbn") = False

                        '還付金融機関_預金種別
                        blRow("KampuKinyuYokinName") = DBNull.Value
                        blRow("KampuKinyuYokinNameKbn") = False

                        '還付金融機関_口座番号
                        blRow("KampuKinyuKozaNumber") = DBNull.Value
                        blRow("KampuKinyuKozaNumberKbn") = False

                        '翌期の中間申告の要否
                        blRow("YokukiChukanShinkokuYouhi") = False
                        blRow("YokukiChukanShinkokuYouhiKbn") = False
                        '関与税理士名
                        blRow("KanyoZeirishiName") = DBNull.Value
                        blRow("KanyoZeirishiNameKbn") = False

                        ' InyoShurui is "0" only when the office's own Shurui is "0", and any
                        ' other value gives "1"; the update branch applies the same rule.
                        If NullReplace.NStr(blRowKishuJigyosho.Item("Shurui")) = "0" Then
                            blRow("InyoShurui") = "0"
                        Else
                            blRow("InyoShurui") = "1"
                        End If

                        ' SetBunkatsuKijun receives the prefecture code, the row while it is still
                        ' detached from the table, and the whole DataSet. It runs before the
                        ' payment-slip columns below are filled and before the row is added.
                        Call SetBunkatsuKijun(UserContext, before_tdfk, blRow, ds)


                        '納付書
                        blRow("NofuTodofukenCode") = before_tdfk
                        '口座番号
                        blRow("NofuKozaNumber") = DBNull.Value
                        '加入者
                        blRow("NofuKanyusha") = DBNull.Value
                        '処理事項
                        blRow("NofuShoriJiko") = DBNull.Value

                        '道府県民税－法人税割額
                        blRow("NofudofuHojinzei") = DBNull.Value
                        blRow("NofudofuHojinzeiKbn") = False
                        '道府県民税－均等割額
                        blRow("NofudofuKintowari") = DBNull.Value
                        blRow("NofudofuKintowariKbn") = False
                        '道府県民税－延滞金
                        blRow("NofudofuEntaikin") = DBNull.Value
                        '道府県民税－合計額
                        blRow("NofudofuTotal") = DBNull.Value

                        '事業税－所得割額
                        blRow("NofuJigyoShotokuwari") = DBNull.Value
                        blRow("NofuJigyoShotokuwariKbn") = False
                        '事業税－付加価値割額
                        blRow("NofuJigyoFukakatiwari") = DBNull.Value
                        blRow("NofuJigyoFukakatiwariKbn") = False
                        '事業税－資本割額
                        blRow("NofuJigyoShihonwari") = DBNull.Value
                        blRow("NofuJigyoShihonwariKbn") = False
                        '事業税－収入割額
                        blRow("NofuJigyoShunyuwari") = DBNull.Value
                        blRow("NofuJigyoShunyuwariKbn") = False

                        '特別法人事業税額
                        blRow("NofuJigyoChihohojintokubetsu") = DBNull.Value
                        blRow("NofuJigyoChihohojintokubetsuKbn") = False
                        '特別法人事業税額　合計額
                        blRow("NofuJigyoChihohojintokubetsuTotal") = DBNull.Value
                        ' 事業税－延滞金
                        blRow("NofuJigyoEntaikin") = DBNull.Value
                        '事業税－過少申告加算金
                        blRow("NofuJigyoKashoshinkokuKasan") = DBNull.Value
                        '事業税－不申告加算金
                        blRow("NofuJigyoFushinkokuKasan") = DBNull.Value
                        '事業税－重加算金
                        blRow("NofuJigyoJukasan") = DBNull.Value
                        '事業税－合計額
                        blRow("NofuJigyoTotal") = DBNull.Value

                        '合計額
                        blRow("Total") = DBNull.Value
                        '課税事務所
                        blRow("KazeiJimusho") = DBNull.Value
                        '金融機関名称
                        blRow("NofuBankName") = DBNull.Value
                        '支店名
                        blRow("NofuShitenName") = DBNull.Value

                        '取りまとめ
                        blRow("NofuTorimatomeZipCode") = DBNull.Value
                        blRow("NofuTorimatome") = DBNull.Value

                        ' Once added, the row is visible through duplicatedView, so a later office
                        ' with the same prefix updates this row instead of inserting another.
                        buff.Tables("M_HtsC06").Rows.Add(blRow)

                    Else
                        ' Existing row: sort is replaced by the current office's number and delkbn
                        ' is set to U, so the row survives the final filter. Amount and name
                        ' columns are not touched in this branch.
                        duplicatedView.Item(0)("sort") = NullReplace.NInt(blRowKishuJigyosho.Item("JigyoshoNumber"))
                        duplicatedView.Item(0)("delkbn") = "U"

                        ' ShitenAddress is overwritten only while the stored ShitenAddressKbn
                        ' reads False through NBool. When it is True the stored address is kept,
                        ' but ShitenAddressJigyosyoRendo below is refreshed in every case.
                        If Not NullReplace.NBool(duplicatedView.Item(0)("ShitenAddressKbn")) Then
                            '支店所在地－所在地
                            duplicatedView.Item(0)("ShitenAddress") = Strings.MidB2(
                                    NullReplace.NStr(blRowKishuJigyosho.Item("Todoufuken")).TrimEnd() + _
                                    NullReplace.NStr(blRowKishuJigyosho.Item("Shichoson")).TrimEnd() + _
                                    NullReplace.NStr(blRowKishuJigyosho.Item("Address")), 1, 60).Value

                        End If


                        '支店所在地－所在地連動部分
                        duplicatedView.Item(0)("ShitenAddressJigyosyoRendo") = Strings.MidB2(
                                NullReplace.NStr(blRowKishuJigyosho.Item("Todoufuken")).TrimEnd() + _
                                NullReplace.NStr(blRowKishuJigyosho.Item("Shichoson")).TrimEnd() + _
                                NullReplace.NStr(blRowKishuJigyosho.Item("Address")), 1, 60).Value
                        ' The head-office address follows the same rule: HontenAddress follows
                        ' honkaigyo only while HontenAddressKbn is False, and
                        ' HontenAddressJigyosyoRendo always does.
                        If Not NullReplace.NBool(duplicatedView.Item(0)("HontenAddressKbn")) Then
                            '本店所在地－所在地
                            duplicatedView.Item(0)("HontenAddress") = Strings.MidB2( _
                                    honkaigyo, 1, 60).Value
                        End If
                        '本店所在地－所在地連動部分
                        duplicatedView.Item(0)("HontenAddressJigyosyoRendo") = Strings.MidB2(
                                honkaigyo, 1, 60
                                ).Value

                        '電話
                        Dim strTel() As String = NullReplace.NStr(blRowKishuJigyosho.Item("Tel")).Split(CChar("-"))
                        ' The split works as for a new row. Parts missing from the current number
                        ' are reset to DBNull, so a shorter number leaves no old parts behind.
                        If strTel.Length > 0 Then
                            duplicatedView.Item(0)("TelShigaiRendo") = replaceDBNull(strTel(0))
                        Else
                            duplicatedView.Item(0)("TelShigaiRendo") = DBNull.Value
                        End If
                        If strTel.Length > 1 Then
                            duplicatedView.Item(0)("TelShinaiRendo") = replaceDBNull(strTel(1))
                        Else
                            duplicatedView.Item(0)("TelShinaiRendo") = DBNull.Value
                        End If
                        If strTel.Length > 2 Then
                            duplicatedView.Item(0)("TelBangoRendo") = replaceDBNull(strTel(2))
                        Else
                            duplicatedView.Item(0)("TelBangoRendo") = DBNull.Value
                        End If

                        If NullReplace.NStr(blRowKishuJigyosho.Item("Shurui")) = "0" Then
                            duplicatedView.Item(0)("InyoShurui") = "0"
                        Else
                            duplicatedView.Item(0)("InyoShurui") = "1"
                        End If

                        ' SetBunkatsuKijun works on the DataRow behind the view item, which is the
                        ' row stored in buff.
                        Call SetBunkatsuKijun(UserContext, before_tdfk, duplicatedView.Item(0).Row, ds)

                        ' EndEdit commits the values written through the DataRowView before the
                        ' next iteration changes RowFilter and the view is rebuilt.
                        duplicatedView.Item(0).EndEdit()

                    End If
                End If
            Next

            duplicatedView.RowFilter = "Isnull(delkbn,'Null Column') <> 'Null Column'"
            ' If prefectures were reached through offices 3, 1 and 2, their rows come back in the
            ' order 1, 2, 3.
            duplicatedView.Sort = "sort"

            ' The caller's table is emptied and refilled from the view in sorted order.
            ' makeRowFromViewRow is given ds's own column collection, which has no sort or delkbn.
            ds.Tables("M_HtsC06").Rows.Clear()
            For Each shuRow In duplicatedView
                blRow = ds.Tables("M_HtsC06").NewRow
                blRow = makeRowFromViewRow(blRow, ds.Tables("M_HtsC06").Columns, shuRow)
                ds.Tables("M_HtsC06").Rows.Add(blRow)
            Next
            Dim jiginfoWhere As String = String.Empty

            Dim infoRow As DataRow
            ' Each rebuilt row is passed to JigyoshoInfoInyo with a filter over its prefecture's
            ' offices. Every filter excludes Shurui '3' and requires ShuJigyoshoKbn True.
            For Each infoRow In ds.Tables("M_HtsC06").Rows
                ' Code "13" gets two passes: first the offices whose ShichosonCode starts with
                ' "131", with the flag False, then the remaining "13" offices with the flag True.
                ' Every other code gets one pass with False.
                If infoRow.Item("TodofukenCode").Equals("13") Then
                    jiginfoWhere = _
                            "Shurui <> '3' AND " & _
                            "ShichosonCode Like '131%' AND " & _
                            "ShuJigyoshoKbn = 'True'"
                    Call JigyoshoInfoInyo(ds, infoRow, False, jiginfoWhere)

                    jiginfoWhere = _
                            "Shurui <> '3' AND " & _
                            "ShichosonCode Like '13%' " & " AND " & _
                            "ShichosonCode Not Like '131%' AND " & _
                            "ShuJigyoshoKbn = 'True'"
                    Call JigyoshoInfoInyo(ds, infoRow, True, jiginfoWhere)

                Else
                    ' The two-character code goes in front of the % wildcard, so code "27" gives
                    ' ShichosonCode Like '27%'.
                    jiginfoWhere = String.Format( _
                            "Shurui <> '3' AND ShichosonCode Like '{0}%' AND ShuJigyoshoKbn = 'True'", _
                            infoRow.Item("TodofukenCode"))

                    Call JigyoshoInfoInyo(ds, infoRow, False, jiginfoWhere)
                End If
                jiginfoWhere = String.Empty
            Next

            ' The DataSet passed in is returned, now holding the rebuilt M_HtsC06.
            Return ds

        End Function


    End Class
End Namespace

' Builds empty in-memory DataTable schemas for several 2022-named return forms. Each private
' function creates a new table with a fixed TableName, adds typed columns in a fixed order, and
' returns it with no rows, keys or constraints. The functions share no state, so they can be
' called in any order or more than once, and every call gives a fresh, independent table. All five
' tables begin with the JimushoID (String) and NaibuID (Integer) pair and end with the same
' RowVersion, LastUpdateUserID and LastUpdateTime trio. Amounts and rates are Decimal, flags are
' mostly Boolean, and codes, names and addresses are String.
Partial Public Class HtsConvert2022Logic
    Inherits HtsConvertBase

#Region "別表二補助用DataTable定義"
    ''' <summary>
    ''' 法人税額又は道府県民税額が期限内申告の法人税額又は
    ''' 道府県民税額と異なる場合の納税者情報等（「6表」の項目）)
    ''' </summary>
    ''' <returns></returns>
    Private Function AddHtsC06Sono2() As DataTable
        ' The constant becomes the table's TableName. Each call builds a new instance with this
        ' same name, so putting two results into one DataSet would throw DuplicateNameException,
        ' because DataSet table names must be unique within a namespace. Renaming the constant
        ' breaks any lookup by name, such as Tables("M_HtsC06Sono2x2022").
        Const STR_TABLE_NAME As String = "M_HtsC06Sono2x2022"

        '別表二その２のテーブルカラム定義
        Dim dt As New DataTable(STR_TABLE_NAME)
        ' Columns get their ordinal positions from the order they are added. JimushoID is ordinal
        ' 0 and NaibuID is 1. After the 238 columns ending with NofuTorimatome, RowVersion is
        ' ordinal 238, LastUpdateUserID 239 and LastUpdateTime 240, for 241 columns in all.
        ' Inserting a column in the middle shifts every later ordinal.
        dt.Columns.Add("JimushoID", GetType(String))
        ' No PrimaryKey or UniqueConstraint is set here or anywhere below, so the table accepts
        ' rows with duplicate JimushoID/NaibuID pairs. Adding a column name that already exists in
        ' the collection makes Columns.Add throw DuplicateNameException.
        dt.Columns.Add("NaibuID", GetType(Integer))
        dt.Columns.Add("TodofukenCode", GetType(String))
        dt.Columns.Add("TodofukenName", GetType(String))
        ' No column in this region sets a DefaultValue. A row from NewRow therefore holds
        ' DBNull.Value in every field until it is assigned, including Boolean and Decimal fields.
        ' Readers must test IsDBNull before casting, or the cast throws.
        dt.Columns.Add("ChohyoSakuseiKbn", GetType(Boolean))
        dt.Columns.Add("SeiriNumber", GetType(String))
        dt.Columns.Add("JimushoNumber", GetType(String))
        dt.Columns.Add("HojinNumber", GetType(String))
        ' ShinokuKbn is typed String, unlike the many Boolean columns whose names end in Kbn. Code
        ' that treats every ...Kbn column as Boolean would fail its cast on this one.
        dt.Columns.Add("ShinokuKbn", GetType(String))
        dt.Columns.Add("TeishutsuKenzeiName", GetType(String))
        ' Many Boolean ...Kbn columns are added right after the value column with the same stem,
        ' for example TeishutsuKenzeiName followed by TeishutsuKenzeiNameKbn. Keeping that
        ' adjacency holds the pattern for new fields.
        dt.Columns.Add("TeishutsuKenzeiNameKbn", GetType(Boolean))
        dt.Columns.Add("EltaxChihoKokyoCode", GetType(String))
        dt.Columns.Add("EltaxZeimuJimushoCode", GetType(String))
        ' Each address has a ...JigyosyoRendo String companion. The single Boolean ...Kbn flag
        ' comes after that companion, not directly after the address.
        dt.Columns.Add("ShitenAddress", GetType(String))
        dt.Columns.Add("ShitenAddressJigyosyoRendo", GetType(String))
        dt.Columns.Add("ShitenAddressKbn", GetType(Boolean))
        dt.Columns.Add("HontenAddress", GetType(String))
        dt.Columns.Add("HontenAddressJigyosyoRendo", GetType(String))
        dt.Columns.Add("HontenAddressKbn", GetType(Boolean))
        ' The phone number is held as three String parts. TelKbn is added between the plain triple
        ' and the ...Rendo triple, so it sits at ordinal 22 rather than after all six parts.
        dt.Columns.Add("TelShigai", GetType(String))
        dt.Columns.Add("TelShinai", GetType(String))
        dt.Columns.Add("TelBango", GetType(String))
        dt.Columns.Add("TelKbn", GetType(Boolean))
        dt.Columns.Add("TelShigaiRendo", GetType(String))
        dt.Columns.Add("TelShinaiRendo", GetType(String))
        dt.Columns.Add("TelBangoRendo", GetType(String))
        dt.Columns.Add("HojinName", GetType(String))
        dt.Columns.Add("HojinNameKbn", GetType(Boolean))
        dt.Columns.Add("HojinFurigana", GetType(String))
        dt.Columns.Add("HojinFuriganaKbn", GetType(Boolean))
        dt.Columns.Add("DaihyoshaName", GetType(String))
        dt.Columns.Add("DaihyoshaNameKbn", GetType(Boolean))
        dt.Columns.Add("DaihyoshaFurigana", GetType(String))
        dt.Columns.Add("DaihyoshaFuriganaKbn", GetType(Boolean))
        dt.Columns.Add("KeiriSekininshaName", GetType(String))
        dt.Columns.Add("KeiriSekininshaNameKbn", GetType(Boolean))
        dt.Columns.Add("KeiriSekininshaFurigana", GetType(String))
        dt.Columns.Add("KeiriSekininshaFuriganaKbn", GetType(Boolean))
        dt.Columns.Add("JigyoShumoku", GetType(String))
        dt.Columns.Add("JigyoShumokuKbn", GetType(Boolean))
        ' Amounts and rates share the Decimal type, which stores base-10 values exactly. Rate
        ' columns such as HojinZeiwariRitsu are therefore kept in the same numeric type as the
        ' amounts they accompany.
        dt.Columns.Add("KazeiHojinZei", GetType(Decimal))
        dt.Columns.Add("BunkatsuKazeiGaku", GetType(Decimal))
        dt.Columns.Add("HojinZeiwariRitsu", GetType(Decimal))
        dt.Columns.Add("HojinZeiwariRitsuKbn", GetType(Boolean))
        dt.Columns.Add("HojinZeiwariGaku", GetType(Decimal))
        dt.Columns.Add("TokuteiKifuKojoGaku", GetType(Decimal))
        dt.Columns.Add("ForeignShotokuKojoGaku", GetType(Decimal))
        dt.Columns.Add("ForeignHojinKojoGaku", GetType(Decimal))
        dt.Columns.Add("ForeignHojinKojoGakuKbn", GetType(Boolean))
        dt.Columns.Add("KasoKeiriHojinZeiwariKojoGaku", GetType(Decimal))
        dt.Columns.Add("SashihikiHojinZeiwariGaku", GetType(Decimal))
        dt.Columns.Add("KakuteiToukiHojinZeiwariGaku", GetType(Decimal))
        dt.Columns.Add("KakuteiToukiHojinZeiwariChukanGaku", GetType(Decimal))
        dt.Columns.Add("SozeiHojinZeiwariKojoGaku", GetType(Decimal))
        dt.Columns.Add("NofuHojinZeiwariGaku", GetType(Decimal))
        ' Apart from NaibuID, KintowariJimushoTsuki is the only Integer column in this table. The
        ' similarly named TominzeiKintowariTsukisu in M_HtsYoteiDofukenSono2x2022 is String, so
        ' moving a value between the two needs an explicit conversion.
        dt.Columns.Add("KintowariJimushoTsuki", GetType(Integer))
        dt.Columns.Add("KintowariNenGaku", GetType(Decimal))
        dt.Columns.Add("KintowariNenGakuKbn", GetType(Boolean))
        dt.Columns.Add("KintowariNenKintowariGaku", GetType(Decimal))
        dt.Columns.Add("KintowariNenKintowariGakuKbn", GetType(Boolean))
        dt.Columns.Add("KintowariKakuteiKintowariGaku", GetType(Decimal))
        dt.Columns.Add("KintowariKakuteiKintowariChukanGaku", GetType(Decimal))
        dt.Columns.Add("KintowariNofuKintowariGaku", GetType(Decimal))
        dt.Columns.Add("NofuDofukenminZei", GetType(Decimal))
        dt.Columns.Add("NofuDofukenminZeiKbn", GetType(Boolean))
        dt.Columns.Add("MikomiNofuZei", GetType(Decimal))
        dt.Columns.Add("SashihikiDofukenminZei", GetType(Decimal))
        dt.Columns.Add("TokyoSpecialKazeiGaku", GetType(Decimal))
        dt.Columns.Add("TokyoSpecialKazeiRitsu", GetType(Decimal))
        dt.Columns.Add("TokyoSpecialKazeiRitsuKbn", GetType(Boolean))
        dt.Columns.Add("TokyoSpecialKazeiZei", GetType(Decimal))
        dt.Columns.Add("TokyoshichosonKazeiGaku", GetType(Decimal))
        ' This column and the next two use the stem TokyoshichosonlKazei..., which is spelled
        ' differently from TokyoshichosonKazeiGaku just above. Any lookup by name must use each
        ' spelling exactly as added.
        dt.Columns.Add("TokyoshichosonlKazeiRitsu", GetType(Decimal))
        dt.Columns.Add("TokyoshichosonlKazeiRitsuKbn", GetType(Boolean))
        dt.Columns.Add("TokyoshichosonlKazeiZei", GetType(Decimal))
        ' The D1 Shotokuwari block has a total column followed by three bracket groups (400Under,
        ' 800Under, 800Over). Each group has four columns: KazeiGaku, ZeiRitsu with its Boolean
        ' flag, and ZeiGaku. Two totals and a Keigen group of the same four-column shape follow,
        ' so this block spans 19 columns.
        dt.Columns.Add("D1ShotokuwariSogakuKazeiGaku", GetType(Decimal))
        dt.Columns.Add("D1Shotokuwari400UnderKazeiGaku", GetType(Decimal))
        dt.Columns.Add("D1Shotokuwari400UnderZeiRitsu", GetType(Decimal))
        dt.Columns.Add("D1Shotokuwari400UnderZeiRitsuKbn", GetType(Boolean))
        dt.Columns.Add("D1Shotokuwari400UnderZeiGaku", GetType(Decimal))
        dt.Columns.Add("D1Shotokuwari800UnderKazeiGaku", GetType(Decimal))
        dt.Columns.Add("D1Shotokuwari800UnderZeiRitsu", GetType(Decimal))
        dt.Columns.Add("D1Shotokuwari800UnderZeiRitsuKbn", GetType(Boolean))
        dt.Columns.Add("D1Shotokuwari800UnderZeiGaku", GetType(Decimal))
        dt.Columns.Add("D1Shotokuwari800OverKazeiGaku", GetType(Decimal))
        dt.Columns.Add("D1Shotokuwari800OverZeiRitsu", GetType(Decimal))
        dt.Columns.Add("D1Shotokuwari800OverZeiRitsuKbn", GetType(Boolean))
        dt.Columns.Add("D1Shotokuwari800OverZeiGaku", GetType(Decimal))
        dt.Columns.Add("D1ShotokuwariKazeiTotalGaku", GetType(Decimal))
        dt.Columns.Add("D1ShotokuwariZeiTotal", GetType(Decimal))
        dt.Columns.Add("D1ShotokuwariKeigenKazeiGaku", GetType(Decimal))
        dt.Columns.Add("D1ShotokuwariKeigenZeiRitsu", GetType(Decimal))
        dt.Columns.Add("D1ShotokuwariKeigenZeiRitsuKbn", GetType(Boolean))
        dt.Columns.Add("D1ShotokuwariKeigenZeiGaku", GetType(Decimal))
        ' The Fukakachi and Shihon groups here use five columns each: ...Sogaku, ...KazeiGaku,
        ' ...ZeiRitsu, its Boolean flag, and ...ZeiGaku. D1 has no Shunyu group of this shape,
        ' even though D1ChukanShunyuGaku and D1NofuJigyoZeiShunyuGaku appear later.
        dt.Columns.Add("D1FukakachiSogaku", GetType(Decimal))
        dt.Columns.Add("D1FukakachiKazeiGaku", GetType(Decimal))
        dt.Columns.Add("D1FukakachiZeiRitsu", GetType(Decimal))
        dt.Columns.Add("D1FukakachiZeiRitsuKbn", GetType(Boolean))
        dt.Columns.Add("D1FukakachiZeiGaku", GetType(Decimal))
        dt.Columns.Add("D1ShihonSogaku", GetType(Decimal))
        dt.Columns.Add("D1ShihonKazeiGaku", GetType(Decimal))
        dt.Columns.Add("D1ShihonZeiRitsu", GetType(Decimal))
        dt.Columns.Add("D1ShihonZeiRitsuKbn", GetType(Boolean))
        dt.Columns.Add("D1ShihonZeiGaku", GetType(Decimal))
        ' D3 repeats the five-column shape for four groups in the order Shotokuwari, Fukakachi,
        ' Shihon, Shunyu. That makes 20 contiguous columns ending with D3ShunyuZeiGaku.
        dt.Columns.Add("D3ShotokuwariSogaku", GetType(Decimal))
        dt.Columns.Add("D3ShotokuwariKazeiGaku", GetType(Decimal))
        dt.Columns.Add("D3ShotokuwariZeiRitsu", GetType(Decimal))
        dt.Columns.Add("D3ShotokuwariZeiRitsuKbn", GetType(Boolean))
        dt.Columns.Add("D3ShotokuwariZeiGaku", GetType(Decimal))
        dt.Columns.Add("D3FukakachiSogaku", GetType(Decimal))
        dt.Columns.Add("D3FukakachiKazeiGaku", GetType(Decimal))
        dt.Columns.Add("D3FukakachiZeiRitsu", GetType(Decimal))
        dt.Columns.Add("D3FukakachiZeiRitsuKbn", GetType(Boolean))
        dt.Columns.Add("D3FukakachiZeiGaku", GetType(Decimal))
        dt.Columns.Add("D3ShihonSogaku", GetType(Decimal))
        dt.Columns.Add("D3ShihonKazeiGaku", GetType(Decimal))
        dt.Columns.Add("D3ShihonZeiRitsu", GetType(Decimal))
        dt.Columns.Add("D3ShihonZeiRitsuKbn", GetType(Boolean))
        dt.Columns.Add("D3ShihonZeiGaku", GetType(Decimal))
        dt.Columns.Add("D3ShunyuSogaku", GetType(Decimal))
        dt.Columns.Add("D3ShunyuKazeiGaku", GetType(Decimal))
        dt.Columns.Add("D3ShunyuZeiRitsu", GetType(Decimal))
        dt.Columns.Add("D3ShunyuZeiRitsuKbn", GetType(Boolean))
        dt.Columns.Add("D3ShunyuZeiGaku", GetType(Decimal))
        dt.Columns.Add("JigyoZeiTotal", GetType(Decimal))
        dt.Columns.Add("JigyoTokuteiKifuKojoGaku", GetType(Decimal))
        dt.Columns.Add("KasoKeiriJigyoZeiKojoGaku", GetType(Decimal))
        dt.Columns.Add("SashihikiJigyoZeiGaku", GetType(Decimal))
        dt.Columns.Add("KakuteiToukiJigyoZeiGaku", GetType(Decimal))
        dt.Columns.Add("KakuteiToukiJigyoZeiGakuKbn", GetType(Boolean))
        dt.Columns.Add("KakuteiToukiJigyoZeiChukanGaku", GetType(Decimal))
        ' The eight Chukan columns carry no flags. The Nofu block that follows pairs each of the
        ' same eight D1/D3 categories with a Boolean Kbn, in the same order, giving 16 columns.
        dt.Columns.Add("D1ChukanShotokuwariGaku", GetType(Decimal))
        dt.Columns.Add("D1ChukanFukakachiGaku", GetType(Decimal))
        dt.Columns.Add("D1ChukanShihonGaku", GetType(Decimal))
        dt.Columns.Add("D1ChukanShunyuGaku", GetType(Decimal))
        dt.Columns.Add("D3ChukanShotokuwariGaku", GetType(Decimal))
        dt.Columns.Add("D3ChukanFukakachiGaku", GetType(Decimal))
        dt.Columns.Add("D3ChukanShihonGaku", GetType(Decimal))
        dt.Columns.Add("D3ChukanShunyuGaku", GetType(Decimal))
        dt.Columns.Add("SozeiJigyoZeiKojoGaku", GetType(Decimal))
        dt.Columns.Add("NofuJigyoZeiGaku", GetType(Decimal))
        dt.Columns.Add("D1NofuJigyoZeiShotokuwariGaku", GetType(Decimal))
        dt.Columns.Add("D1NofuJigyoZeiShotokuwariGakuKbn", GetType(Boolean))
        dt.Columns.Add("D1NofuJigyoZeiFukakachiGaku", GetType(Decimal))
        dt.Columns.Add("D1NofuJigyoZeiFukakachiGakuKbn", GetType(Boolean))
        dt.Columns.Add("D1NofuJigyoZeiShihonGaku", GetType(Decimal))
        dt.Columns.Add("D1NofuJigyoZeiShihonGakuKbn", GetType(Boolean))
        dt.Columns.Add("D1NofuJigyoZeiShunyuGaku", GetType(Decimal))
        dt.Columns.Add("D1NofuJigyoZeiShunyuGakuKbn", GetType(Boolean))
        dt.Columns.Add("D3NofuJigyoZeiShotokuwariGaku", GetType(Decimal))
        dt.Columns.Add("D3NofuJigyoZeiShotokuwariGakuKbn", GetType(Boolean))
        dt.Columns.Add("D3NofuJigyoZeiFukakachiGaku", GetType(Decimal))
        dt.Columns.Add("D3NofuJigyoZeiFukakachiGakuKbn", GetType(Boolean))
        dt.Columns.Add("D3NofuJigyoZeiShihonGaku", GetType(Decimal))
        dt.Columns.Add("D3NofuJigyoZeiShihonGakuKbn", GetType(Boolean))
        dt.Columns.Add("D3NofuJigyoZeiShunyuGaku", GetType(Decimal))
        dt.Columns.Add("D3NofuJigyoZeiShunyuGakuKbn", GetType(Boolean))
        dt.Columns.Add("NofuJigyoZeiMikomiGaku", GetType(Decimal))
        dt.Columns.Add("SashihikiJigyoZei", GetType(Decimal))
        ' These Shotokuwari and Shunyuwari groups have no D prefix and no Sogaku column. Each is a
        ' four-column group of base, rate, rate flag and amount.
        dt.Columns.Add("ShotokuwariKazei", GetType(Decimal))
        dt.Columns.Add("ShotokuwariZeiritsu", GetType(Decimal))
        dt.Columns.Add("ShotokuwariZeiritsuKbn", GetType(Boolean))
        dt.Columns.Add("ShotokuwariZeigaku", GetType(Decimal))
        dt.Columns.Add("ShunyuwariKazei", GetType(Decimal))
        dt.Columns.Add("ShunyuwariZeiritsu", GetType(Decimal))
        dt.Columns.Add("ShunyuwariZeiritsuKbn", GetType(Boolean))
        dt.Columns.Add("ShunyuwariZeigaku", GetType(Decimal))
        ' Totals and differences such as TotalChihohojin and Sashihiki are plain stored columns
        ' with no DataColumn.Expression. The table never recomputes them, so whoever fills the row
        ' keeps them consistent with their parts.
        dt.Columns.Add("TotalChihohojin", GetType(Decimal))
        dt.Columns.Add("KasokeiriKojogaku", GetType(Decimal))
        dt.Columns.Add("SashihikiTokubetsuZeiGaku", GetType(Decimal))
        dt.Columns.Add("TokiChihohojinUp", GetType(Decimal))
        dt.Columns.Add("TokiChihohojin", GetType(Decimal))
        dt.Columns.Add("SozeiJoyakuKojogaku", GetType(Decimal))
        dt.Columns.Add("NofusubekiTokubetsuzeigaku", GetType(Decimal))
        dt.Columns.Add("MikomiNofuGaku", GetType(Decimal))
        dt.Columns.Add("Sashihiki", GetType(Decimal))
        dt.Columns.Add("ChoshuYuyoZeiGaku", GetType(Decimal))
        dt.Columns.Add("KanpuchukanNofuGaku", GetType(Decimal))
        dt.Columns.Add("KanpuchukanNofuGakuKbn", GetType(Boolean))
        ' Each of the four Kampu String columns is followed by its own Boolean flag, so the block
        ' runs string, flag, string, flag for eight columns.
        dt.Columns.Add("KampuKinyuBankName", GetType(String))
        dt.Columns.Add("KampuKinyuBankNameKbn", GetType(Boolean))
        dt.Columns.Add("KampuKinyuShitenName", GetType(String))
        dt.Columns.Add("KampuKinyuShitenNameKbn", GetType(Boolean))
        dt.Columns.Add("KampuKinyuYokinName", GetType(String))
        dt.Columns.Add("KampuKinyuYokinNameKbn", GetType(Boolean))
        dt.Columns.Add("KampuKinyuKozaNumber", GetType(String))
        dt.Columns.Add("KampuKinyuKozaNumberKbn", GetType(Boolean))
        dt.Columns.Add("HtsJimushoName", GetType(String))
        dt.Columns.Add("HtsJimushoNameKbn", GetType(Boolean))
        dt.Columns.Add("KanyoZeirishiName", GetType(String))
        dt.Columns.Add("KanyoZeirishiNameKbn", GetType(Boolean))
        dt.Columns.Add("KanyoZeirishiTel", GetType(String))
        dt.Columns.Add("KanyoZeirishiTelKbn", GetType(Boolean))
        ' The Inyo columns have no flags. The two headcount-style totals are Decimal, not Integer,
        ' so fractional values are accepted without error.
        dt.Columns.Add("InyoShurui", GetType(String))
        dt.Columns.Add("InyoJigyoshoName", GetType(String))
        dt.Columns.Add("InyoAddress", GetType(String))
        dt.Columns.Add("InyoJugyoshaTotal", GetType(Decimal))
        dt.Columns.Add("InyoTokyoShichosonJigyoshoName", GetType(String))
        dt.Columns.Add("InyoTokyoShichosonAddress", GetType(String))
        dt.Columns.Add("InyoTokyoShichosonJugyoshaTotal", GetType(Decimal))
        ' The four BunkatsuKijun Decimal columns stand alone without flags.
        dt.Columns.Add("BunkatsuKijunJigyoZei", GetType(Decimal))
        dt.Columns.Add("BunkatsuKijunHojinzeiwari", GetType(Decimal))
        dt.Columns.Add("BunkatsuKijunTokubetsuku", GetType(Decimal))
        dt.Columns.Add("BunkatsuKijunShichoson", GetType(Decimal))
        ' From here through NofuTorimatome, these 34 columns match the last 34 data columns of
        ' M_HtsYoteiDofukenSono2x2022 in order and type. The one difference is the first name:
        ' NofuTodofukenCode here, NofuTodofukenNumber there. A copy by name has to map that pair
        ' explicitly.
        dt.Columns.Add("NofuTodofukenCode", GetType(String))
        dt.Columns.Add("NofuKozaNumber", GetType(String))
        dt.Columns.Add("NofuKanyusha", GetType(String))
        dt.Columns.Add("NofuShoriJiko", GetType(String))
        dt.Columns.Add("NofuKanriNumber", GetType(String))
        dt.Columns.Add("NofuKanriNumberKbn", GetType(Boolean))
        dt.Columns.Add("NofudofuHojinzei", GetType(Decimal))
        dt.Columns.Add("NofudofuHojinzeiKbn", GetType(Boolean))
        dt.Columns.Add("NofudofuKintowari", GetType(Decimal))
        dt.Columns.Add("NofudofuKintowariKbn", GetType(Boolean))
        dt.Columns.Add("NofudofuEntaikin", GetType(Decimal))
        dt.Columns.Add("NofudofuTotal", GetType(Decimal))
        dt.Columns.Add("NofuJigyoShotokuwari", GetType(Decimal))
        dt.Columns.Add("NofuJigyoShotokuwariKbn", GetType(Boolean))
        dt.Columns.Add("NofuJigyoFukakatiwari", GetType(Decimal))
        dt.Columns.Add("NofuJigyoFukakatiwariKbn", GetType(Boolean))
        dt.Columns.Add("NofuJigyoShihonwari", GetType(Decimal))
        dt.Columns.Add("NofuJigyoShihonwariKbn", GetType(Boolean))
        dt.Columns.Add("NofuJigyoShunyuwari", GetType(Decimal))
        dt.Columns.Add("NofuJigyoShunyuwariKbn", GetType(Boolean))
        dt.Columns.Add("NofuJigyoChihohojintokubetsu", GetType(Decimal))
        dt.Columns.Add("NofuJigyoChihohojintokubetsuKbn", GetType(Boolean))
        dt.Columns.Add("NofuJigyoChihohojintokubetsuTotal", GetType(Decimal))
        dt.Columns.Add("NofuJigyoEntaikin", GetType(Decimal))
        dt.Columns.Add("NofuJigyoKashoshinkokuKasan", GetType(Decimal))
        dt.Columns.Add("NofuJigyoFushinkokuKasan", GetType(Decimal))
        dt.Columns.Add("NofuJigyoJukasan", GetType(Decimal))
        dt.Columns.Add("NofuJigyoTotal", GetType(Decimal))
        dt.Columns.Add("Total", GetType(Decimal))
        dt.Columns.Add("KazeiJimusho", GetType(String))
        dt.Columns.Add("NofuBankName", GetType(String))
        dt.Columns.Add("NofuShitenName", GetType(String))
        dt.Columns.Add("NofuTorimatomeZipCode", GetType(String))
        dt.Columns.Add("NofuTorimatome", GetType(String))

        ' RowVersion is an array-typed column. It and the next two columns are the same trailing
        ' trio in every table built in this region, so shared handling of these three fields works
        ' on any of them.
        dt.Columns.Add("RowVersion", GetType(Byte()))   '楽観排他用（INSERT時は無視してください）
        dt.Columns.Add("LastUpdateUserID", GetType(String))
        ' LastUpdateTime keeps the DataColumn default DateTimeMode. Kind handling of assigned
        ' values follows that default.
        dt.Columns.Add("LastUpdateTime", GetType(DateTime))

        ' The caller gets a table that has columns only. This class keeps no reference to it, so
        ' the caller owns it and any rows added later.
        Return dt

    End Function

    ''' <summary>
    ''' 課税標準額の計算
    ''' </summary>
    ''' <returns></returns>
    Private Function AddHtsC06x06() As DataTable
        ' With 12 data columns below, RowVersion lands at ordinal 12 and the table has 15 columns
        ' in total.
        Const STR_TABLE_NAME As String = "M_HtsC06x06x2022"

        '別表二その２のテーブルカラム定義
        Dim dt As New DataTable(STR_TABLE_NAME)
        dt.Columns.Add("JimushoID", GetType(String))
        dt.Columns.Add("NaibuID", GetType(Integer))
        ' The subtotals, the six Fusoku9Jo...Kojogaku amounts and KojoTotal are separate stored
        ' Decimal columns with no Expression. Nothing here derives KojoTotal or SashihikiTotal
        ' from the others.
        dt.Columns.Add("ShunyuSubTotal", GetType(Decimal))
        dt.Columns.Add("KojoSubTotal", GetType(Decimal))
        dt.Columns.Add("SashihikiTotal", GetType(Decimal))
        dt.Columns.Add("Fusoku9Jo8KoKojogaku", GetType(Decimal))
        dt.Columns.Add("Fusoku9Jo10KoKojogaku", GetType(Decimal))
        dt.Columns.Add("Fusoku9Jo19KoKojogaku", GetType(Decimal))
        dt.Columns.Add("Fusoku9Jo20KoKojogaku", GetType(Decimal))
        dt.Columns.Add("Fusoku9Jo21KoKojogaku", GetType(Decimal))
        dt.Columns.Add("Fusoku9Jo22KoKojogaku", GetType(Decimal))
        dt.Columns.Add("KojoTotal", GetType(Decimal))

        dt.Columns.Add("RowVersion", GetType(Byte()))   '楽観排他用（INSERT時は無視してください）
        dt.Columns.Add("LastUpdateUserID", GetType(String))
        dt.Columns.Add("LastUpdateTime", GetType(DateTime))

        Return dt

    End Function

    ''' <summary>
    ''' 課税標準額の計算の収入明細
    ''' </summary>
    ''' <returns></returns>
    Private Function AddHtsC06x06ShunyuMeisai() As DataTable
        ' This detail table has eight columns: five data columns then the shared trio, so
        ' RowVersion is at ordinal 5.
        Const STR_TABLE_NAME As String = "M_HtsC06x06ShunyuMeisai2022"

        '別表二その２のテーブルカラム定義
        Dim dt As New DataTable(STR_TABLE_NAME)
        dt.Columns.Add("JimushoID", GetType(String))
        dt.Columns.Add("NaibuID", GetType(Integer))
        ' MeisaiID is a third identifier after JimushoID and NaibuID, which lets several detail
        ' rows share one JimushoID/NaibuID pair. Without a key, the table does not enforce
        ' distinct MeisaiID values.
        dt.Columns.Add("MeisaiID", GetType(Integer))
        dt.Columns.Add("Tekiyo", GetType(String))
        dt.Columns.Add("Kingaku", GetType(Decimal))

        dt.Columns.Add("RowVersion", GetType(Byte()))   '楽観排他用（INSERT時は無視してください）
        dt.Columns.Add("LastUpdateUserID", GetType(String))
        dt.Columns.Add("LastUpdateTime", GetType(DateTime))

        Return dt

    End Function

    ''' <summary>
    ''' 課税標準額の計算の公除額明細２行
    ''' </summary>
    ''' <returns></returns>
    Private Function AddHtsC06x06KojoMeisai() As DataTable
        ' This table has the same eight columns, types and order as the Shunyu detail table; only
        ' the TableName differs. A row's ItemArray from one can therefore be assigned position for
        ' position to a row of the other.
        Const STR_TABLE_NAME As String = "M_HtsC06x06KojoMeisai2022"

        '別表二その２のテーブルカラム定義
        Dim dt As New DataTable(STR_TABLE_NAME)
        dt.Columns.Add("JimushoID", GetType(String))
        dt.Columns.Add("NaibuID", GetType(Integer))
        dt.Columns.Add("MeisaiID", GetType(Integer))
        dt.Columns.Add("Tekiyo", GetType(String))
        dt.Columns.Add("Kingaku", GetType(Decimal))

        dt.Columns.Add("RowVersion", GetType(Byte()))   '楽観排他用（INSERT時は無視してください）
        dt.Columns.Add("LastUpdateUserID", GetType(String))
        dt.Columns.Add("LastUpdateTime", GetType(DateTime))

        Return dt

    End Function

    ''' <summary>
    ''' 変更－法人税額又は道府県民税額が期限内申告の法人税額又は
    ''' 道府県民税額と異なる場合の納税者情報等（« 確定申告書 » ｢6の2表｣の項目）
    ''' </summary>
    ''' <returns></returns>
    Private Function AddHtsYoteiDofukenSono2() As DataTable
        Const STR_TABLE_NAME As String = "M_HtsYoteiDofukenSono2x2022"

        '別表二その２のテーブルカラム定義
        Dim dt As New DataTable(STR_TABLE_NAME)
        dt.Columns.Add("JimushoID", GetType(String))
        dt.Columns.Add("NaibuID", GetType(Integer))
        dt.Columns.Add("TodofukenCode", GetType(String))
        dt.Columns.Add("TodofukenName", GetType(String))
        dt.Columns.Add("SeiriNumber", GetType(String))
        dt.Columns.Add("JimushoNumber", GetType(String))
        dt.Columns.Add("HojinNumber", GetType(String))
        dt.Columns.Add("ShinokuKbn", GetType(String))
        dt.Columns.Add("TeishutsuKenzeiName", GetType(String))
        dt.Columns.Add("TeishutsuKenzeiNameKbn", GetType(Boolean))
        dt.Columns.Add("EltaxChihoKokyoCode", GetType(String))
        dt.Columns.Add("EltaxZeimuJimushoCode", GetType(String))
        ' The two address columns here are named SheitenAddress..., while the flag keeps the
        ' ShitenAddressKbn name. Copying by name from M_HtsC06Sono2x2022, whose columns are
        ' ShitenAddress..., matches the flag but not these two.
        dt.Columns.Add("SheitenAddress", GetType(String))
        dt.Columns.Add("SheitenAddressJigyosyoRendo", GetType(String))
        dt.Columns.Add("ShitenAddressKbn", GetType(Boolean))
        dt.Columns.Add("HontenAddress", GetType(String))
        dt.Columns.Add("HontenAddressJigyosyoRendo", GetType(String))
        dt.Columns.Add("HontenAddressKbn", GetType(Boolean))
        ' The phone parts are prefixed Nozeichi here instead of Tel. They keep the same layout:
        ' three parts, a Boolean flag, then three ...Rendo parts.
        dt.Columns.Add("NozeichiTelShigai", GetType(String))
        dt.Columns.Add("NozeichiTelShinai", GetType(String))
        dt.Columns.Add("NozeichiTelBango", GetType(String))
        dt.Columns.Add("NozeichiTelKbn", GetType(Boolean))
        dt.Columns.Add("NozeichiTelShigaiRendo", GetType(String))
        dt.Columns.Add("NozeichiTelShinaiRendo", GetType(String))
        dt.Columns.Add("NozeichiTelBangoRendo", GetType(String))
        dt.Columns.Add("HojinName", GetType(String))
        dt.Columns.Add("HojinNameKbn", GetType(Boolean))
        dt.Columns.Add("HojinFurigana", GetType(String))
        dt.Columns.Add("HojinFuriganaKbn", GetType(Boolean))
        dt.Columns.Add("DaihyoshaName", GetType(String))
        dt.Columns.Add("DaihyoshaNameKbn", GetType(Boolean))
        dt.Columns.Add("DaihyoshaFurigana", GetType(String))
        dt.Columns.Add("DaihyoshaFuriganaKbn", GetType(Boolean))
        dt.Columns.Add("KeiriSekininshaName", GetType(String))
        dt.Columns.Add("KeiriSekininshaNameKbn", GetType(Boolean))
        dt.Columns.Add("KeiriSekininshaFurigana", GetType(String))
        dt.Columns.Add("KeiriSekininshaFuriganaKbn", GetType(Boolean))
        dt.Columns.Add("JigyoShumoku", GetType(String))
        dt.Columns.Add("JigyoShumokuKbn", GetType(Boolean))
        ' In this Tominzei block, the month-count column TominzeiKintowariTsukisu is String, as is
        ' ZenTsukisu below. The neighbouring amounts are Decimal, so arithmetic on these counts
        ' needs a parse first.
        dt.Columns.Add("TominzeiZennenHojinwari", GetType(Decimal))
        dt.Columns.Add("TominzeiYoteiShinkoku", GetType(Decimal))
        dt.Columns.Add("TominzeiYoteiShinkokuKbn", GetType(Boolean))
        dt.Columns.Add("TominzeiShuseiToukiHojinzei", GetType(Decimal))
        dt.Columns.Add("TominzeiNoufuHojinzei", GetType(Decimal))
        dt.Columns.Add("TominzeiKintowariTsukisu", GetType(String))
        dt.Columns.Add("TominzeiKintowariCalc", GetType(Decimal))
        dt.Columns.Add("TominzeiKintowariCalcKbn", GetType(Boolean))
        dt.Columns.Add("TominzeiKintowariKingaku", GetType(Decimal))
        dt.Columns.Add("TominzeiNoufuGaku", GetType(Decimal))
        dt.Columns.Add("JigyoZeigaku", GetType(Decimal))
        dt.Columns.Add("ZenTsukisu", GetType(String))
        ' These eight value/flag pairs follow the same D1-then-D3 order, and within each prefix
        ' the same Shotoku, Fukakachi, Shihon, Shunyu order, as the Nofu...Gaku pairs in
        ' M_HtsC06Sono2x2022. The result is 16 contiguous columns.
        dt.Columns.Add("D1ShotokuWarigaku", GetType(Decimal))
        dt.Columns.Add("D1ShotokuWarigakuKbn", GetType(Boolean))
        dt.Columns.Add("D1FukakachiWarigaku", GetType(Decimal))
        dt.Columns.Add("D1FukakachiWarigakuKbn", GetType(Boolean))
        dt.Columns.Add("D1ShihonWarigaku", GetType(Decimal))
        dt.Columns.Add("D1ShihonWarigakuKbn", GetType(Boolean))
        dt.Columns.Add("D1ShunyuWarigaku", GetType(Decimal))
        dt.Columns.Add("D1ShunyuWarigakuKbn", GetType(Boolean))
        dt.Columns.Add("D3ShotokuWarigaku", GetType(Decimal))
        dt.Columns.Add("D3ShotokuWarigakuKbn", GetType(Boolean))
        dt.Columns.Add("D3FukakachiWarigaku", GetType(Decimal))
        dt.Columns.Add("D3FukakachiWarigakuKbn", GetType(Boolean))
        dt.Columns.Add("D3ShihonWarigaku", GetType(Decimal))
        dt.Columns.Add("D3ShihonWarigakuKbn", GetType(Boolean))
        dt.Columns.Add("D3ShunyuWarigaku", GetType(Decimal))
        dt.Columns.Add("D3ShunyuWarigakuKbn", GetType(Boolean))
        dt.Columns.Add("ZenJigyonendoChihozeiTokubetsu", GetType(Decimal))
        dt.Columns.Add("Tokubetsuzeigaku", GetType(Decimal))
        dt.Columns.Add("TokubetsuzeigakuKbn", GetType(Boolean))
        dt.Columns.Add("YoteiShinkokuZeigaku", GetType(Decimal))
        dt.Columns.Add("ShuseiJigyozeigaku", GetType(Decimal))
        dt.Columns.Add("NoufuJigyozeigaku", GetType(Decimal))
        dt.Columns.Add("ChoshuYuyoZeiGaku", GetType(Decimal))
        ' ZennendoFrom and ZennendoTo are the only DateTime columns here besides LastUpdateTime.
        ' Nothing in the schema requires ZennendoFrom to be no later than ZennendoTo.
        dt.Columns.Add("ZennendoFrom", GetType(DateTime))
        dt.Columns.Add("ZennendoTo", GetType(DateTime))
        dt.Columns.Add("Bikou", GetType(String))
        dt.Columns.Add("HtsJimushoName", GetType(String))
        dt.Columns.Add("HtsJimushoNameKbn", GetType(Boolean))
        dt.Columns.Add("KanyoZeirishiName", GetType(String))
        dt.Columns.Add("KanyoZeirishiNameKbn", GetType(Boolean))
        dt.Columns.Add("KanyoZeirishiTel", GetType(String))
        dt.Columns.Add("KanyoZeirishiTelKbn", GetType(Boolean))
        ' This is the 34-column block that mirrors the end of M_HtsC06Sono2x2022, starting with
        ' the differently named NofuTodofukenNumber.
        dt.Columns.Add("NofuTodofukenNumber", GetType(String))
        dt.Columns.Add("NofuKozaNumber", GetType(String))
        dt.Columns.Add("NofuKanyusha", GetType(String))
        dt.Columns.Add("NofuShoriJiko", GetType(String))
        dt.Columns.Add("NofuKanriNumber", GetType(String))
        dt.Columns.Add("NofuKanriNumberKbn", GetType(Boolean))
        dt.Columns.Add("NofudofuHojinzei", GetType(Decimal))
        dt.Columns.Add("NofudofuHojinzeiKbn", GetType(Boolean))
        dt.Columns.Add("NofudofuKintowari", GetType(Decimal))
        dt.Columns.Add("NofudofuKintowariKbn", GetType(Boolean))
        dt.Columns.Add("NofudofuEntaikin", GetType(Decimal))
        dt.Columns.Add("NofudofuTotal", GetType(Decimal))
        dt.Columns.Add("NofuJigyoShotokuwari", GetType(Decimal))
        dt.Columns.Add("NofuJigyoShotokuwariKbn", GetType(Boolean))
        dt.Columns.Add("NofuJigyoFukakatiwari", GetType(Decimal))
        dt.Columns.Add("NofuJigyoFukakatiwariKbn", GetType(Boolean))
        dt.Columns.Add("NofuJigyoShihonwari", GetType(Decimal))
        dt.Columns.Add("NofuJigyoShihonwariKbn", GetType(Boolean))
        dt.Columns.Add("NofuJigyoShunyuwari", GetType(Decimal))
        dt.Columns.Add("NofuJigyoShunyuwariKbn", GetType(Boolean))
        dt.Columns.Add("NofuJigyoChihohojintokubetsu", GetType(Decimal))
        dt.Columns.Add("NofuJigyoChihohojintokubetsuKbn", GetType(Boolean))
        dt.Columns.Add("NofuJigyoChihohojintokubetsuTotal", GetType(Decimal))
        dt.Columns.Add("NofuJigyoEntaikin", GetType(Decimal))
        dt.Columns.Add("NofuJigyoKashoshinkokuKasan", GetType(Decimal))
        dt.Columns.Add("NofuJigyoFushinkokuKasan", GetType(Decimal))
        dt.Columns.Add("NofuJigyoJukasan", GetType(Decimal))
        dt.Columns.Add("NofuJigyoTotal", GetType(Decimal))
        dt.Columns.Add("Total", GetType(Decimal))
        dt.Columns.Add("KazeiJimusho", GetType(String))
        dt.Columns.Add("NofuBankName", GetType(String))
        dt.Columns.Add("NofuShitenName", GetType(String))
        dt.Columns.Add("NofuTorimatomeZipCode", GetType(String))
        dt.Columns.Add("NofuTorimatome", GetType(String))

        dt.Columns.Add("RowVersion", GetType(Byte()))   '楽観排他用（INSERT時は無視してください）
        dt.Columns.Add("LastUpdateUserID", GetType(String))
        dt.Columns.Add("LastUpdateTime", GetType(DateTime))

        ' As with the other functions, the table is returned empty and unkeyed, and each call
        ' yields a separate instance carrying the same TableName.
        Return dt

    End Function
#End Region

End Class

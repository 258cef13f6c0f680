' Builds empty, schema-only DataTable objects. Each private function creates a fresh table under a
' fixed name ending in 2022, adds typed columns in a fixed order, and returns it with no rows,
' keys, defaults or constraints. The functions share no state and need no call order. Every table
' starts with JimushoID and NaibuID, all but the first then add PageNumber, and all end with
' RowVersion, LastUpdateUserID and LastUpdateTime. The caller owns each returned table and fills
' it, so any code reading these tables by column ordinal or exact name depends on the order and
' spelling fixed here.
Imports System.Data.SqlClient
Imports Framework.BusinessLogic
Imports Framework.Library
Imports Framework.Library.Attribute
Imports Jalnorex.Pap05.Hts.Convert.Common
Imports Jalnorex.Pap05.Hts.Convert.Constant
Imports System.Text
Partial Public Class HtsConvert2022Logic
    Inherits HtsConvertBase

#Region "　追加仮テーブル"

    Private Function AddHtsYoteiDofukenSono2Jiyo() As DataTable
        'テーブル作成
        Dim TBL_M_YoteiDofukenSono2Jiyo As New DataTable("M_HtsYoteiDofukenSono2Jiyo2022")
        'カラム作成
        TBL_M_YoteiDofukenSono2Jiyo.Columns.Add("JimushoID", GetType(String))
        ' NaibuID is Integer while JimushoID is String. A value assigned to NaibuID is converted
        ' on assignment, and a non-numeric string such as "A1" makes the row setter throw
        ' ArgumentException instead of storing it.
        TBL_M_YoteiDofukenSono2Jiyo.Columns.Add("NaibuID", GetType(Integer))
        TBL_M_YoteiDofukenSono2Jiyo.Columns.Add("TodofukenCode", GetType(String))
        TBL_M_YoteiDofukenSono2Jiyo.Columns.Add("TodofukenName", GetType(String))
        ' From here the amount columns are Decimal, so values stay exact. An unassigned cell reads
        ' as DBNull rather than 0, so CDec(row("ZennenMeisaiHojinzeiKobetu")) throws
        ' InvalidCastException until a value is set.
        TBL_M_YoteiDofukenSono2Jiyo.Columns.Add("ZennenMeisaiHojinzeiKobetu", GetType(Decimal))
        TBL_M_YoteiDofukenSono2Jiyo.Columns.Add("ZennenMeisaiHojinzeiKobetuKakko", GetType(Decimal))
        TBL_M_YoteiDofukenSono2Jiyo.Columns.Add("ZennenMeisaiHojinzeiWarigaku", GetType(Decimal))
        TBL_M_YoteiDofukenSono2Jiyo.Columns.Add("ZennenMeisaiTodofukenKifuKojoGaku", GetType(Decimal))
        TBL_M_YoteiDofukenSono2Jiyo.Columns.Add("ZennenMeisaiForeignShotokuKojoGaku", GetType(Decimal))
        TBL_M_YoteiDofukenSono2Jiyo.Columns.Add("ZennenMeisaiGaikokuHojinKojo", GetType(Decimal))
        TBL_M_YoteiDofukenSono2Jiyo.Columns.Add("ZennenMeisaiKasouKeiri", GetType(Decimal))
        TBL_M_YoteiDofukenSono2Jiyo.Columns.Add("ZennenMeisaiSozeiJoyaku", GetType(Decimal))
        TBL_M_YoteiDofukenSono2Jiyo.Columns.Add("ZennenMeisaiNoufuHojinzei", GetType(Decimal))
        ' This Kbn column is Boolean, unlike the String Kbn columns in the WB tables. True or
        ' "True" store fine, but a string such as "1" does not parse as a Boolean and the
        ' assignment throws.
        TBL_M_YoteiDofukenSono2Jiyo.Columns.Add("ZennenMeisaiNoufuHojinzeiKbn", GetType(Boolean))
        TBL_M_YoteiDofukenSono2Jiyo.Columns.Add("ZennenMeisaiTokubetsuTorimodoshiKojoGaku", GetType(Decimal))
        TBL_M_YoteiDofukenSono2Jiyo.Columns.Add("ZennenMeisaiSashihikiHojinzeigaku", GetType(Decimal))
        ' The D1 Shotokuwari group has only Total, ShotokuGaku and ShotokuZeigaku. The D3 group at
        ' the D3ZennenShotokuwari lines also has Zeiritsu and a Boolean Kbn. Code that walks both
        ' groups with one shared suffix list must allow for those two columns existing only on the
        ' D3 side.
        TBL_M_YoteiDofukenSono2Jiyo.Columns.Add("D1ZennenShotokuwariTotal", GetType(Decimal))
        TBL_M_YoteiDofukenSono2Jiyo.Columns.Add("D1ZennenShotokuwariShotokuGaku", GetType(Decimal))
        TBL_M_YoteiDofukenSono2Jiyo.Columns.Add("D1ZennenShotokuwariShotokuZeigaku", GetType(Decimal))
        ' The Fukakachiwari and Shihonwari groups each run Total, Kazei, Zeiritsu, Zeigaku, then a
        ' Boolean ZeigakuKbn, with the same shape under D1 and D3. Names can therefore be
        ' composed, for example "D1" & "Zennen" & "Shihonwari" & "Zeiritsu" gives
        ' D1ZennenShihonwariZeiritsu.
        TBL_M_YoteiDofukenSono2Jiyo.Columns.Add("D1ZennenFukakachiwariTotal", GetType(Decimal))
        TBL_M_YoteiDofukenSono2Jiyo.Columns.Add("D1ZennenFukakachiwariKazei", GetType(Decimal))
        ' Zeiritsu is Decimal, so a fractional value such as 0.75 is stored exactly, with no
        ' binary rounding.
        TBL_M_YoteiDofukenSono2Jiyo.Columns.Add("D1ZennenFukakachiwariZeiritsu", GetType(Decimal))
        TBL_M_YoteiDofukenSono2Jiyo.Columns.Add("D1ZennenFukakachiwariZeigaku", GetType(Decimal))
        TBL_M_YoteiDofukenSono2Jiyo.Columns.Add("D1ZennenFukakachiwariZeigakuKbn", GetType(Boolean))
        TBL_M_YoteiDofukenSono2Jiyo.Columns.Add("D1ZennenShihonwariTotal", GetType(Decimal))
        TBL_M_YoteiDofukenSono2Jiyo.Columns.Add("D1ZennenShihonwariKazei", GetType(Decimal))
        TBL_M_YoteiDofukenSono2Jiyo.Columns.Add("D1ZennenShihonwariZeiritsu", GetType(Decimal))
        TBL_M_YoteiDofukenSono2Jiyo.Columns.Add("D1ZennenShihonwariZeigaku", GetType(Decimal))
        TBL_M_YoteiDofukenSono2Jiyo.Columns.Add("D1ZennenShihonwariZeigakuKbn", GetType(Boolean))
        ' The D3 Shotokuwari group puts Zeiritsu between ShotokuGaku and ShotokuZeigaku and ends
        ' with ShotokuZeigakuKbn. Its Boolean flag is named after ShotokuZeigaku, not Zeigaku as
        ' in the other groups.
        TBL_M_YoteiDofukenSono2Jiyo.Columns.Add("D3ZennenShotokuwariTotal", GetType(Decimal))
        TBL_M_YoteiDofukenSono2Jiyo.Columns.Add("D3ZennenShotokuwariShotokuGaku", GetType(Decimal))
        TBL_M_YoteiDofukenSono2Jiyo.Columns.Add("D3ZennenShotokuwariZeiritsu", GetType(Decimal))
        TBL_M_YoteiDofukenSono2Jiyo.Columns.Add("D3ZennenShotokuwariShotokuZeigaku", GetType(Decimal))
        TBL_M_YoteiDofukenSono2Jiyo.Columns.Add("D3ZennenShotokuwariShotokuZeigakuKbn", GetType(Boolean))
        TBL_M_YoteiDofukenSono2Jiyo.Columns.Add("D3ZennenFukakachiwariTotal", GetType(Decimal))
        TBL_M_YoteiDofukenSono2Jiyo.Columns.Add("D3ZennenFukakachiwariKazei", GetType(Decimal))
        TBL_M_YoteiDofukenSono2Jiyo.Columns.Add("D3ZennenFukakachiwariZeiritsu", GetType(Decimal))
        TBL_M_YoteiDofukenSono2Jiyo.Columns.Add("D3ZennenFukakachiwariZeigaku", GetType(Decimal))
        TBL_M_YoteiDofukenSono2Jiyo.Columns.Add("D3ZennenFukakachiwariZeigakuKbn", GetType(Boolean))
        TBL_M_YoteiDofukenSono2Jiyo.Columns.Add("D3ZennenShihonwariTotal", GetType(Decimal))
        TBL_M_YoteiDofukenSono2Jiyo.Columns.Add("D3ZennenShihonwariKazei", GetType(Decimal))
        TBL_M_YoteiDofukenSono2Jiyo.Columns.Add("D3ZennenShihonwariZeiritsu", GetType(Decimal))
        TBL_M_YoteiDofukenSono2Jiyo.Columns.Add("D3ZennenShihonwariZeigaku", GetType(Decimal))
        TBL_M_YoteiDofukenSono2Jiyo.Columns.Add("D3ZennenShihonwariZeigakuKbn", GetType(Boolean))
        ' Only D3 has a ZennenShunyuwari group. D1 still gets a Shunyu column among the Nofu
        ' columns below, so the Zennen groups and the Nofu columns do not line up one to one.
        TBL_M_YoteiDofukenSono2Jiyo.Columns.Add("D3ZennenShunyuwariTotal", GetType(Decimal))
        TBL_M_YoteiDofukenSono2Jiyo.Columns.Add("D3ZennenShunyuwariKazei", GetType(Decimal))
        TBL_M_YoteiDofukenSono2Jiyo.Columns.Add("D3ZennenShunyuwariZeiritsu", GetType(Decimal))
        TBL_M_YoteiDofukenSono2Jiyo.Columns.Add("D3ZennenShunyuwariZeigaku", GetType(Decimal))
        TBL_M_YoteiDofukenSono2Jiyo.Columns.Add("D3ZennenShunyuwariZeigakuKbn", GetType(Boolean))
        ' These Zennen totals carry no D1/D3 prefix, and they sit between the prefixed Zennen
        ' groups and the prefixed Nofu columns.
        TBL_M_YoteiDofukenSono2Jiyo.Columns.Add("ZennenTotalJigyozei", GetType(Decimal))
        TBL_M_YoteiDofukenSono2Jiyo.Columns.Add("ZennenJigyoTokuteiKifuKojoGaku", GetType(Decimal))
        TBL_M_YoteiDofukenSono2Jiyo.Columns.Add("ZennenKasouKeiri", GetType(Decimal))
        TBL_M_YoteiDofukenSono2Jiyo.Columns.Add("ZennenSozeiJoyaku", GetType(Decimal))
        TBL_M_YoteiDofukenSono2Jiyo.Columns.Add("ZennenNofuJigyozei", GetType(Decimal))
        ' Eight Nofu columns follow: the D1 columns first, then the D3 columns, each in the order
        ' Shotokuwari, Fukakachi, Shihon, Shunyu. The suffixes drop "wari" for Fukakachi and
        ' Shihon (for example D1NofuJigyoZeiShihonGaku), so these names cannot be built from the
        ' Zennen group names by swapping the prefix.
        TBL_M_YoteiDofukenSono2Jiyo.Columns.Add("D1NofuJigyoZeiShotokuwariGaku", GetType(Decimal))
        TBL_M_YoteiDofukenSono2Jiyo.Columns.Add("D1NofuJigyoZeiFukakachiGaku", GetType(Decimal))
        TBL_M_YoteiDofukenSono2Jiyo.Columns.Add("D1NofuJigyoZeiShihonGaku", GetType(Decimal))
        TBL_M_YoteiDofukenSono2Jiyo.Columns.Add("D1NofuJigyoZeiShunyuGaku", GetType(Decimal))
        TBL_M_YoteiDofukenSono2Jiyo.Columns.Add("D3NofuJigyoZeiShotokuwariGaku", GetType(Decimal))
        TBL_M_YoteiDofukenSono2Jiyo.Columns.Add("D3NofuJigyoZeiFukakachiGaku", GetType(Decimal))
        TBL_M_YoteiDofukenSono2Jiyo.Columns.Add("D3NofuJigyoZeiShihonGaku", GetType(Decimal))
        TBL_M_YoteiDofukenSono2Jiyo.Columns.Add("D3NofuJigyoZeiShunyuGaku", GetType(Decimal))
        ' These are current-period Shotokuwari columns for D1 and D3, without the Zennen part.
        ' Each has Kazei, Zeiritsu and Zeigaku but no Kbn flag.
        TBL_M_YoteiDofukenSono2Jiyo.Columns.Add("D1ShotokuwariKazei", GetType(Decimal))
        TBL_M_YoteiDofukenSono2Jiyo.Columns.Add("D1ShotokuwariZeiritsu", GetType(Decimal))
        TBL_M_YoteiDofukenSono2Jiyo.Columns.Add("D1ShotokuwariZeigaku", GetType(Decimal))
        TBL_M_YoteiDofukenSono2Jiyo.Columns.Add("D3ShotokuwariKazei", GetType(Decimal))
        TBL_M_YoteiDofukenSono2Jiyo.Columns.Add("D3ShotokuwariZeiritsu", GetType(Decimal))
        TBL_M_YoteiDofukenSono2Jiyo.Columns.Add("D3ShotokuwariZeigaku", GetType(Decimal))
        ' KasokeiriKojogaku is spelled differently from ZennenKasouKeiri above. Name lookups must
        ' use each spelling exactly as written, or the DataRow indexer throws ArgumentException
        ' for an unknown column.
        TBL_M_YoteiDofukenSono2Jiyo.Columns.Add("TotalChihoHojin", GetType(Decimal))
        TBL_M_YoteiDofukenSono2Jiyo.Columns.Add("KasokeiriKojogaku", GetType(Decimal))
        TBL_M_YoteiDofukenSono2Jiyo.Columns.Add("SozeiKojogaku", GetType(Decimal))
        TBL_M_YoteiDofukenSono2Jiyo.Columns.Add("NofuChihoHojin", GetType(Decimal))
        ' RowVersion sits at ordinal 72 and holds a Byte() array. This column and the two after it
        ' close every table built in this region.
        TBL_M_YoteiDofukenSono2Jiyo.Columns.Add("RowVersion", GetType(Byte()))
        TBL_M_YoteiDofukenSono2Jiyo.Columns.Add("LastUpdateUserID", GetType(String))
        ' LastUpdateTime is DateTime. VB's Date keyword is the same System.DateTime type, so it
        ' matches the Date columns in the other tables.
        TBL_M_YoteiDofukenSono2Jiyo.Columns.Add("LastUpdateTime", GetType(DateTime))

        ' The table is not yet in any DataSet (its DataSet property is Nothing). Adding two
        ' results of this function to one DataSet fails with DuplicateNameException, because both
        ' carry the same TableName.
        Return TBL_M_YoteiDofukenSono2Jiyo
    End Function

    ''' <summary>
    ''' 別表6（25）個別明細表
    ''' </summary>
    Private Function AddHtsWB06x25() As DataTable
        'テーブル作成
        Dim M_HtsWB06x25 As New DataTable("M_HtsWB06x25x2022")
        'カラム作成
        M_HtsWB06x25.Columns.Add("JimushoID", GetType(String))
        ' This table has 45 columns at ordinals 0 to 44. It adds an Integer PageNumber after
        ' NaibuID, but no primary key is set, so repeated PageNumber values for one
        ' JimushoID/NaibuID are accepted.
        M_HtsWB06x25.Columns.Add("NaibuID", GetType(Integer))
        M_HtsWB06x25.Columns.Add("PageNumber", GetType(Integer))
        ' No01 through No22 are Decimal, with String helper columns inserted among them. No01 is
        ' at ordinal 3, so NoNN sits at ordinal NN+2 only up to No12 at 14. Every inserted column
        ' shifts the numbered ones that follow it.
        M_HtsWB06x25.Columns.Add("No01", GetType(Decimal))
        M_HtsWB06x25.Columns.Add("No02", GetType(Decimal))
        M_HtsWB06x25.Columns.Add("No03", GetType(Decimal))
        M_HtsWB06x25.Columns.Add("No04", GetType(Decimal))
        M_HtsWB06x25.Columns.Add("No05", GetType(Decimal))
        M_HtsWB06x25.Columns.Add("No06", GetType(Decimal))
        M_HtsWB06x25.Columns.Add("No07", GetType(Decimal))
        M_HtsWB06x25.Columns.Add("No08", GetType(Decimal))
        M_HtsWB06x25.Columns.Add("No09", GetType(Decimal))
        M_HtsWB06x25.Columns.Add("No10", GetType(Decimal))
        M_HtsWB06x25.Columns.Add("No11", GetType(Decimal))
        M_HtsWB06x25.Columns.Add("No12", GetType(Decimal))
        ' No12_Kbn is a String placed directly after No12, at ordinal 15. It pushes No13 to
        ' ordinal 16 and No14 to 17.
        M_HtsWB06x25.Columns.Add("No12_Kbn", GetType(String))
        M_HtsWB06x25.Columns.Add("No13", GetType(Decimal))
        M_HtsWB06x25.Columns.Add("No14", GetType(Decimal))
        ' No15_S_Moji (String) and No15_S (Decimal) come before No15. They take ordinals 18 and
        ' 19, leaving No15 at 20 and No17 at 22.
        M_HtsWB06x25.Columns.Add("No15_S_Moji", GetType(String))
        M_HtsWB06x25.Columns.Add("No15_S", GetType(Decimal))
        M_HtsWB06x25.Columns.Add("No15", GetType(Decimal))
        M_HtsWB06x25.Columns.Add("No16", GetType(Decimal))
        M_HtsWB06x25.Columns.Add("No17", GetType(Decimal))
        ' No18_Kbn comes before No18, the opposite order from No12_Kbn, which follows No12. No18
        ' therefore lands at ordinal 24, and No22 at 28.
        M_HtsWB06x25.Columns.Add("No18_Kbn", GetType(String))
        M_HtsWB06x25.Columns.Add("No18", GetType(Decimal))
        M_HtsWB06x25.Columns.Add("No19", GetType(Decimal))
        M_HtsWB06x25.Columns.Add("No20", GetType(Decimal))
        M_HtsWB06x25.Columns.Add("No21", GetType(Decimal))
        M_HtsWB06x25.Columns.Add("No22", GetType(Decimal))
        ' M1, M2 and M3 each hold No01 to No04 typed Date, String, String, Decimal. Block k starts
        ' at ordinal 29 + 4*(k-1): M1_No01 at 29, M2_No01 at 33 and M3_No01 at 37.
        M_HtsWB06x25.Columns.Add("M1_No01", GetType(Date))
        M_HtsWB06x25.Columns.Add("M1_No02", GetType(String))
        M_HtsWB06x25.Columns.Add("M1_No03", GetType(String))
        M_HtsWB06x25.Columns.Add("M1_No04", GetType(Decimal))
        M_HtsWB06x25.Columns.Add("M2_No01", GetType(Date))
        M_HtsWB06x25.Columns.Add("M2_No02", GetType(String))
        M_HtsWB06x25.Columns.Add("M2_No03", GetType(String))
        M_HtsWB06x25.Columns.Add("M2_No04", GetType(Decimal))
        M_HtsWB06x25.Columns.Add("M3_No01", GetType(Date))
        M_HtsWB06x25.Columns.Add("M3_No02", GetType(String))
        M_HtsWB06x25.Columns.Add("M3_No03", GetType(String))
        M_HtsWB06x25.Columns.Add("M3_No04", GetType(Decimal))
        ' M4 has only No04, a Decimal at ordinal 41. A loop that builds M1 to M4 names with No01
        ' to No04 each will ask for M4_No01 to M4_No03, which do not exist.
        M_HtsWB06x25.Columns.Add("M4_No04", GetType(Decimal))
        ' RowVersion is at ordinal 42, followed by LastUpdateUserID at 43 and LastUpdateTime at
        ' 44.
        M_HtsWB06x25.Columns.Add("RowVersion", GetType(Byte()))
        M_HtsWB06x25.Columns.Add("LastUpdateUserID", GetType(String))
        M_HtsWB06x25.Columns.Add("LastUpdateTime", GetType(DateTime))

        ' The caller receives the table with no rows and adds and fills them itself.
        Return M_HtsWB06x25
    End Function

    ''' <summary>
    ''' 別表13（1） 固定資産の償却額の計算に関する明細書
    ''' </summary>
    Private Function AddHtsWB13x01() As DataTable
        'テーブル作成
        Dim TBL_M_HtsWB13x01 As New DataTable("M_HtsWB13x01x2022")
        'カラム作成
        TBL_M_HtsWB13x01.Columns.Add("JimushoID", GetType(String))
        ' This table has 55 columns at ordinals 0 to 54. It has no inserted helper columns, so
        ' No01 to No49 form one unbroken run.
        TBL_M_HtsWB13x01.Columns.Add("NaibuID", GetType(Integer))
        TBL_M_HtsWB13x01.Columns.Add("PageNumber", GetType(Integer))
        ' No01 and No02 are String and No03 is Date. Because nothing is inserted, NoNN is always
        ' at ordinal NN+2, for example No27 at 29 and No49 at 51.
        TBL_M_HtsWB13x01.Columns.Add("No01", GetType(String))
        TBL_M_HtsWB13x01.Columns.Add("No02", GetType(String))
        TBL_M_HtsWB13x01.Columns.Add("No03", GetType(Date))
        TBL_M_HtsWB13x01.Columns.Add("No04", GetType(Decimal))
        TBL_M_HtsWB13x01.Columns.Add("No05", GetType(Decimal))
        TBL_M_HtsWB13x01.Columns.Add("No06", GetType(Decimal))
        TBL_M_HtsWB13x01.Columns.Add("No07", GetType(Decimal))
        TBL_M_HtsWB13x01.Columns.Add("No08", GetType(Decimal))
        TBL_M_HtsWB13x01.Columns.Add("No09", GetType(Decimal))
        TBL_M_HtsWB13x01.Columns.Add("No10", GetType(Decimal))
        TBL_M_HtsWB13x01.Columns.Add("No11", GetType(Decimal))
        TBL_M_HtsWB13x01.Columns.Add("No12", GetType(Decimal))
        TBL_M_HtsWB13x01.Columns.Add("No13", GetType(Decimal))
        TBL_M_HtsWB13x01.Columns.Add("No14", GetType(Decimal))
        TBL_M_HtsWB13x01.Columns.Add("No15", GetType(Decimal))
        TBL_M_HtsWB13x01.Columns.Add("No16", GetType(Decimal))
        TBL_M_HtsWB13x01.Columns.Add("No17", GetType(Decimal))
        TBL_M_HtsWB13x01.Columns.Add("No18", GetType(Decimal))
        TBL_M_HtsWB13x01.Columns.Add("No19", GetType(Decimal))
        TBL_M_HtsWB13x01.Columns.Add("No20", GetType(Decimal))
        TBL_M_HtsWB13x01.Columns.Add("No21", GetType(Decimal))
        TBL_M_HtsWB13x01.Columns.Add("No22", GetType(Decimal))
        TBL_M_HtsWB13x01.Columns.Add("No23", GetType(Decimal))
        TBL_M_HtsWB13x01.Columns.Add("No24", GetType(Decimal))
        TBL_M_HtsWB13x01.Columns.Add("No25", GetType(Decimal))
        TBL_M_HtsWB13x01.Columns.Add("No26", GetType(Decimal))
        ' No27 is a String column inside a run of Decimal columns. Reading it as a number needs an
        ' explicit conversion, and a non-numeric text value will fail that conversion.
        TBL_M_HtsWB13x01.Columns.Add("No27", GetType(String))
        TBL_M_HtsWB13x01.Columns.Add("No28", GetType(Decimal))
        TBL_M_HtsWB13x01.Columns.Add("No29", GetType(Decimal))
        TBL_M_HtsWB13x01.Columns.Add("No30", GetType(Decimal))
        TBL_M_HtsWB13x01.Columns.Add("No31", GetType(Decimal))
        TBL_M_HtsWB13x01.Columns.Add("No32", GetType(Decimal))
        TBL_M_HtsWB13x01.Columns.Add("No33", GetType(Decimal))
        TBL_M_HtsWB13x01.Columns.Add("No34", GetType(Decimal))
        TBL_M_HtsWB13x01.Columns.Add("No35", GetType(Decimal))
        TBL_M_HtsWB13x01.Columns.Add("No36", GetType(Decimal))
        TBL_M_HtsWB13x01.Columns.Add("No37", GetType(Decimal))
        TBL_M_HtsWB13x01.Columns.Add("No38", GetType(Decimal))
        ' No39 is also String. In this table the only non-Decimal NoNN columns are No01, No02,
        ' No03, No27 and No39.
        TBL_M_HtsWB13x01.Columns.Add("No39", GetType(String))
        TBL_M_HtsWB13x01.Columns.Add("No40", GetType(Decimal))
        TBL_M_HtsWB13x01.Columns.Add("No41", GetType(Decimal))
        TBL_M_HtsWB13x01.Columns.Add("No42", GetType(Decimal))
        TBL_M_HtsWB13x01.Columns.Add("No43", GetType(Decimal))
        TBL_M_HtsWB13x01.Columns.Add("No44", GetType(Decimal))
        TBL_M_HtsWB13x01.Columns.Add("No45", GetType(Decimal))
        TBL_M_HtsWB13x01.Columns.Add("No46", GetType(Decimal))
        TBL_M_HtsWB13x01.Columns.Add("No47", GetType(Decimal))
        TBL_M_HtsWB13x01.Columns.Add("No48", GetType(Decimal))
        TBL_M_HtsWB13x01.Columns.Add("No49", GetType(Decimal))
        ' RowVersion is at ordinal 52, with the two audit columns at 53 and 54.
        TBL_M_HtsWB13x01.Columns.Add("RowVersion", GetType(Byte()))
        TBL_M_HtsWB13x01.Columns.Add("LastUpdateUserID", GetType(String))
        TBL_M_HtsWB13x01.Columns.Add("LastUpdateTime", GetType(DateTime))

        ' No rows are added, and every cell of a new row starts as DBNull.
        Return TBL_M_HtsWB13x01
    End Function

    ''' <summary>
    ''' 別表13（2）繰延資産の償却額の計算に関する明細書
    ''' </summary>
    Private Function AddHtsWB13x02() As DataTable
        'テーブル作成
        Dim TBL_M_HtsWB13x02 As New DataTable("M_HtsWB13x02x2022")
        'カラム作成
        TBL_M_HtsWB13x02.Columns.Add("JimushoID", GetType(String))
        ' This table has 42 columns at ordinals 0 to 41.
        TBL_M_HtsWB13x02.Columns.Add("NaibuID", GetType(Integer))
        TBL_M_HtsWB13x02.Columns.Add("PageNumber", GetType(Integer))
        ' No01 is split into two Date columns, No01_From and No01_To, at ordinals 3 and 4. This
        ' shift puts No02 at ordinal 5 and NoNN at NN+3, so No35 is at 38.
        TBL_M_HtsWB13x02.Columns.Add("No01_From", GetType(Date))
        TBL_M_HtsWB13x02.Columns.Add("No01_To", GetType(Date))
        ' No02 is the only String among the NoNN columns. No03 through No35 are all Decimal.
        TBL_M_HtsWB13x02.Columns.Add("No02", GetType(String))
        TBL_M_HtsWB13x02.Columns.Add("No03", GetType(Decimal))
        TBL_M_HtsWB13x02.Columns.Add("No04", GetType(Decimal))
        TBL_M_HtsWB13x02.Columns.Add("No05", GetType(Decimal))
        TBL_M_HtsWB13x02.Columns.Add("No06", GetType(Decimal))
        TBL_M_HtsWB13x02.Columns.Add("No07", GetType(Decimal))
        TBL_M_HtsWB13x02.Columns.Add("No08", GetType(Decimal))
        TBL_M_HtsWB13x02.Columns.Add("No09", GetType(Decimal))
        TBL_M_HtsWB13x02.Columns.Add("No10", GetType(Decimal))
        TBL_M_HtsWB13x02.Columns.Add("No11", GetType(Decimal))
        TBL_M_HtsWB13x02.Columns.Add("No12", GetType(Decimal))
        TBL_M_HtsWB13x02.Columns.Add("No13", GetType(Decimal))
        TBL_M_HtsWB13x02.Columns.Add("No14", GetType(Decimal))
        TBL_M_HtsWB13x02.Columns.Add("No15", GetType(Decimal))
        TBL_M_HtsWB13x02.Columns.Add("No16", GetType(Decimal))
        TBL_M_HtsWB13x02.Columns.Add("No17", GetType(Decimal))
        TBL_M_HtsWB13x02.Columns.Add("No18", GetType(Decimal))
        TBL_M_HtsWB13x02.Columns.Add("No19", GetType(Decimal))
        TBL_M_HtsWB13x02.Columns.Add("No20", GetType(Decimal))
        TBL_M_HtsWB13x02.Columns.Add("No21", GetType(Decimal))
        TBL_M_HtsWB13x02.Columns.Add("No22", GetType(Decimal))
        TBL_M_HtsWB13x02.Columns.Add("No23", GetType(Decimal))
        TBL_M_HtsWB13x02.Columns.Add("No24", GetType(Decimal))
        TBL_M_HtsWB13x02.Columns.Add("No25", GetType(Decimal))
        TBL_M_HtsWB13x02.Columns.Add("No26", GetType(Decimal))
        TBL_M_HtsWB13x02.Columns.Add("No27", GetType(Decimal))
        TBL_M_HtsWB13x02.Columns.Add("No28", GetType(Decimal))
        TBL_M_HtsWB13x02.Columns.Add("No29", GetType(Decimal))
        TBL_M_HtsWB13x02.Columns.Add("No30", GetType(Decimal))
        TBL_M_HtsWB13x02.Columns.Add("No31", GetType(Decimal))
        TBL_M_HtsWB13x02.Columns.Add("No32", GetType(Decimal))
        TBL_M_HtsWB13x02.Columns.Add("No33", GetType(Decimal))
        TBL_M_HtsWB13x02.Columns.Add("No34", GetType(Decimal))
        TBL_M_HtsWB13x02.Columns.Add("No35", GetType(Decimal))
        ' RowVersion is at ordinal 39, with LastUpdateUserID at 40 and LastUpdateTime at 41.
        TBL_M_HtsWB13x02.Columns.Add("RowVersion", GetType(Byte()))
        TBL_M_HtsWB13x02.Columns.Add("LastUpdateUserID", GetType(String))
        TBL_M_HtsWB13x02.Columns.Add("LastUpdateTime", GetType(DateTime))

        ' The returned table has no rows and no primary key.
        Return TBL_M_HtsWB13x02
    End Function

    ''' <summary>
    ''' 別表13（4）少額な減価償却資産等の取得価額の損金算入に関する明細書
    ''' </summary>
    Private Function AddHtsWB13x04() As DataTable
        'テーブル作成
        Dim M_HtsWB13x04 As New DataTable("M_HtsWB13x04x2022")
        'カラム作成
        M_HtsWB13x04.Columns.Add("JimushoID", GetType(String))
        ' This table has 56 columns at ordinals 0 to 55. No NoNN is split or prefixed, so NoNN is
        ' at ordinal NN+2 throughout, with No01 at 3 and No50 at 52.
        M_HtsWB13x04.Columns.Add("NaibuID", GetType(Integer))
        M_HtsWB13x04.Columns.Add("PageNumber", GetType(Integer))
        ' No01 is String, No02 is Date and No03 is String, then No04 starts the Decimal run.
        M_HtsWB13x04.Columns.Add("No01", GetType(String))
        M_HtsWB13x04.Columns.Add("No02", GetType(Date))
        M_HtsWB13x04.Columns.Add("No03", GetType(String))
        M_HtsWB13x04.Columns.Add("No04", GetType(Decimal))
        M_HtsWB13x04.Columns.Add("No05", GetType(Decimal))
        M_HtsWB13x04.Columns.Add("No06", GetType(Decimal))
        M_HtsWB13x04.Columns.Add("No07", GetType(Decimal))
        M_HtsWB13x04.Columns.Add("No08", GetType(Decimal))
        M_HtsWB13x04.Columns.Add("No09", GetType(Decimal))
        M_HtsWB13x04.Columns.Add("No10", GetType(Decimal))
        M_HtsWB13x04.Columns.Add("No11", GetType(Decimal))
        M_HtsWB13x04.Columns.Add("No12", GetType(Decimal))
        M_HtsWB13x04.Columns.Add("No13", GetType(Decimal))
        M_HtsWB13x04.Columns.Add("No14", GetType(Decimal))
        M_HtsWB13x04.Columns.Add("No15", GetType(Decimal))
        M_HtsWB13x04.Columns.Add("No16", GetType(Decimal))
        M_HtsWB13x04.Columns.Add("No17", GetType(Decimal))
        M_HtsWB13x04.Columns.Add("No18", GetType(Decimal))
        M_HtsWB13x04.Columns.Add("No19", GetType(Decimal))
        M_HtsWB13x04.Columns.Add("No20", GetType(Decimal))
        M_HtsWB13x04.Columns.Add("No21", GetType(Decimal))
        M_HtsWB13x04.Columns.Add("No22", GetType(Decimal))
        M_HtsWB13x04.Columns.Add("No23", GetType(Decimal))
        ' No24 is a String in the middle of the Decimal run, at ordinal 26.
        M_HtsWB13x04.Columns.Add("No24", GetType(String))
        M_HtsWB13x04.Columns.Add("No25", GetType(Decimal))
        M_HtsWB13x04.Columns.Add("No26", GetType(Decimal))
        M_HtsWB13x04.Columns.Add("No27", GetType(Decimal))
        M_HtsWB13x04.Columns.Add("No28", GetType(Decimal))
        M_HtsWB13x04.Columns.Add("No29", GetType(Decimal))
        M_HtsWB13x04.Columns.Add("No30", GetType(Decimal))
        M_HtsWB13x04.Columns.Add("No31", GetType(Decimal))
        M_HtsWB13x04.Columns.Add("No32", GetType(Decimal))
        M_HtsWB13x04.Columns.Add("No33", GetType(Decimal))
        M_HtsWB13x04.Columns.Add("No34", GetType(Decimal))
        M_HtsWB13x04.Columns.Add("No35", GetType(Decimal))
        M_HtsWB13x04.Columns.Add("No36", GetType(Decimal))
        M_HtsWB13x04.Columns.Add("No37", GetType(Decimal))
        M_HtsWB13x04.Columns.Add("No38", GetType(Decimal))
        M_HtsWB13x04.Columns.Add("No39", GetType(Decimal))
        M_HtsWB13x04.Columns.Add("No40", GetType(Decimal))
        M_HtsWB13x04.Columns.Add("No41", GetType(Decimal))
        ' No42 is String at ordinal 44. The String NoNN columns in this table are No01, No03, No24
        ' and No42, and No02 is the only Date.
        M_HtsWB13x04.Columns.Add("No42", GetType(String))
        M_HtsWB13x04.Columns.Add("No43", GetType(Decimal))
        M_HtsWB13x04.Columns.Add("No44", GetType(Decimal))
        M_HtsWB13x04.Columns.Add("No45", GetType(Decimal))
        M_HtsWB13x04.Columns.Add("No46", GetType(Decimal))
        M_HtsWB13x04.Columns.Add("No47", GetType(Decimal))
        M_HtsWB13x04.Columns.Add("No48", GetType(Decimal))
        M_HtsWB13x04.Columns.Add("No49", GetType(Decimal))
        M_HtsWB13x04.Columns.Add("No50", GetType(Decimal))
        ' RowVersion is at ordinal 53, followed by LastUpdateUserID at 54 and LastUpdateTime at
        ' 55.
        M_HtsWB13x04.Columns.Add("RowVersion", GetType(Byte()))
        M_HtsWB13x04.Columns.Add("LastUpdateUserID", GetType(String))
        M_HtsWB13x04.Columns.Add("LastUpdateTime", GetType(DateTime))

        ' Like the other builders, this function returns the schema only, and the caller adds and
        ' fills rows.
        Return M_HtsWB13x04
    End Function

    ''' <summary>
    ''' 別表13（5）資産に係る控除対象外消費税額等及び繰延消費税額等の償却額の計算に関する明細書
    ''' </summary>
    Private Function AddHtsWB13x05() As DataTable
        'テーブル作成
        Dim TBL_M_HtsWB13x05 As New DataTable("M_HtsWB13x05x2022")
        'カラム作成
        TBL_M_HtsWB13x05.Columns.Add("JimushoID", GetType(String))
        ' This is the largest table here, with 162 columns at ordinals 0 to 161: five lead
        ' columns, four 29-column blocks, a 20-column M5 block, 18 unprefixed columns, and the
        ' three closing columns.
        TBL_M_HtsWB13x05.Columns.Add("NaibuID", GetType(Integer))
        TBL_M_HtsWB13x05.Columns.Add("PageNumber", GetType(Integer))
        ' Gou and No27_Kbn are String columns at ordinals 3 and 4, before any M block. No27_Kbn
        ' applies to the whole row, not to one block.
        TBL_M_HtsWB13x05.Columns.Add("Gou", GetType(String))
        TBL_M_HtsWB13x05.Columns.Add("No27_Kbn", GetType(String))
        ' M1 to M4 each have No01 to No29. Mk_NoNN is at ordinal 5 + 29*(k-1) + (NN-1); for
        ' example, M3_No10 is 5 + 58 + 9 = 72.
        TBL_M_HtsWB13x05.Columns.Add("M1_No01", GetType(String))
        ' Within each block the types run: No01 String, No02 Date, No03 String, No04 Decimal, No05
        ' Date, No06–No10 Decimal, No11–No12 String, No13 Date, No14 Decimal, No15–No17 Date, and
        ' No18–No29 Decimal.
        TBL_M_HtsWB13x05.Columns.Add("M1_No02", GetType(Date))
        TBL_M_HtsWB13x05.Columns.Add("M1_No03", GetType(String))
        TBL_M_HtsWB13x05.Columns.Add("M1_No04", GetType(Decimal))
        TBL_M_HtsWB13x05.Columns.Add("M1_No05", GetType(Date))
        TBL_M_HtsWB13x05.Columns.Add("M1_No06", GetType(Decimal))
        TBL_M_HtsWB13x05.Columns.Add("M1_No07", GetType(Decimal))
        TBL_M_HtsWB13x05.Columns.Add("M1_No08", GetType(Decimal))
        TBL_M_HtsWB13x05.Columns.Add("M1_No09", GetType(Decimal))
        TBL_M_HtsWB13x05.Columns.Add("M1_No10", GetType(Decimal))
        TBL_M_HtsWB13x05.Columns.Add("M1_No11", GetType(String))
        TBL_M_HtsWB13x05.Columns.Add("M1_No12", GetType(String))
        TBL_M_HtsWB13x05.Columns.Add("M1_No13", GetType(Date))
        TBL_M_HtsWB13x05.Columns.Add("M1_No14", GetType(Decimal))
        TBL_M_HtsWB13x05.Columns.Add("M1_No15", GetType(Date))
        TBL_M_HtsWB13x05.Columns.Add("M1_No16", GetType(Date))
        TBL_M_HtsWB13x05.Columns.Add("M1_No17", GetType(Date))
        TBL_M_HtsWB13x05.Columns.Add("M1_No18", GetType(Decimal))
        TBL_M_HtsWB13x05.Columns.Add("M1_No19", GetType(Decimal))
        TBL_M_HtsWB13x05.Columns.Add("M1_No20", GetType(Decimal))
        TBL_M_HtsWB13x05.Columns.Add("M1_No21", GetType(Decimal))
        TBL_M_HtsWB13x05.Columns.Add("M1_No22", GetType(Decimal))
        TBL_M_HtsWB13x05.Columns.Add("M1_No23", GetType(Decimal))
        TBL_M_HtsWB13x05.Columns.Add("M1_No24", GetType(Decimal))
        TBL_M_HtsWB13x05.Columns.Add("M1_No25", GetType(Decimal))
        TBL_M_HtsWB13x05.Columns.Add("M1_No26", GetType(Decimal))
        TBL_M_HtsWB13x05.Columns.Add("M1_No27", GetType(Decimal))
        TBL_M_HtsWB13x05.Columns.Add("M1_No28", GetType(Decimal))
        TBL_M_HtsWB13x05.Columns.Add("M1_No29", GetType(Decimal))
        ' The M2 block starts at ordinal 34 (5 + 29) and repeats the M1 type sequence exactly.
        TBL_M_HtsWB13x05.Columns.Add("M2_No01", GetType(String))
        TBL_M_HtsWB13x05.Columns.Add("M2_No02", GetType(Date))
        TBL_M_HtsWB13x05.Columns.Add("M2_No03", GetType(String))
        TBL_M_HtsWB13x05.Columns.Add("M2_No04", GetType(Decimal))
        TBL_M_HtsWB13x05.Columns.Add("M2_No05", GetType(Date))
        TBL_M_HtsWB13x05.Columns.Add("M2_No06", GetType(Decimal))
        TBL_M_HtsWB13x05.Columns.Add("M2_No07", GetType(Decimal))
        TBL_M_HtsWB13x05.Columns.Add("M2_No08", GetType(Decimal))
        TBL_M_HtsWB13x05.Columns.Add("M2_No09", GetType(Decimal))
        TBL_M_HtsWB13x05.Columns.Add("M2_No10", GetType(Decimal))
        TBL_M_HtsWB13x05.Columns.Add("M2_No11", GetType(String))
        TBL_M_HtsWB13x05.Columns.Add("M2_No12", GetType(String))
        TBL_M_HtsWB13x05.Columns.Add("M2_No13", GetType(Date))
        TBL_M_HtsWB13x05.Columns.Add("M2_No14", GetType(Decimal))
        TBL_M_HtsWB13x05.Columns.Add("M2_No15", GetType(Date))
        TBL_M_HtsWB13x05.Columns.Add("M2_No16", GetType(Date))
        TBL_M_HtsWB13x05.Columns.Add("M2_No17", GetType(Date))
        TBL_M_HtsWB13x05.Columns.Add("M2_No18", GetType(Decimal))
        TBL_M_HtsWB13x05.Columns.Add("M2_No19", GetType(Decimal))
        TBL_M_HtsWB13x05.Columns.Add("M2_No20", GetType(Decimal))
        TBL_M_HtsWB13x05.Columns.Add("M2_No21", GetType(Decimal))
        TBL_M_HtsWB13x05.Columns.Add("M2_No22", GetType(Decimal))
        TBL_M_HtsWB13x05.Columns.Add("M2_No23", GetType(Decimal))
        TBL_M_HtsWB13x05.Columns.Add("M2_No24", GetType(Decimal))
        TBL_M_HtsWB13x05.Columns.Add("M2_No25", GetType(Decimal))
        TBL_M_HtsWB13x05.Columns.Add("M2_No26", GetType(Decimal))
        TBL_M_HtsWB13x05.Columns.Add("M2_No27", GetType(Decimal))
        TBL_M_HtsWB13x05.Columns.Add("M2_No28", GetType(Decimal))
        TBL_M_HtsWB13x05.Columns.Add("M2_No29", GetType(Decimal))
        ' The M3 block starts at ordinal 63 (5 + 58).
        TBL_M_HtsWB13x05.Columns.Add("M3_No01", GetType(String))
        TBL_M_HtsWB13x05.Columns.Add("M3_No02", GetType(Date))
        TBL_M_HtsWB13x05.Columns.Add("M3_No03", GetType(String))
        TBL_M_HtsWB13x05.Columns.Add("M3_No04", GetType(Decimal))
        TBL_M_HtsWB13x05.Columns.Add("M3_No05", GetType(Date))
        TBL_M_HtsWB13x05.Columns.Add("M3_No06", GetType(Decimal))
        TBL_M_HtsWB13x05.Columns.Add("M3_No07", GetType(Decimal))
        TBL_M_HtsWB13x05.Columns.Add("M3_No08", GetType(Decimal))
        TBL_M_HtsWB13x05.Columns.Add("M3_No09", GetType(Decimal))
        TBL_M_HtsWB13x05.Columns.Add("M3_No10", GetType(Decimal))
        TBL_M_HtsWB13x05.Columns.Add("M3_No11", GetType(String))
        TBL_M_HtsWB13x05.Columns.Add("M3_No12", GetType(String))
        TBL_M_HtsWB13x05.Columns.Add("M3_No13", GetType(Date))
        TBL_M_HtsWB13x05.Columns.Add("M3_No14", GetType(Decimal))
        TBL_M_HtsWB13x05.Columns.Add("M3_No15", GetType(Date))
        TBL_M_HtsWB13x05.Columns.Add("M3_No16", GetType(Date))
        TBL_M_HtsWB13x05.Columns.Add("M3_No17", GetType(Date))
        TBL_M_HtsWB13x05.Columns.Add("M3_No18", GetType(Decimal))
        TBL_M_HtsWB13x05.Columns.Add("M3_No19", GetType(Decimal))
        TBL_M_HtsWB13x05.Columns.Add("M3_No20", GetType(Decimal))
        TBL_M_HtsWB13x05.Columns.Add("M3_No21", GetType(Decimal))
        TBL_M_HtsWB13x05.Columns.Add("M3_No22", GetType(Decimal))
        TBL_M_HtsWB13x05.Columns.Add("M3_No23", GetType(Decimal))
        TBL_M_HtsWB13x05.Columns.Add("M3_No24", GetType(Decimal))
        TBL_M_HtsWB13x05.Columns.Add("M3_No25", GetType(Decimal))
        TBL_M_HtsWB13x05.Columns.Add("M3_No26", GetType(Decimal))
        TBL_M_HtsWB13x05.Columns.Add("M3_No27", GetType(Decimal))
        TBL_M_HtsWB13x05.Columns.Add("M3_No28", GetType(Decimal))
        TBL_M_HtsWB13x05.Columns.Add("M3_No29", GetType(Decimal))
        ' The M4 block starts at ordinal 92 (5 + 87) and ends with M4_No29 at 120.
        TBL_M_HtsWB13x05.Columns.Add("M4_No01", GetType(String))
        TBL_M_HtsWB13x05.Columns.Add("M4_No02", GetType(Date))
        TBL_M_HtsWB13x05.Columns.Add("M4_No03", GetType(String))
        TBL_M_HtsWB13x05.Columns.Add("M4_No04", GetType(Decimal))
        TBL_M_HtsWB13x05.Columns.Add("M4_No05", GetType(Date))
        TBL_M_HtsWB13x05.Columns.Add("M4_No06", GetType(Decimal))
        TBL_M_HtsWB13x05.Columns.Add("M4_No07", GetType(Decimal))
        TBL_M_HtsWB13x05.Columns.Add("M4_No08", GetType(Decimal))
        TBL_M_HtsWB13x05.Columns.Add("M4_No09", GetType(Decimal))
        TBL_M_HtsWB13x05.Columns.Add("M4_No10", GetType(Decimal))
        TBL_M_HtsWB13x05.Columns.Add("M4_No11", GetType(String))
        TBL_M_HtsWB13x05.Columns.Add("M4_No12", GetType(String))
        TBL_M_HtsWB13x05.Columns.Add("M4_No13", GetType(Date))
        TBL_M_HtsWB13x05.Columns.Add("M4_No14", GetType(Decimal))
        TBL_M_HtsWB13x05.Columns.Add("M4_No15", GetType(Date))
        TBL_M_HtsWB13x05.Columns.Add("M4_No16", GetType(Date))
        TBL_M_HtsWB13x05.Columns.Add("M4_No17", GetType(Date))
        TBL_M_HtsWB13x05.Columns.Add("M4_No18", GetType(Decimal))
        TBL_M_HtsWB13x05.Columns.Add("M4_No19", GetType(Decimal))
        TBL_M_HtsWB13x05.Columns.Add("M4_No20", GetType(Decimal))
        TBL_M_HtsWB13x05.Columns.Add("M4_No21", GetType(Decimal))
        TBL_M_HtsWB13x05.Columns.Add("M4_No22", GetType(Decimal))
        TBL_M_HtsWB13x05.Columns.Add("M4_No23", GetType(Decimal))
        TBL_M_HtsWB13x05.Columns.Add("M4_No24", GetType(Decimal))
        TBL_M_HtsWB13x05.Columns.Add("M4_No25", GetType(Decimal))
        TBL_M_HtsWB13x05.Columns.Add("M4_No26", GetType(Decimal))
        TBL_M_HtsWB13x05.Columns.Add("M4_No27", GetType(Decimal))
        TBL_M_HtsWB13x05.Columns.Add("M4_No28", GetType(Decimal))
        TBL_M_HtsWB13x05.Columns.Add("M4_No29", GetType(Decimal))
        ' M5 has a different shape: 20 columns at ordinals 121 to 140. No02 is split into the Date
        ' columns No02_Over and No02_Under, and there are no No01, No03, No05, No10–No13 or
        ' No15–No17 columns. A loop using the 29 block names for M5 hits missing columns, and the
        ' DataRow indexer throws ArgumentException.
        TBL_M_HtsWB13x05.Columns.Add("M5_No02_Over", GetType(Date))
        TBL_M_HtsWB13x05.Columns.Add("M5_No02_Under", GetType(Date))
        TBL_M_HtsWB13x05.Columns.Add("M5_No04", GetType(Decimal))
        TBL_M_HtsWB13x05.Columns.Add("M5_No06", GetType(Decimal))
        TBL_M_HtsWB13x05.Columns.Add("M5_No07", GetType(Decimal))
        TBL_M_HtsWB13x05.Columns.Add("M5_No08", GetType(Decimal))
        TBL_M_HtsWB13x05.Columns.Add("M5_No09", GetType(Decimal))
        ' After M5_No14 the numbering jumps to M5_No18, and from there M5_No18 to M5_No29 are
        ' contiguous Decimal columns.
        TBL_M_HtsWB13x05.Columns.Add("M5_No14", GetType(Decimal))
        TBL_M_HtsWB13x05.Columns.Add("M5_No18", GetType(Decimal))
        TBL_M_HtsWB13x05.Columns.Add("M5_No19", GetType(Decimal))
        TBL_M_HtsWB13x05.Columns.Add("M5_No20", GetType(Decimal))
        TBL_M_HtsWB13x05.Columns.Add("M5_No21", GetType(Decimal))
        TBL_M_HtsWB13x05.Columns.Add("M5_No22", GetType(Decimal))
        TBL_M_HtsWB13x05.Columns.Add("M5_No23", GetType(Decimal))
        TBL_M_HtsWB13x05.Columns.Add("M5_No24", GetType(Decimal))
        TBL_M_HtsWB13x05.Columns.Add("M5_No25", GetType(Decimal))
        TBL_M_HtsWB13x05.Columns.Add("M5_No26", GetType(Decimal))
        TBL_M_HtsWB13x05.Columns.Add("M5_No27", GetType(Decimal))
        TBL_M_HtsWB13x05.Columns.Add("M5_No28", GetType(Decimal))
        TBL_M_HtsWB13x05.Columns.Add("M5_No29", GetType(Decimal))
        ' From No30 on the columns have no block prefix. No30 is at ordinal 141.
        TBL_M_HtsWB13x05.Columns.Add("No30", GetType(Decimal))
        TBL_M_HtsWB13x05.Columns.Add("No31", GetType(Decimal))
        TBL_M_HtsWB13x05.Columns.Add("No32", GetType(Decimal))
        TBL_M_HtsWB13x05.Columns.Add("No33", GetType(Decimal))
        ' No33_Kbn follows No33, while No39_Kbn comes before No39. This is the same mixed
        ' placement as No12_Kbn and No18_Kbn in the WB06x25 table, so Kbn ordinals cannot be found
        ' by a fixed offset from their number column.
        TBL_M_HtsWB13x05.Columns.Add("No33_Kbn", GetType(String))
        TBL_M_HtsWB13x05.Columns.Add("No34", GetType(Decimal))
        TBL_M_HtsWB13x05.Columns.Add("No35", GetType(Decimal))
        TBL_M_HtsWB13x05.Columns.Add("No36", GetType(Decimal))
        TBL_M_HtsWB13x05.Columns.Add("No37", GetType(Decimal))
        TBL_M_HtsWB13x05.Columns.Add("No38", GetType(Decimal))
        TBL_M_HtsWB13x05.Columns.Add("No39_Kbn", GetType(String))
        TBL_M_HtsWB13x05.Columns.Add("No39", GetType(Decimal))
        TBL_M_HtsWB13x05.Columns.Add("No40", GetType(Decimal))
        TBL_M_HtsWB13x05.Columns.Add("No41", GetType(Decimal))
        TBL_M_HtsWB13x05.Columns.Add("No42", GetType(Decimal))
        TBL_M_HtsWB13x05.Columns.Add("No43", GetType(Decimal))
        TBL_M_HtsWB13x05.Columns.Add("No44", GetType(Decimal))
        ' Sonota is a String at ordinal 158 and is the last column before the three closing
        ' columns.
        TBL_M_HtsWB13x05.Columns.Add("Sonota", GetType(String))
        ' RowVersion is at ordinal 159, with LastUpdateUserID at 160 and LastUpdateTime at 161.
        TBL_M_HtsWB13x05.Columns.Add("RowVersion", GetType(Byte()))
        TBL_M_HtsWB13x05.Columns.Add("LastUpdateUserID", GetType(String))
        TBL_M_HtsWB13x05.Columns.Add("LastUpdateTime", GetType(DateTime))

        ' The table is returned with no rows, no primary key and no DataSet, leaving keys, row
        ' creation and persistence to the caller.
        Return TBL_M_HtsWB13x05
    End Function
#End Region

End Class

' Rebuilds the per-prefecture rows of M_HtsC06Sono2 from the M_HtsJigyoshoInfo rows whose
' ShuJigyoshoKbn is true, and writes the result back into the caller's DataSet. A working copy of
' the table gets two helper columns, sort and delkbn. For each prefecture found among those rows,
' the code either adds a defaulted row marked 'I' or refreshes the address, phone and InyoShurui
' of the stored row and marks it 'U'. SetBunkatsuKijun runs on every added or refreshed row. Rows
' that end up without a delkbn are dropped, and the rest are copied back into ds in JigyoshoNumber
' order. JigyoshoInfoInyo is then run for each resulting row, twice for prefecture code 13 with
' two ShichosonCode filters.
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.BusinessLogic
Imports Jalnorex.Pap05.Hts.DataAccess2025


Namespace Pap05.Hts.BusinessLogic2025
Partial Public Class HtsJigyoshoInfoClosingLogic
    Inherits BusinessLogicBase

#Region "番号リマーク"

    ''' <summary>
    ''' The DataSet must already hold M_HtsC06Sono2, M_HtsJigyoshoInfo, M_HtsBasicInfo,
    ''' M_CmmKomonsakiInfo and M_HtsB010Common. The returned object is the same ds passed in, with
    ''' its M_HtsC06Sono2 table replaced; RetDs is only a scratch copy.
    ''' </summary>
    Private Function remakeM_HtsC06Sono2(ByVal UserContext As UserContextData, ByVal ds As DataSet) As DataSet
        ' Merging the table into a fresh DataSet gives a copy, so the helper columns added below
        ' never reach ds.Tables("M_HtsC06Sono2"), whose columns are later used to build the final
        ' rows.
        Dim RetDs As New DataSet
        ' DataSet内にき書き
        RetDs.Merge(ds.Tables("M_HtsC06Sono2"))
        Dim retTbl As DataTable
        retTbl = RetDs.Tables("M_HtsC06Sono2")

        Dim retView As DataView
        ' The one DefaultView is reused throughout: first as a lookup by prefecture through
        ' RowFilter, later as the filtered and sorted source for the rebuilt rows.
        retView = retTbl.DefaultView
        ' SortKey増列
        retTbl.Columns.Add("sort", GetType(System.Int32))
        ' DelKbn増列
        retTbl.Columns.Add("delkbn", GetType(System.String))

        ' The head-office address stays empty unless the first M_HtsJigyoshoInfo row has Shurui
        ' "0"; only row 0 is checked, and an empty table also leaves it empty.
        Dim strJimushohonJyusho As String = ""
        If ds.Tables("M_HtsJigyoshoInfo").Rows.Count > 0 Then
            If NStr(ds.Tables("M_HtsJigyoshoInfo").Rows(0)("Shurui")) = "0" Then
                ' The prefecture and municipality parts are right-trimmed before concatenation so
                ' that padding does not separate them; Address is appended as is.
                strJimushohonJyusho = NStr(ds.Tables("M_HtsJigyoshoInfo").Rows(0)("Todoufuken")).TrimEnd + NStr(ds.Tables("M_HtsJigyoshoInfo").Rows(0)("Shichoson")).TrimEnd + NStr(ds.Tables("M_HtsJigyoshoInfo").Rows(0)("Address"))
            End If
        End If

        Dim strHojinKbn As String
        ' These reads index Rows(0) directly, so each of these tables needs at least one row or
        ' the indexer throws IndexOutOfRangeException.
        strHojinKbn = NStr(ds.Tables("M_HtsBasicInfo").Rows(0)("HojinKbn"))
        Dim decShihonkin As Decimal
        decShihonkin = NDec(ds.Tables("M_CmmKomonsakiInfo").Rows(0)("Shihonkin"))

        Dim blnKobetsu As Boolean
        blnKobetsu = NBool(ds.Tables("M_HtsBasicInfo").Rows(0)("FutsuHojinIppanShadanKbn"))
        Dim SeisanHojinKbn As String
        SeisanHojinKbn = NStr(ds.Tables("M_HtsBasicInfo").Rows(0)("SeisanHojinKbn"))
        Dim decKaisanShihonkin As Decimal
        decKaisanShihonkin = NDec(ds.Tables("M_HtsB010Common").Rows(0)("KaisanShihonkin"))

        ' The initial value can never equal Left(...,2), which returns at most two characters, so
        ' the first main-office row always passes the prefecture-change test below.
        Dim sotoTodofuken As String = "DummyString"
        Dim dpstrArray As String()

        Dim row As DataRow
        Dim RetviewRow As DataRowView
        Dim rowToAdd As DataRow

        ' Only consecutive rows with the same two-digit prefix are skipped. If a prefix comes back
        ' after a different one, the view finds the row already added or updated in this pass, so
        ' the update branch runs again and the later row's JigyoshoNumber and address win.
        For Each row In ds.Tables("M_HtsJigyoshoInfo").Select("ShuJigyoshoKbn = 'True'")
            ' 都道府県が一つのもの(都道府県コードの先頭2桁で判断)が来た場合のみの処理とする
            If Left(NStr(row("ShichosonCode")), 2) <> sotoTodofuken Then
                ' ここでそのコードを保有しておく為の取得(上記のチェック用のデータとして)
                sotoTodofuken = Left(NStr(row("ShichosonCode")), 2)

                ' 元に 選択都道府県・内部IDを指定してずれているデータがあれば除外
                retView.RowFilter = _
                "JimushoID = '" + UserContext.JimushoID + "'" + " AND NaibuID = " & UserContext.Komonsaki.NaibuID & _
                " AND TodofukenCode = '" & sotoTodofuken & "'"
                ' The filter matches on office, client and prefecture code. A row added earlier in
                ' this loop carries those same three values, so it is found here too. With no
                ' match, a new row is built; with a match, retView(0) is refreshed in place.
                If retView.Count > 0 = False Then

                    ' 保有件数が0:新規
                    rowToAdd = RetDs.Tables("M_HtsC06Sono2").NewRow

                    ' 基本項目設定
                    rowToAdd("sort") = NInt(row("JigyoshoNumber"))
                    ' "I" marks a row created in this pass; together with "U" below it keeps the
                    ' row from being removed by the Isnull filter after the loop.
                    rowToAdd("delkbn") = "I"

                    ' These three values are the keys the RowFilter above searches on, so they
                    ' must be set before any later lookup of the same prefecture can find this
                    ' row.
                    rowToAdd("JimushoID") = UserContext.JimushoID
                    rowToAdd("NaibuID") = UserContext.Komonsaki.NaibuID
                    rowToAdd("TodofukenCode") = sotoTodofuken

                    ' 連番は採番時に設定する

                    ' 都道府県名：都道府県.都道府県名
                    rowToAdd("TodofukenName") = NStr(row("Todoufuken"))

                    ' あとで設定する項目のデフォルト
                    rowToAdd("ChohyoSakuseiAutoHandanKbn") = "1"
                    ' Each *Kbn flag starts as False, and each amount starts as DBNull. Later
                    ' steps fill these; the update branch never resets them, so stored values
                    ' survive a refresh.
                    rowToAdd("ChohyoSakuseiKbn") = False

                    rowToAdd("SeiriNumber") = DBNull.Value
                    rowToAdd("JimushoNumber") = DBNull.Value
                    rowToAdd("HojinNumber") = DBNull.Value

                    rowToAdd("ShinokuKbn") = DBNull.Value
                    rowToAdd("TeishutsuKenzeiName") = DBNull.Value
                    rowToAdd("TeishutsuKenzeiNameKbn") = False

                    ' 支店住所第1,2フィールド
                    rowToAdd("ShitenAddress") = MidB2(NStr(row("Todoufuken")).TrimEnd + NStr(row("Shichoson")).TrimEnd + NStr(row("Address")), 1, 60).Value
                    ' The address is built the same way as the head-office address and passed to
                    ' MidB2 with start 1 and length 60. Both the display column and its Rendo copy
                    ' receive the same value on creation.
                    rowToAdd("ShitenAddressJigyosyoRendo") = MidB2(NStr(row("Todoufuken")).TrimEnd + NStr(row("Shichoson")).TrimEnd + NStr(row("Address")), 1, 60).Value
                    rowToAdd("ShitenAddressKbn") = False
                    ' An empty head-office address (no Shurui "0" on row 0) is passed to MidB2
                    ' like any other string.
                    rowToAdd("HontenAddress") = MidB2(strJimushohonJyusho, 1, 60).Value
                    rowToAdd("HontenAddressJigyosyoRendo") = MidB2(strJimushohonJyusho, 1, 60).Value
                    rowToAdd("HontenAddressKbn") = False

                    rowToAdd("TelKbn") = False
                    ' The phone number is split on hyphens into up to three parts. For example,
                    ' "03-1234-5678" fills Shigai "03", Shinai "1234" and Bango "5678", while
                    ' "06-1234" leaves TelBangoRendo as DBNull.
                    dpstrArray = NStr(row("Tel")).Split("-"c)
                    If dpstrArray.Length > 0 Then
                        rowToAdd("TelShigaiRendo") = replaceDBNull(dpstrArray(0))
                    Else
                        rowToAdd("TelShigaiRendo") = DBNull.Value
                    End If
                    ' A phone number without a hyphen yields a single part, so only TelShigaiRendo
                    ' receives a value.
                    If dpstrArray.Length > 1 Then
                        rowToAdd("TelShinaiRendo") = replaceDBNull(dpstrArray(1))
                    Else
                        rowToAdd("TelShinaiRendo") = DBNull.Value
                    End If
                    If dpstrArray.Length > 2 Then
                        rowToAdd("TelBangoRendo") = replaceDBNull(dpstrArray(2))
                    Else
                        rowToAdd("TelBangoRendo") = DBNull.Value
                    End If

                    rowToAdd("HojinNameKbn") = False
                    rowToAdd("HojinFuriganaKbn") = False
                    rowToAdd("DaihyoshaNameKbn") = False
                    rowToAdd("DaihyoshaFuriganaKbn") = False
                    rowToAdd("KeiriSekininshaNameKbn") = False
                    rowToAdd("KeiriSekininshaFuriganaKbn") = False
                    rowToAdd("JigyoShumokuKbn") = False
                    rowToAdd("KazeiHojinZei") = DBNull.Value
                    rowToAdd("BunkatsuKazeiGaku") = DBNull.Value
                    rowToAdd("HojinZeiwariRitsu") = DBNull.Value
                    rowToAdd("HojinZeiwariRitsuKbn") = False
                    rowToAdd("HojinZeiwariGaku") = DBNull.Value
                    rowToAdd("TokuteiKifuKojoGaku") = DBNull.Value
                    rowToAdd("ForeignShotokuKojoGaku") = DBNull.Value
                    rowToAdd("ForeignHojinKojoGaku") = DBNull.Value
                    rowToAdd("ForeignHojinKojoGakuKbn") = False
                    rowToAdd("KasoKeiriHojinZeiwariKojoGaku") = DBNull.Value
                    rowToAdd("SashihikiHojinZeiwariGaku") = DBNull.Value
                    rowToAdd("KakuteiToukiHojinZeiwariGaku") = DBNull.Value
                    rowToAdd("KakuteiToukiHojinZeiwariChukanGaku") = DBNull.Value
                    rowToAdd("SozeiHojinZeiwariKojoGaku") = DBNull.Value
                    rowToAdd("NofuHojinZeiwariGaku") = DBNull.Value
                    rowToAdd("KintowariJimushoTsuki") = DBNull.Value
                    rowToAdd("KintowariNenGaku") = DBNull.Value
                    rowToAdd("KintowariNenGakuKbn") = False
                    rowToAdd("KintowariNenKintowariGaku") = DBNull.Value
                    rowToAdd("KintowariNenKintowariGakuKbn") = False
                    rowToAdd("KintowariKakuteiKintowariGaku") = DBNull.Value
                    rowToAdd("KintowariKakuteiKintowariChukanGaku") = DBNull.Value
                    rowToAdd("KintowariNofuKintowariGaku") = DBNull.Value
                    rowToAdd("NofuDofukenminZei") = DBNull.Value
                    rowToAdd("NofuDofukenminZeiKbn") = False

                    ' 11.1.0 国一自動計算で使用
                    rowToAdd("MikomiNofuZei") = DBNull.Value
                    ' SashihikiDofukenminZei and MikomiNofuZei start empty; no step in this method
                    ' fills them.
                    rowToAdd("SashihikiDofukenminZei") = DBNull.Value

                    rowToAdd("TokyoSpecialKazeiGaku") = DBNull.Value
                    rowToAdd("TokyoSpecialKazeiRitsu") = DBNull.Value
                    rowToAdd("TokyoSpecialKazeiRitsuKbn") = False
                    rowToAdd("TokyoSpecialKazeiZei") = DBNull.Value
                    rowToAdd("TokyoshichosonKazeiGaku") = DBNull.Value
                    rowToAdd("TokyoshichosonlKazeiRitsu") = DBNull.Value
                    rowToAdd("TokyoshichosonlKazeiRitsuKbn") = False
                    rowToAdd("TokyoshichosonlKazeiZei") = DBNull.Value
                    rowToAdd("D1ShotokuwariSogakuKazeiGaku") = DBNull.Value
                    rowToAdd("D1Shotokuwari400UnderKazeiGaku") = DBNull.Value
                    rowToAdd("D1Shotokuwari400UnderZeiRitsu") = DBNull.Value
                    rowToAdd("D1Shotokuwari400UnderZeiRitsuKbn") = False
                    rowToAdd("D1Shotokuwari400UnderZeiGaku") = DBNull.Value
                    rowToAdd("D1Shotokuwari800UnderKazeiGaku") = DBNull.Value
                    rowToAdd("D1Shotokuwari800UnderZeiRitsu") = DBNull.Value
                    rowToAdd("D1Shotokuwari800UnderZeiRitsuKbn") = False
                    rowToAdd("D1Shotokuwari800UnderZeiGaku") = DBNull.Value
                    rowToAdd("D1Shotokuwari800OverKazeiGaku") = DBNull.Value
                    rowToAdd("D1Shotokuwari800OverZeiRitsu") = DBNull.Value
                    rowToAdd("D1Shotokuwari800OverZeiRitsuKbn") = False
                    rowToAdd("D1Shotokuwari800OverZeiGaku") = DBNull.Value
                    rowToAdd("D1ShotokuwariKazeiTotalGaku") = DBNull.Value
                    rowToAdd("D1ShotokuwariZeiTotal") = DBNull.Value
                    rowToAdd("D1ShotokuwariKeigenKazeiGaku") = DBNull.Value
                    rowToAdd("D1ShotokuwariKeigenZeiRitsu") = DBNull.Value
                    rowToAdd("D1ShotokuwariKeigenZeiRitsuKbn") = False
                    rowToAdd("D1ShotokuwariKeigenZeiGaku") = DBNull.Value
                    rowToAdd("D1FukakachiSogaku") = DBNull.Value
                    rowToAdd("D1FukakachiKazeiGaku") = DBNull.Value
                    rowToAdd("D1FukakachiZeiRitsu") = DBNull.Value
                    rowToAdd("D1FukakachiZeiRitsuKbn") = False
                    rowToAdd("D1FukakachiZeiGaku") = DBNull.Value
                    rowToAdd("D1ShihonSogaku") = DBNull.Value
                    rowToAdd("D1ShihonKazeiGaku") = DBNull.Value
                    rowToAdd("D1ShihonZeiRitsu") = DBNull.Value
                    rowToAdd("D1ShihonZeiRitsuKbn") = False
                    rowToAdd("D1ShihonZeiGaku") = DBNull.Value
                    rowToAdd("D3ShotokuwariSogaku") = DBNull.Value
                    rowToAdd("D3ShotokuwariKazeiGaku") = DBNull.Value
                    rowToAdd("D3ShotokuwariZeiRitsu") = DBNull.Value
                    rowToAdd("D3ShotokuwariZeiRitsuKbn") = False
                    rowToAdd("D3ShotokuwariZeiGaku") = DBNull.Value
                    rowToAdd("D3FukakachiSogaku") = DBNull.Value
                    rowToAdd("D3FukakachiKazeiGaku") = DBNull.Value
                    rowToAdd("D3FukakachiZeiRitsu") = DBNull.Value
                    rowToAdd("D3FukakachiZeiRitsuKbn") = False
                    rowToAdd("D3FukakachiZeiGaku") = DBNull.Value
                    rowToAdd("D3ShihonSogaku") = DBNull.Value
                    rowToAdd("D3ShihonKazeiGaku") = DBNull.Value
                    rowToAdd("D3ShihonZeiRitsu") = DBNull.Value
                    rowToAdd("D3ShihonZeiRitsuKbn") = False
                    rowToAdd("D3ShihonZeiGaku") = DBNull.Value
                    rowToAdd("D3ShunyuSogaku") = DBNull.Value
                    rowToAdd("D3ShunyuKazeiGaku") = DBNull.Value
                    rowToAdd("D3ShunyuZeiRitsu") = DBNull.Value
                    rowToAdd("D3ShunyuZeiRitsuKbn") = False
                    rowToAdd("D3ShunyuZeiGaku") = DBNull.Value
                    rowToAdd("JigyoZeiTotal") = DBNull.Value
                    rowToAdd("JigyoTokuteiKifuKojoGaku") = DBNull.Value
                    rowToAdd("KasoKeiriJigyoZeiKojoGaku") = DBNull.Value
                    rowToAdd("SashihikiJigyoZeiGaku") = DBNull.Value
                    rowToAdd("KakuteiToukiJigyoZeiGaku") = DBNull.Value
                    rowToAdd("KakuteiToukiJigyoZeiGakuKbn") = False
                    rowToAdd("KakuteiToukiJigyoZeiChukanGaku") = DBNull.Value
                    rowToAdd("D1ChukanShotokuwariGaku") = DBNull.Value
                    rowToAdd("D1ChukanFukakachiGaku") = DBNull.Value
                    rowToAdd("D1ChukanShihonGaku") = DBNull.Value
                    rowToAdd("D1ChukanShunyuGaku") = DBNull.Value
                    rowToAdd("D3ChukanShotokuwariGaku") = DBNull.Value
                    rowToAdd("D3ChukanFukakachiGaku") = DBNull.Value
                    rowToAdd("D3ChukanShihonGaku") = DBNull.Value
                    rowToAdd("D3ChukanShunyuGaku") = DBNull.Value
                    rowToAdd("SozeiJigyoZeiKojoGaku") = DBNull.Value
                    rowToAdd("NofuJigyoZeiGaku") = DBNull.Value
                    rowToAdd("D1NofuJigyoZeiShotokuwariGaku") = DBNull.Value
                    rowToAdd("D1NofuJigyoZeiShotokuwariGakuKbn") = False
                    rowToAdd("D1NofuJigyoZeiFukakachiGaku") = DBNull.Value
                    rowToAdd("D1NofuJigyoZeiFukakachiGakuKbn") = False
                    rowToAdd("D1NofuJigyoZeiShihonGaku") = DBNull.Value
                    rowToAdd("D1NofuJigyoZeiShihonGakuKbn") = False
                    rowToAdd("D1NofuJigyoZeiShunyuGaku") = DBNull.Value
                    rowToAdd("D1NofuJigyoZeiShunyuGakuKbn") = False
                    rowToAdd("D3NofuJigyoZeiShotokuwariGaku") = DBNull.Value
                    rowToAdd("D3NofuJigyoZeiShotokuwariGakuKbn") = False
                    rowToAdd("D3NofuJigyoZeiFukakachiGaku") = DBNull.Value
                    rowToAdd("D3NofuJigyoZeiFukakachiGakuKbn") = False
                    rowToAdd("D3NofuJigyoZeiShihonGaku") = DBNull.Value
                    rowToAdd("D3NofuJigyoZeiShihonGakuKbn") = False
                    rowToAdd("D3NofuJigyoZeiShunyuGaku") = DBNull.Value
                    rowToAdd("D3NofuJigyoZeiShunyuGakuKbn") = False
                    rowToAdd("NofuJigyoZeiMikomiGaku") = DBNull.Value
                    rowToAdd("SashihikiJigyoZei") = DBNull.Value
                    rowToAdd("ShotokuwariKazei") = DBNull.Value
                    rowToAdd("ShotokuwariZeiritsu") = DBNull.Value
                    rowToAdd("ShotokuwariZeiritsuKbn") = False
                    rowToAdd("ShotokuwariZeigaku") = DBNull.Value
                    rowToAdd("ShunyuwariKazei") = DBNull.Value
                    rowToAdd("ShunyuwariZeiritsu") = DBNull.Value
                    rowToAdd("ShunyuwariZeiritsuKbn") = False
                    rowToAdd("ShunyuwariZeigaku") = DBNull.Value
                    rowToAdd("TotalChihohojin") = DBNull.Value
                    rowToAdd("KasokeiriKojogaku") = DBNull.Value
                    rowToAdd("SashihikiTokubetsuZeiGaku") = DBNull.Value
                    rowToAdd("TokiChihohojinUp") = DBNull.Value
                    rowToAdd("TokiChihohojin") = DBNull.Value
                    rowToAdd("SozeiJoyakuKojogaku") = DBNull.Value
                    rowToAdd("NofusubekiTokubetsuzeigaku") = DBNull.Value
                    rowToAdd("MikomiNofuGaku") = DBNull.Value
                    rowToAdd("Sashihiki") = DBNull.Value
                    rowToAdd("ChoshuYuyoZeiGaku") = DBNull.Value
                    rowToAdd("KanpuchukanNofuGaku") = DBNull.Value
                    rowToAdd("KanpuchukanNofuGakuKbn") = False
                    rowToAdd("KampuKinyuBankName") = DBNull.Value
                    rowToAdd("KampuKinyuBankNameKbn") = False
                    rowToAdd("KampuKinyuShitenName") = DBNull.Value
                    rowToAdd("KampuKinyuShitenNameKbn") = False
                    rowToAdd("KampuKinyuYokinName") = DBNull.Value
                    rowToAdd("KampuKinyuYokinNameKbn") = False
                    rowToAdd("KampuKinyuKozaNumber") = DBNull.Value
                    rowToAdd("KampuKinyuKozaNumberKbn") = False
                    rowToAdd("YokukiChukanShinkokuYouhi") = False
                    rowToAdd("YokukiChukanShinkokuYouhiKbn") = False
                    rowToAdd("HtsJimushoName") = DBNull.Value
                    rowToAdd("HtsJimushoNameKbn") = False
                    rowToAdd("KanyoZeirishiName") = DBNull.Value
                    rowToAdd("KanyoZeirishiNameKbn") = False
                    rowToAdd("KanyoZeirishiTel") = DBNull.Value
                    rowToAdd("KanyoZeirishiTelKbn") = False


                    ' Any Shurui other than "0", including an empty value, maps to InyoShurui "1".
                    If NStr(row("Shurui")) = "0" Then
                        rowToAdd("InyoShurui") = "0"
                    Else
                        rowToAdd("InyoShurui") = "1"
                    End If

                    ' SetBunkatsuKijun receives the prefecture code and the whole ds, and it runs
                    ' before NofuTodofukenCode and the Nofu* defaults below are set. Any of those
                    ' columns it writes is therefore overwritten on a new row.
                    SetBunkatsuKijun(UserContext, sotoTodofuken, rowToAdd, ds)

                    rowToAdd("NofuTodofukenCode") = sotoTodofuken

                    rowToAdd("NofuKozaNumber") = DBNull.Value
                    rowToAdd("NofuKanyusha") = DBNull.Value
                    rowToAdd("NofuShoriJiko") = DBNull.Value
                    rowToAdd("NofuKanriNumber") = DBNull.Value
                    rowToAdd("NofuKanriNumberKbn") = False
                    rowToAdd("NofudofuHojinzei") = DBNull.Value
                    rowToAdd("NofudofuHojinzeiKbn") = False
                    rowToAdd("NofudofuKintowari") = DBNull.Value
                    rowToAdd("NofudofuKintowariKbn") = False
                    rowToAdd("NofudofuEntaikin") = DBNull.Value
                    rowToAdd("NofudofuTotal") = DBNull.Value
                    rowToAdd("NofuJigyoShotokuwari") = DBNull.Value
                    rowToAdd("NofuJigyoShotokuwariKbn") = False
                    rowToAdd("NofuJigyoFukakatiwari") = DBNull.Value
                    rowToAdd("NofuJigyoFukakatiwariKbn") = False
                    rowToAdd("NofuJigyoShihonwari") = DBNull.Value
                    rowToAdd("NofuJigyoShihonwariKbn") = False
                    rowToAdd("NofuJigyoShunyuwari") = DBNull.Value
                    rowToAdd("NofuJigyoShunyuwariKbn") = False
                    rowToAdd("NofuJigyoChihohojintokubetsu") = DBNull.Value
                    rowToAdd("NofuJigyoChihohojintokubetsuKbn") = False
                    rowToAdd("NofuJigyoChihohojintokubetsuTotal") = DBNull.Value
                    rowToAdd("NofuJigyoEntaikin") = DBNull.Value
                    rowToAdd("NofuJigyoKashoshinkokuKasan") = DBNull.Value
                    rowToAdd("NofuJigyoFushinkokuKasan") = DBNull.Value
                    rowToAdd("NofuJigyoJukasan") = DBNull.Value
                    rowToAdd("NofuJigyoTotal") = DBNull.Value
                    rowToAdd("Total") = DBNull.Value
                    rowToAdd("KazeiJimusho") = DBNull.Value
                    rowToAdd("NofuBankName") = DBNull.Value
                    rowToAdd("NofuShitenName") = DBNull.Value
                    rowToAdd("NofuTorimatomeZipCode") = DBNull.Value
                    rowToAdd("NofuTorimatome") = DBNull.Value
                    ' Adding the row places it in retView under the current filter, which is what
                    ' lets a later repeat of this prefecture take the update path.
                    RetDs.Tables("M_HtsC06Sono2").Rows.Add(rowToAdd)
                Else

                    ' On an existing row, sort and delkbn are refreshed first. The sort value is
                    ' taken from the current JigyoshoNumber, so the final ordering reflects this
                    ' pass.
                    retView(0)("sort") = NInt(row("JigyoshoNumber"))
                    retView(0)("delkbn") = "U"
                    ' When ShitenAddressKbn is True, the stored ShitenAddress is kept as it is.
                    ' The Rendo column on the next line is refreshed either way, so it always
                    ' holds the address derived from the office data.
                    If NBool(retView(0)("ShitenAddressKbn")) = False Then
                        retView(0)("ShitenAddress") = MidB2(NStr(row("Todoufuken")).TrimEnd + NStr(row("Shichoson")).TrimEnd + NStr(row("Address")), 1, 60).Value
                    End If
                    retView(0)("ShitenAddressJigyosyoRendo") = MidB2(NStr(row("Todoufuken")).TrimEnd + NStr(row("Shichoson")).TrimEnd + NStr(row("Address")), 1, 60).Value

                    ' HontenAddress follows the same rule as ShitenAddress: it is guarded by
                    ' HontenAddressKbn, while its Rendo copy is always overwritten.
                    If NBool(retView(0)("HontenAddressKbn")) = False Then
                        retView(0)("HontenAddress") = MidB2(strJimushohonJyusho, 1, 60).Value
                    End If
                    retView(0)("HontenAddressJigyosyoRendo") = MidB2(strJimushohonJyusho, 1, 60).Value

                    ' The same hyphen split as in the add branch refreshes all three Rendo phone
                    ' parts, clearing any part the new number lacks.
                    dpstrArray = NStr(row("Tel")).Split("-"c)
                    If dpstrArray.Length > 0 Then
                        retView(0)("TelShigaiRendo") = replaceDBNull(dpstrArray(0))
                    Else
                        retView(0)("TelShigaiRendo") = DBNull.Value
                    End If
                    If dpstrArray.Length > 1 Then
                        retView(0)("TelShinaiRendo") = replaceDBNull(dpstrArray(1))
                    Else
                        retView(0)("TelShinaiRendo") = DBNull.Value
                    End If
                    If dpstrArray.Length > 2 Then
                        retView(0)("TelBangoRendo") = replaceDBNull(dpstrArray(2))
                    Else
                        retView(0)("TelBangoRendo") = DBNull.Value
                    End If


                    ' InyoShurui is recomputed on every update, with no Kbn guard.
                    If NStr(row("Shurui")) = "0" Then
                        retView(0)("InyoShurui") = "0"
                    Else
                        retView(0)("InyoShurui") = "1"
                    End If

                    ' 分割基準を変更時に再度計算を行う
                    SetBunkatsuKijun(UserContext, sotoTodofuken, retView(0).Row, ds)


                    ' The writes through the DataRowView open an edit on the row, and EndEdit
                    ' commits it before the next iteration replaces the RowFilter.
                    retView(0).EndEdit()
                End If

            End If
        Next

        ' DelKbnがNullのものは除外(元テーブルにはあり今回にはない)
        retView.RowFilter = "Isnull(delkbn,'Null Column') <> 'Null Column'"
        ' Sort Key 設定
        retView.Sort = "sort"

        ' C23での都道府県情報も作成
        ds.Tables("M_HtsC06SOno2").Rows.Clear()
        ' Rows from the original table whose prefecture no longer has a main office never received
        ' a delkbn, so the filter set just above drops them. The survivors come out ordered by the
        ' Int32 sort value.
        For Each RetviewRow In retView
            ' A fresh row from ds's own table is filled from the view row against that table's
            ' column list, so the helper sort and delkbn columns are not carried over.
            rowToAdd = ds.Tables("M_HtsC06Sono2").NewRow
            rowToAdd = makeRowFromViewRow(rowToAdd, ds.Tables("M_HtsC06Sono2").Columns, RetviewRow)
            ds.Tables("M_HtsC06Sono2").Rows.Add(rowToAdd)
        Next

        ' The second loop walks the rebuilt rows already in ds, so JigyoshoInfoInyo sees the final
        ' set of prefectures in sort order.
        Dim strFind02 As String = String.Empty
        ' 外形事業所情報の作成対応 (Added 2016/03/23)
        For Each rowToAdd In ds.Tables("M_HtsC06Sono2").Rows

            ' 分割項目のセット時の処理と基本的には中心とする
            If rowToAdd("TodofukenCode").Equals("13") = True Then

                ' 東京都の場合
                strFind02 = "Shurui <> '3' AND ShichosonCode Like '131%' AND ShuJigyoshoKbn = 'True'"
                ' Code 13 is handled in two passes: first the main offices with ShichosonCode
                ' starting 131, called with the flag False. Both filters exclude Shurui "3".
                JigyoshoInfoInyo(ds, rowToAdd, False, strFind02)
                strFind02 = "Shurui <> '3' AND ShichosonCode Like '13%'  AND ShichosonCode Not Like '131%' AND ShuJigyoshoKbn = 'True'"
                ' The second pass covers the remaining 13 codes that do not start with 131, and it
                ' is called with the flag True.
                JigyoshoInfoInyo(ds, rowToAdd, True, strFind02)

            Else
                ' 追加すべき行を直接処理
                strFind02 = String.Format("Shurui <> '3' AND ShichosonCode Like '{0}%' AND ShuJigyoshoKbn = 'True'", rowToAdd("TodofukenCode"))
                ' Every other prefecture gets a single pass over its main offices with
                ' ShichosonCode starting with that two-digit code, excluding Shurui "3". For
                ' example, code "27" filters ShichosonCode Like '27%'.
                JigyoshoInfoInyo(ds, rowToAdd, False, strFind02)

            End If

            ' The filter string is cleared after each row so the next iteration always builds its
            ' own.
            strFind02 = String.Empty

        Next


        ' The caller's DataSet is returned with its M_HtsC06Sono2 rows rebuilt; RetDs is
        ' discarded.
        Return ds

    End Function

#End Region


End Class
End Namespace

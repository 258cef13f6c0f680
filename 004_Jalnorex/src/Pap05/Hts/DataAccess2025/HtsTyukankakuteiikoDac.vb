Option Explicit On
Option Strict On

Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.DataAccess
Imports Jalnorex.Pap05.Common2.DataAccess
Imports Jalnorex.Pap05.Common2.Data
Imports Jalnorex.Pap05.Hts.Data2025

Namespace Pap05.Hts.DataAccess2025
    ''' <summary>HTS中間確定依頼・回答データアクセスクラス</summary>
    ''' <remarks></remarks>
    ''' <history>
    ''' </history>
    <ClassVersion("11.4.3")> _
    Public Class HtsTyukankakuteiikoDac
        Inherits DacBase

#Region " データ取得 "

        ''' <summary>
        ''' 指定した条件に一致するデータを取得します。
        ''' </summary>
        ''' <param name="userContext">ユーザコンテクスト情報</param>
        ''' <returns>取得データ</returns>
        ''' <remarks></remarks>
        ''' <history>
        ''' </history>
        Public Function SelectData(ByVal userContext As UserContextData) As HtsTyukankakuteiikoData

            ' Loads the client's details, every form, schedule and list table of the return, the
            ' Cmm tax-rate masters and the subsidy table into one HtsTyukankakuteiikoData. The
            ' rate rows are then trimmed to the codes that the return uses.
            Dim frIchiranJigyoNendo As Date
            ' Both bounds of the fiscal-year range are declared here, outside the Try, but they
            ' are assigned only just before the Cmm rate queries and nothing else uses them. The
            ' Hts form, schedule and list loads never see a year value. They are keyed only by
            ' office, client and SubSystemVersion.
            Dim toIchiranJigyoNendo As Date

            ' This method creates no connection or transaction. Each SelectInfo call passes
            ' Nothing as its third and fourth arguments, which are the positions where DeleteInfo
            ' receives con and trans in DeleteInsertDataEach. So no transaction from this class
            ' groups these reads together.
            Try
                ' A new HtsTyukankakuteiikoData is built on each call, so rows from an earlier
                ' call never carry over. Each SelectDataEach and Merge below adds rows to datasets
                ' held by this one object, and this object is the only value the method returns.
                Dim result As New HtsTyukankakuteiikoData

                ' Each form, schedule and list table is selected by office (JimushoID), client
                ' (NaibuID) and SubSystemVersion. RemoveZeiritsuData reads the HtsC06 and
                ' HtsC20Meisai rows, so those loads must stay ahead of it.
                SelectDataEach(result, New CmmKomonsakiInfoDac, userContext)
                ' The four Cmm client dacs go through the same IHtsDac path as the Hts tables,
                ' keyed by office, client and SubSystemVersion. If FindDataset finds no dataset
                ' for one of them, Merge is called on Nothing. The NullReferenceException then
                ' lands in the Catch below, and the caller gets a Pap05DBException rather than a
                ' partial result.
                SelectDataEach(result, New CmmKomonsakiJigyoshoInfoDac, userContext)
                SelectDataEach(result, New CmmKomonsakiKeiriTantoshaDac, userContext)
                SelectDataEach(result, New CmmKomonsakiShoriKbnDac, userContext)
                ' Each dac loaded from HtsBasicInfoDac down to HtsShityoListMeisaiDac also has a
                ' DeleteInsertDataEach call in DeleteInsertData. A table added to this list
                ' therefore normally needs a matching save call there. The four Cmm dacs above are
                ' loaded but never written back.
                SelectDataEach(result, New HtsBasicInfoDac, userContext)
                SelectDataEach(result, New HtsInyoKamokuDac, userContext)
                SelectDataEach(result, New HtsBeppyoRelationDac, userContext)
                SelectDataEach(result, New HtsBeppyoAutoTenkiDac, userContext)
                SelectDataEach(result, New HtsJigyoshoInfoDac, userContext)
                SelectDataEach(result, New HtsKomokuGuideDac, userContext)
                SelectDataEach(result, New HtsB010CommonDac, userContext)
                ' Apart from the HtsC06 and HtsC20Meisai rows that RemoveZeiritsuData reads at the
                ' end, nothing in this method depends on the order of these loads. Each call only
                ' merges rows into the dataset that FindDataset returns for its own dac.
                SelectDataEach(result, New HtsB01Dac, userContext)
                SelectDataEach(result, New HtsB02Dac, userContext)
                SelectDataEach(result, New HtsB02MeisaiDac, userContext)
                SelectDataEach(result, New HtsB03x01Dac, userContext)
                SelectDataEach(result, New HtsB04Dac, userContext)
                ' Each call creates its dac with New and drops it after a single SelectInfo. No
                ' dac instance is kept in a field or shared between this load and the save in
                ' DeleteInsertData.
                SelectDataEach(result, New HtsB04GenzanMeisaiDac, userContext)
                SelectDataEach(result, New HtsB04KasanMeisaiDac, userContext)
                SelectDataEach(result, New HtsB05x01Dac, userContext)
                SelectDataEach(result, New HtsB05x01MeisaiDac, userContext)
                SelectDataEach(result, New HtsB05x01fDac, userContext)
                SelectDataEach(result, New HtsB05x01fMeisaiDac, userContext)
                SelectDataEach(result, New HtsB05x02Dac, userContext)
                SelectDataEach(result, New HtsB06x01Dac, userContext)
                SelectDataEach(result, New HtsB06x01KambenMeisaiDac, userContext)
                SelectDataEach(result, New HtsB06x01KobetsuMeisaiDac, userContext)
                SelectDataEach(result, New HtsB06x01OtherMeisaiDac, userContext)
                SelectDataEach(result, New HtsB06x02Dac, userContext)
                SelectDataEach(result, New HtsB06x02KasanMeisaiDac, userContext)
                SelectDataEach(result, New HtsB06x02GenzanMeisaiDac, userContext)
                SelectDataEach(result, New HtsB06x02x02Dac, userContext)
                SelectDataEach(result, New HtsB06x03Dac, userContext)
                SelectDataEach(result, New HtsB06x03MeisaiDac, userContext)
                SelectDataEach(result, New HtsB06x03fx01Dac, userContext)
                SelectDataEach(result, New HtsB06x03fx01MeisaiDac, userContext)
                SelectDataEach(result, New HtsB06x04Dac, userContext)
                SelectDataEach(result, New HtsB06x04MeisaiDac, userContext)
                SelectDataEach(result, New HtsB06x07Dac, userContext)
                SelectDataEach(result, New HtsB06x09Dac, userContext)
                SelectDataEach(result, New HtsB06x10Dac, userContext)
                SelectDataEach(result, New HtsB06x11Dac, userContext)
                SelectDataEach(result, New HtsB06x11xUriageMeisaiDac, userContext)
                SelectDataEach(result, New HtsB06x11xShikenMeisaiDac, userContext)
                SelectDataEach(result, New HtsB06x12Dac, userContext)
                SelectDataEach(result, New HtsB06x12Meisai2Dac, userContext)
                SelectDataEach(result, New HtsB06x15Dac, userContext)
                SelectDataEach(result, New HtsB06x15MeisaiDac, userContext)
                SelectDataEach(result, New HtsB06x23Dac, userContext)
                SelectDataEach(result, New HtsB06x23MeisaiDac, userContext)
                SelectDataEach(result, New HtsB06x24Dac, userContext)
                SelectDataEach(result, New HtsB06x24f1Dac, userContext)
                SelectDataEach(result, New HtsB06x24f1MeisaiDac, userContext)
                SelectDataEach(result, New HtsTokubetsuKojoMeisaiDac, userContext)
                SelectDataEach(result, New HtsChokaKoseigakuMeisaiDac, userContext)
                SelectDataEach(result, New HtsB07x01Dac, userContext)
                SelectDataEach(result, New HtsB07x01MeisaiDac, userContext)
                SelectDataEach(result, New HtsB07x03Dac, userContext)
                SelectDataEach(result, New HtsB07x03MeisaiDac, userContext)
                SelectDataEach(result, New HtsB07x04Dac, userContext)
                SelectDataEach(result, New HtsB07x04MeisaiDac, userContext)
                SelectDataEach(result, New HtsB08x01Dac, userContext)
                SelectDataEach(result, New HtsB08x01RenketsuMeisaiDac, userContext)
                SelectDataEach(result, New HtsB08x01KankeiMeisaiDac, userContext)
                SelectDataEach(result, New HtsB08x01OtherMeisaiDac, userContext)
                SelectDataEach(result, New HtsB10x08Dac, userContext)
                SelectDataEach(result, New HtsB10x08MeisaiDac, userContext)
                SelectDataEach(result, New HtsB11x01Dac, userContext)
                SelectDataEach(result, New HtsB11x01MeisaiDac, userContext)
                SelectDataEach(result, New HtsB11x01x02Dac, userContext)
                SelectDataEach(result, New HtsB11x01x02MeisaiDac, userContext)
                SelectDataEach(result, New HtsB11x02Dac, userContext)
                SelectDataEach(result, New HtsB14x02Dac, userContext)
                SelectDataEach(result, New HtsB14x02MeisaiDac, userContext)
                SelectDataEach(result, New HtsB14x06Dac, userContext)
                SelectDataEach(result, New HtsB14x06MeisaiDac, userContext)
                SelectDataEach(result, New HtsB14x09Dac, userContext)
                SelectDataEach(result, New HtsB15Dac, userContext)
                SelectDataEach(result, New HtsB15MeisaiDac, userContext)
                SelectDataEach(result, New HtsB16x01Dac, userContext)
                SelectDataEach(result, New HtsB16x01MeisaiDac, userContext)
                SelectDataEach(result, New HtsB16x02Dac, userContext)
                SelectDataEach(result, New HtsB16x02MeisaiDac, userContext)
                SelectDataEach(result, New HtsB16x04Dac, userContext)
                SelectDataEach(result, New HtsB16x04MeisaiDac, userContext)
                SelectDataEach(result, New HtsB16x06Dac, userContext)
                SelectDataEach(result, New HtsB16x06IchijiMeisaiDac, userContext)
                SelectDataEach(result, New HtsB16x06KintoMeisaiDac, userContext)
                SelectDataEach(result, New HtsB16x07Dac, userContext)
                SelectDataEach(result, New HtsB16x07MeisaiDac, userContext)
                SelectDataEach(result, New HtsB16x08Dac, userContext)
                SelectDataEach(result, New HtsB16x10Dac, userContext)
                SelectDataEach(result, New HtsB16x10MeisaiDac, userContext)
                SelectDataEach(result, New HtsKampuSeikyushoDac, userContext)
                SelectDataEach(result, New HtsSaigaiKampuSeikyuCommonDac, userContext)
                SelectDataEach(result, New HtsSaigaiKampuSeikyuDac, userContext)
                SelectDataEach(result, New HtsSaigaiKessonDac, userContext)
                SelectDataEach(result, New HtsSaigaiSonkinDac, userContext)
                SelectDataEach(result, New HtsSaigaiSonkinMeisaiDac, userContext)
                SelectDataEach(result, New HtsSaigaiSonshitsuDac, userContext)
                SelectDataEach(result, New HtsSaigaiSonshitsuMeisaiDac, userContext)
                SelectDataEach(result, New HtsSaigaiEkikinDac, userContext)
                SelectDataEach(result, New HtsSaigaiEkikinMeisaiDac, userContext)
                SelectDataEach(result, New HtsTekiyogakuMeisaiKyotsuDac, userContext)
                SelectDataEach(result, New HtsTekiyogakuMeisaiMeisaiDac, userContext)
                SelectDataEach(result, New HtsChihoBasicInfoDac, userContext)
                ' RemoveZeiritsuData reads its prefecture codes from result.HtsC06Data, not from
                ' the dataset reference used on this line. The filter sees these rows only when
                ' FindDataset maps HtsC06Dac to that same dataset object. If it maps elsewhere,
                ' the filter works from an empty list plus "00".
                SelectDataEach(result, New HtsC06Dac, userContext)
                SelectDataEach(result, New HtsC06Sono2Dac, userContext)
                SelectDataEach(result, New HtsC06x02x05Dac, userContext)
                SelectDataEach(result, New HtsC06x02x05MeisaiDac, userContext)
                SelectDataEach(result, New HtsC06x04x03Dac, userContext)
                SelectDataEach(result, New HtsC06x05Dac, userContext)
                SelectDataEach(result, New HtsC06x05x02Dac, userContext)
                SelectDataEach(result, New HtsC06x05x02x02Dac, userContext)
                SelectDataEach(result, New HtsC06x05x02x03Dac, userContext)
                SelectDataEach(result, New HtsC06x05x02x04ToukiMeisaiDac, userContext)
                SelectDataEach(result, New HtsC06x05x02x04Dac, userContext)
                SelectDataEach(result, New HtsC06x05x02x04ZenkiMeisaiDac, userContext)
                SelectDataEach(result, New HtsC06x05x03Dac, userContext)
                SelectDataEach(result, New HtsC06x05x03MeisaiDac, userContext)
                SelectDataEach(result, New HtsC06x05x03x02Dac, userContext)
                SelectDataEach(result, New HtsC06x05x03x02HakenMeisaiDac, userContext)
                SelectDataEach(result, New HtsC06x05x03x02HihakenMeisaiDac, userContext)
                SelectDataEach(result, New HtsC06x05x04Dac, userContext)
                SelectDataEach(result, New HtsC06x05x04ShiharaiMeisaiDac, userContext)
                SelectDataEach(result, New HtsC06x05x04UketoriMeisaiDac, userContext)
                SelectDataEach(result, New HtsC06x05x05Dac, userContext)
                SelectDataEach(result, New HtsC06x05x05ShiharaiMeisaiDac, userContext)
                SelectDataEach(result, New HtsC06x05x05UketoriMeisaiDac, userContext)
                SelectDataEach(result, New HtsC06x05x06x03Dac, userContext)
                SelectDataEach(result, New HtsC06x06Dac, userContext)
                SelectDataEach(result, New HtsC06x06ShunyuMeisaiDac, userContext)
                SelectDataEach(result, New HtsC06x06KojoMeisaiDac, userContext)
                SelectDataEach(result, New HtsC06x09Dac, userContext)
                SelectDataEach(result, New HtsC06x09MeisaiDac, userContext)
                SelectDataEach(result, New HtsC06x11Dac, userContext)
                SelectDataEach(result, New HtsC06x11MeisaiDac, userContext)
                SelectDataEach(result, New HtsC06x14Dac, userContext)
                SelectDataEach(result, New HtsC07x02Dac, userContext)
                SelectDataEach(result, New HtsC07x02MeisaiDac, userContext)
                SelectDataEach(result, New HtsC07x02Sono1MeisaiDac, userContext)
                SelectDataEach(result, New HtsC07x02Sono2MeisaiDac, userContext)
                SelectDataEach(result, New HtsC07x02x01Dac, userContext)
                SelectDataEach(result, New HtsC07x02x01MeisaiDac, userContext)
                SelectDataEach(result, New HtsC07x02x02Dac, userContext)
                SelectDataEach(result, New HtsC07x02x02MeisaiDac, userContext)
                SelectDataEach(result, New HtsC10Dac, userContext)
                SelectDataEach(result, New HtsC10xSeizoDac, userContext)
                SelectDataEach(result, New HtsC10xHiSeizoDac, userContext)
                ' In the same way, the municipality codes for the rate filter come from
                ' result.HtsC20MeisaiData.M_HtsC20Meisai. The rows loaded by this call shape the
                ' ShiHojin and ShiKinto filter only when FindDataset resolves HtsC20MeisaiDac to
                ' that dataset.
                SelectDataEach(result, New HtsC20MeisaiDac, userContext)
                SelectDataEach(result, New HtsC20JigyoshoMeisaiDac, userContext)
                SelectDataEach(result, New HtsC22x02Dac, userContext)
                SelectDataEach(result, New HtsC22x02MeisaiDac, userContext)
                SelectDataEach(result, New HtsYoteiDofukenDac, userContext)
                SelectDataEach(result, New HtsYoteiDofukenSono2Dac, userContext)
                SelectDataEach(result, New HtsYoteiDofukenSono2JiyoDac, userContext)
                SelectDataEach(result, New HtsC20x03Dac, userContext)
                SelectDataEach(result, New HtsC20x03MeisaiDac, userContext)
                SelectDataEach(result, New HtsC20x04MeisaiDac, userContext)
                SelectDataEach(result, New HtsC20x04x02Dac, userContext)
                SelectDataEach(result, New HtsC20x04x02MeisaiDac, userContext)
                SelectDataEach(result, New HtsIryoHojinKeisanshoDac, userContext)
                SelectDataEach(result, New HtsY06x04x03Dac, userContext)
                ' These four HtsZeiritsu tables are loaded per client through SelectDataEach, like
                ' any form table. They are separate from the seven Cmm rate masters merged further
                ' down, and RemoveZeiritsuData neither reads nor trims them.
                SelectDataEach(result, New HtsZeiritsuTodofukenDac, userContext)
                SelectDataEach(result, New HtsZeiritsuShiChosonDac, userContext)
                SelectDataEach(result, New HtsZeiritsuJigyoDac, userContext)
                SelectDataEach(result, New HtsZeiritsuJigyoGHDac, userContext)

                ' The three list tables and their detail tables are loaded last here.
                ' DeleteInsertData also writes them last, in the same order.
                SelectDataEach(result, New HtsNoufuListDac, userContext)
                SelectDataEach(result, New HtsNoufuListMeisaiDac, userContext)
                SelectDataEach(result, New HtsJigyoListDac, userContext)
                SelectDataEach(result, New HtsJigyoListMeisaiDac, userContext)
                SelectDataEach(result, New HtsShityoListDac, userContext)
                SelectDataEach(result, New HtsShityoListMeisaiDac, userContext)

                ' The rate masters are not selected by client. They are selected by office and by
                ' the client's fiscal-year range, from FromJigyoNendo to ToJigyoNendo. Rows for
                ' every year in that range are loaded, and RemoveZeiritsuData later narrows them
                ' by code only, not by year.
                frIchiranJigyoNendo = userContext.Komonsaki.FromJigyoNendo
                toIchiranJigyoNendo = userContext.Komonsaki.ToJigyoNendo
                ' These masters are merged through named properties of result rather than through
                ' FindDataset. Their SelectInfo takes the office and the two dates, with no client
                ' and no SubSystemVersion. The rows loaded here are therefore the same for any
                ' client of the office that has the same From and To years.
                result.CmmZeiritsuShiHojinData.Merge(New CmmZeiritsuShiHojinDac().SelectInfo(userContext.JimushoID, frIchiranJigyoNendo, toIchiranJigyoNendo, Nothing, Nothing))
                result.CmmZeiritsuShiKintoData.Merge(New CmmZeiritsuShiKintoDac().SelectInfo(userContext.JimushoID, frIchiranJigyoNendo, toIchiranJigyoNendo, Nothing, Nothing))
                result.CmmZeiritsuKenHojinData.Merge(New CmmZeiritsuKenHojinDac().SelectInfo(userContext.JimushoID, frIchiranJigyoNendo, toIchiranJigyoNendo, Nothing, Nothing))
                result.CmmZeiritsuKenKintoData.Merge(New CmmZeiritsuKenKintoDac().SelectInfo(userContext.JimushoID, frIchiranJigyoNendo, toIchiranJigyoNendo, Nothing, Nothing))
                result.CmmZeiritsuTokubetsukuKintoData.Merge(New CmmZeiritsuTokubetsukuKintoDac().SelectInfo(userContext.JimushoID, frIchiranJigyoNendo, toIchiranJigyoNendo, Nothing, Nothing))
                result.CmmZeiritsuGaikeiGaiData.Merge(New CmmZeiritsuGaikeiGaiDac().SelectInfo(userContext.JimushoID, frIchiranJigyoNendo, toIchiranJigyoNendo, Nothing, Nothing))
                ' Each of these Merge calls fills a table that is still empty at this point,
                ' because result was created at the start of this call. No rate rows from an
                ' earlier load need clearing before the filter runs.
                result.CmmZeiritsuGaikeiData.Merge(New CmmZeiritsuGaikeiDac().SelectInfo(userContext.JimushoID, frIchiranJigyoNendo, toIchiranJigyoNendo, Nothing, Nothing))

                'フッ均対象補助金情報の取得
                result.HtsFukinitsuTaishoInfoData.Merge(New HtsFukinitsuTaishoInfoDac().SelectInfo(userContext.JimushoID, userContext.SubSystemVersion))

                '不要な税率データの削除
                RemoveZeiritsuData(result)

                ' The returned object holds only the rate rows that survived RemoveZeiritsuData.
                ' The typed-dataset RemoveXxxRow methods used there take rows out of their table
                ' rather than marking them Deleted, so the returned data carries no trace of the
                ' dropped rows.
                Return result

            Catch ex As System.Exception
                ' Any failure, including one in RemoveZeiritsuData, is wrapped so callers see one
                ' exception type with the original as the inner exception. No partly filled result
                ' is returned.
                Throw New Pap05DBException("データベースアクセス時にエラーが発生しました。", ex)
            End Try

        End Function

        ''' <summary>
        ''' 指定したDacよりデータを取得し、DataSetに格納します
        ''' </summary>
        ''' <param name="resultData">結果格納DS</param>
        ''' <param name="dac">データDAC</param>
        ''' <param name="userContext">ユーザコンテキストデータ</param>
        ''' <remarks></remarks>
        ''' <history>
        ''' </history>
        Private Sub SelectDataEach(ByVal resultData As HtsTyukankakuteiikoData, _
                                   ByVal dac As IHtsDac, _
                                   ByVal userContext As UserContextData)

            ' FindDataset picks the dataset inside resultData that matches the dac's
            ' TypeDataSetId, and Merge adds the selected rows to it. The result of FindDataset is
            ' used without a check for Nothing, so every dac passed in must have a matching
            ' dataset in HtsTyukankakuteiikoData.
            resultData.FindDataset(dac.TypeDataSetId).Merge( _
                dac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, userContext.SubSystemVersion))

        End Sub

        ''' <summary>
        ''' コードマスタより不要な税率データを削除します
        ''' </summary>
        ''' <param name="result">処理対象DS</param>
        ''' <remarks></remarks>
        ''' <history>2012/09/28 B0477 Ver, 108 修正</history>
        Private Sub RemoveZeiritsuData(ByVal result As HtsTyukankakuteiikoData)

            ' Keeps only the tax-rate rows whose codes are in use in this return. Prefecture codes
            ' come from the HtsC06 rows and municipality codes from the HtsC20Meisai rows. The two
            ' municipal tables (ShiHojin, ShiKinto) are filtered by municipality code, and the
            ' prefectural and Gaikei tables by prefecture code. CmmZeiritsuTokubetsukuKintoData is
            ' not filtered here and is returned as loaded.
            Dim useTodofukenCodeList As List(Of String) = _
                (From rows In result.HtsC06Data.M_HtsC06 Select rows.TodofukenCode).ToList
            ' Both code lists are checked with List(Of String).Contains, which uses the default
            ' ordinal, case-sensitive string equality. A rate row matches only when its code is
            ' exactly equal, so "13" does not match "013" or "13 ". Each filter tests every rate
            ' row against the whole list, so its cost grows with the number of rate rows times the
            ' number of codes in use.
            Dim useShikuchosonCodeList As List(Of String) = _
                (From rows In result.HtsC20MeisaiData.M_HtsC20Meisai Select rows.ShikuchosonCode).ToList

            ' "00" and "000000" are always added, so rate rows carrying those codes are kept even
            ' when no form row uses them. For example, if HtsC06 holds the codes "13" and "27",
            ' the prefecture list becomes {"13", "27", "00"} and a prefectural rate row with code
            ' "14" is removed. If HtsC06 is empty, only the "00" rows are kept. Duplicate codes in
            ' the lists do no harm, because Contains only tests membership.
            useTodofukenCodeList.Add("00")
            ' Each query below is turned into a list with ToList before ForEach removes rows.
            ' Removing rows from a DataTable while a query over that same table is still being
            ' enumerated would break the enumeration.
            useShikuchosonCodeList.Add("000000")

            '標準
            Call (From rows In result.CmmZeiritsuShiHojinData.M_CmmZeiritsuShiHojin _
             Where Not useShikuchosonCodeList.Contains(rows.ShikuchosonCode)).ToList _
            .ForEach(Sub(rows) _
                         result.CmmZeiritsuShiHojinData.M_CmmZeiritsuShiHojin.RemoveM_CmmZeiritsuShiHojinRow(rows))

            '標準
            Call (From rows In result.CmmZeiritsuShiKintoData.M_CmmZeiritsuShiKinto _
             Where Not useShikuchosonCodeList.Contains(rows.ShikuchosonCode)).ToList _
            .ForEach(Sub(rows) _
                         result.CmmZeiritsuShiKintoData.M_CmmZeiritsuShiKinto.RemoveM_CmmZeiritsuShiKintoRow(rows))

            '標準
            Call (From rows In result.CmmZeiritsuKenHojinData.M_CmmZeiritsuKenHojin _
             Where Not useTodofukenCodeList.Contains(rows.TodofukenCode)).ToList _
            .ForEach(Sub(rows) _
                         result.CmmZeiritsuKenHojinData.M_CmmZeiritsuKenHojin.RemoveM_CmmZeiritsuKenHojinRow(rows))

            '標準
            Call (From rows In result.CmmZeiritsuKenKintoData.M_CmmZeiritsuKenKinto _
             Where Not useTodofukenCodeList.Contains(rows.TodofukenCode)).ToList _
            .ForEach(Sub(rows) _
                         result.CmmZeiritsuKenKintoData.M_CmmZeiritsuKenKinto.RemoveM_CmmZeiritsuKenKintoRow(rows))

            '標準
            Call (From rows In result.CmmZeiritsuGaikeiGaiData.M_CmmZeiritsuGaikeiGai _
             Where Not useTodofukenCodeList.Contains(rows.TodofukenCode)).ToList _
            .ForEach(Sub(rows) _
                         result.CmmZeiritsuGaikeiGaiData.M_CmmZeiritsuGaikeiGai.RemoveM_CmmZeiritsuGaikeiGaiRow(rows))

            '標準
            Call (From rows In result.CmmZeiritsuGaikeiData.M_CmmZeiritsuGaikei _
             Where Not useTodofukenCodeList.Contains(rows.TodofukenCode)).ToList _
            .ForEach(Sub(rows) _
                         result.CmmZeiritsuGaikeiData.M_CmmZeiritsuGaikei.RemoveM_CmmZeiritsuGaikeiRow(rows))

        End Sub

#End Region


#Region " データ登録・更新 "

        ''' <summary>
        ''' 指定したデータをテーブルに登録、更新します。
        ''' </summary>
        ''' <param name="userContext">ユーザコンテクスト情報</param>
        ''' <param name="HtsGetResult">登録対象データ</param>
        ''' <remarks></remarks>
        ''' <history>
        ''' [V100004]2014/06/26 CSV取込処理を追加
        ''' </history>
        Public Function DeleteInsertData(ByVal userContext As UserContextData, ByVal HtsGetResult As HtsTyukankakuteiikoData) As HtsTyukankakuteiikoData

            ' Replaces the client's stored return data with the contents of HtsGetResult, table by
            ' table, inside one transaction on the Pap05DB connection.
            Dim con As SqlClient.SqlConnection

            ' The outer Try covers creating the connection, opening it and starting the
            ' transaction. The inner Try covers the table writes, Commit and Rollback. Which Catch
            ' handles a failure therefore depends on the step where it happens.
            Try
                ' The connection is created once here from the key "Pap05DB", not inside the dacs.
                ' DeleteInsertDataEach hands it to every DeleteInfo and InsertInfo call, so all
                ' writes of this call travel over this one connection.
                con = Connection.Create("Pap05DB")
                ' If Open throws, BeginTransaction and the inner Try are never reached, so no
                ' Rollback is attempted. A SqlException from Open is wrapped by the outer Catch,
                ' and the outer Finally still disposes the connection object.
                con.Open()
                ' One transaction spans all the table writes below. Every DeleteInsertDataEach
                ' call must receive this con and trans so that all of them commit or roll back
                ' together.
                Dim trans As SqlClient.SqlTransaction = con.BeginTransaction()

                ' trans is begun before this Try. A failure in BeginTransaction therefore never
                ' reaches the Rollback below, where there would be no transaction to roll back,
                ' and the outer Try handles it instead.
                Try
                    ' Only Hts tables are written here. The Cmm client tables and the tax-rate and
                    ' subsidy data that SelectData loads are not saved. The order of these calls
                    ' is the order of deletes and inserts inside the transaction. It differs from
                    ' the load order in places, for example HtsB02MeisaiDac before HtsB02Dac and
                    ' the HtsB06x01 detail tables after HtsB06x04, so keep the existing order when
                    ' adding a table.
                    DeleteInsertDataEach(HtsGetResult, New HtsBasicInfoDac, userContext, con, trans)
                    DeleteInsertDataEach(HtsGetResult, New HtsInyoKamokuDac, userContext, con, trans)
                    DeleteInsertDataEach(HtsGetResult, New HtsBeppyoRelationDac, userContext, con, trans)
                    DeleteInsertDataEach(HtsGetResult, New HtsBeppyoAutoTenkiDac, userContext, con, trans)
                    DeleteInsertDataEach(HtsGetResult, New HtsJigyoshoInfoDac, userContext, con, trans)
                    DeleteInsertDataEach(HtsGetResult, New HtsKomokuGuideDac, userContext, con, trans)
                    DeleteInsertDataEach(HtsGetResult, New HtsB010CommonDac, userContext, con, trans)
                    DeleteInsertDataEach(HtsGetResult, New HtsB01Dac, userContext, con, trans)
                    DeleteInsertDataEach(HtsGetResult, New HtsB02MeisaiDac, userContext, con, trans)
                    ' HtsB02MeisaiDac is handled first, so its delete and insert run while the old
                    ' HtsB02 rows are still stored. The header's stored rows are replaced only
                    ' afterwards, and both steps stay within the same transaction.
                    DeleteInsertDataEach(HtsGetResult, New HtsB02Dac, userContext, con, trans)
                    DeleteInsertDataEach(HtsGetResult, New HtsB03x01Dac, userContext, con, trans)
                    DeleteInsertDataEach(HtsGetResult, New HtsB04Dac, userContext, con, trans)
                    DeleteInsertDataEach(HtsGetResult, New HtsB04GenzanMeisaiDac, userContext, con, trans)
                    DeleteInsertDataEach(HtsGetResult, New HtsB04KasanMeisaiDac, userContext, con, trans)
                    DeleteInsertDataEach(HtsGetResult, New HtsB05x01Dac, userContext, con, trans)
                    DeleteInsertDataEach(HtsGetResult, New HtsB05x01MeisaiDac, userContext, con, trans)
                    DeleteInsertDataEach(HtsGetResult, New HtsB05x01fDac, userContext, con, trans)
                    DeleteInsertDataEach(HtsGetResult, New HtsB05x01fMeisaiDac, userContext, con, trans)
                    DeleteInsertDataEach(HtsGetResult, New HtsB05x02Dac, userContext, con, trans)
                    DeleteInsertDataEach(HtsGetResult, New HtsB06x01Dac, userContext, con, trans)
                    DeleteInsertDataEach(HtsGetResult, New HtsB06x02Dac, userContext, con, trans)
                    DeleteInsertDataEach(HtsGetResult, New HtsB06x02KasanMeisaiDac, userContext, con, trans)
                    DeleteInsertDataEach(HtsGetResult, New HtsB06x02GenzanMeisaiDac, userContext, con, trans)
                    DeleteInsertDataEach(HtsGetResult, New HtsB06x02x02Dac, userContext, con, trans)
                    DeleteInsertDataEach(HtsGetResult, New HtsB06x03Dac, userContext, con, trans)
                    DeleteInsertDataEach(HtsGetResult, New HtsB06x03MeisaiDac, userContext, con, trans)
                    DeleteInsertDataEach(HtsGetResult, New HtsB06x03fx01Dac, userContext, con, trans)
                    DeleteInsertDataEach(HtsGetResult, New HtsB06x03fx01MeisaiDac, userContext, con, trans)
                    DeleteInsertDataEach(HtsGetResult, New HtsB06x04Dac, userContext, con, trans)
                    DeleteInsertDataEach(HtsGetResult, New HtsB06x04MeisaiDac, userContext, con, trans)
                    DeleteInsertDataEach(HtsGetResult, New HtsB06x01KambenMeisaiDac, userContext, con, trans)
                    DeleteInsertDataEach(HtsGetResult, New HtsB06x01KobetsuMeisaiDac, userContext, con, trans)
                    DeleteInsertDataEach(HtsGetResult, New HtsB06x01OtherMeisaiDac, userContext, con, trans)
                    DeleteInsertDataEach(HtsGetResult, New HtsB06x07Dac, userContext, con, trans)
                    DeleteInsertDataEach(HtsGetResult, New HtsB06x09Dac, userContext, con, trans)
                    DeleteInsertDataEach(HtsGetResult, New HtsB06x10Dac, userContext, con, trans)
                    DeleteInsertDataEach(HtsGetResult, New HtsB06x11Dac, userContext, con, trans)
                    DeleteInsertDataEach(HtsGetResult, New HtsB06x11xUriageMeisaiDac, userContext, con, trans)
                    DeleteInsertDataEach(HtsGetResult, New HtsB06x11xShikenMeisaiDac, userContext, con, trans)
                    DeleteInsertDataEach(HtsGetResult, New HtsB06x12Dac, userContext, con, trans)
                    DeleteInsertDataEach(HtsGetResult, New HtsB06x12Meisai2Dac, userContext, con, trans)
                    DeleteInsertDataEach(HtsGetResult, New HtsB06x15Dac, userContext, con, trans)
                    DeleteInsertDataEach(HtsGetResult, New HtsB06x15MeisaiDac, userContext, con, trans)
                    DeleteInsertDataEach(HtsGetResult, New HtsB06x23Dac, userContext, con, trans)
                    DeleteInsertDataEach(HtsGetResult, New HtsB06x23MeisaiDac, userContext, con, trans)
                    DeleteInsertDataEach(HtsGetResult, New HtsB06x24Dac, userContext, con, trans)
                    DeleteInsertDataEach(HtsGetResult, New HtsB06x24f1Dac, userContext, con, trans)
                    DeleteInsertDataEach(HtsGetResult, New HtsB06x24f1MeisaiDac, userContext, con, trans)
                    DeleteInsertDataEach(HtsGetResult, New HtsTokubetsuKojoMeisaiDac, userContext, con, trans)
                    DeleteInsertDataEach(HtsGetResult, New HtsChokaKoseigakuMeisaiDac, userContext, con, trans)
                    DeleteInsertDataEach(HtsGetResult, New HtsB07x01Dac, userContext, con, trans)
                    DeleteInsertDataEach(HtsGetResult, New HtsB07x01MeisaiDac, userContext, con, trans)
                    DeleteInsertDataEach(HtsGetResult, New HtsB07x03Dac, userContext, con, trans)
                    DeleteInsertDataEach(HtsGetResult, New HtsB07x03MeisaiDac, userContext, con, trans)
                    DeleteInsertDataEach(HtsGetResult, New HtsB07x04Dac, userContext, con, trans)
                    DeleteInsertDataEach(HtsGetResult, New HtsB07x04MeisaiDac, userContext, con, trans)
                    DeleteInsertDataEach(HtsGetResult, New HtsB08x01Dac, userContext, con, trans)
                    DeleteInsertDataEach(HtsGetResult, New HtsB08x01RenketsuMeisaiDac, userContext, con, trans)
                    DeleteInsertDataEach(HtsGetResult, New HtsB08x01KankeiMeisaiDac, userContext, con, trans)
                    DeleteInsertDataEach(HtsGetResult, New HtsB08x01OtherMeisaiDac, userContext, con, trans)
                    DeleteInsertDataEach(HtsGetResult, New HtsB10x08Dac, userContext, con, trans)
                    DeleteInsertDataEach(HtsGetResult, New HtsB10x08MeisaiDac, userContext, con, trans)
                    DeleteInsertDataEach(HtsGetResult, New HtsB11x01Dac, userContext, con, trans)
                    DeleteInsertDataEach(HtsGetResult, New HtsB11x01MeisaiDac, userContext, con, trans)
                    DeleteInsertDataEach(HtsGetResult, New HtsB11x01x02Dac, userContext, con, trans)
                    DeleteInsertDataEach(HtsGetResult, New HtsB11x01x02MeisaiDac, userContext, con, trans)
                    DeleteInsertDataEach(HtsGetResult, New HtsB11x02Dac, userContext, con, trans)
                    DeleteInsertDataEach(HtsGetResult, New HtsB14x02Dac, userContext, con, trans)
                    DeleteInsertDataEach(HtsGetResult, New HtsB14x02MeisaiDac, userContext, con, trans)
                    DeleteInsertDataEach(HtsGetResult, New HtsB14x06Dac, userContext, con, trans)
                    DeleteInsertDataEach(HtsGetResult, New HtsB14x06MeisaiDac, userContext, con, trans)
                    DeleteInsertDataEach(HtsGetResult, New HtsB14x09Dac, userContext, con, trans)
                    DeleteInsertDataEach(HtsGetResult, New HtsB15Dac, userContext, con, trans)
                    DeleteInsertDataEach(HtsGetResult, New HtsB15MeisaiDac, userContext, con, trans)
                    DeleteInsertDataEach(HtsGetResult, New HtsB16x01Dac, userContext, con, trans)
                    DeleteInsertDataEach(HtsGetResult, New HtsB16x01MeisaiDac, userContext, con, trans)
                    DeleteInsertDataEach(HtsGetResult, New HtsB16x02Dac, userContext, con, trans)
                    DeleteInsertDataEach(HtsGetResult, New HtsB16x02MeisaiDac, userContext, con, trans)
                    DeleteInsertDataEach(HtsGetResult, New HtsB16x04Dac, userContext, con, trans)
                    DeleteInsertDataEach(HtsGetResult, New HtsB16x04MeisaiDac, userContext, con, trans)
                    DeleteInsertDataEach(HtsGetResult, New HtsB16x06Dac, userContext, con, trans)
                    DeleteInsertDataEach(HtsGetResult, New HtsB16x06IchijiMeisaiDac, userContext, con, trans)
                    DeleteInsertDataEach(HtsGetResult, New HtsB16x06KintoMeisaiDac, userContext, con, trans)
                    DeleteInsertDataEach(HtsGetResult, New HtsB16x07Dac, userContext, con, trans)
                    DeleteInsertDataEach(HtsGetResult, New HtsB16x07MeisaiDac, userContext, con, trans)
                    DeleteInsertDataEach(HtsGetResult, New HtsB16x08Dac, userContext, con, trans)
                    DeleteInsertDataEach(HtsGetResult, New HtsB16x10Dac, userContext, con, trans)
                    DeleteInsertDataEach(HtsGetResult, New HtsB16x10MeisaiDac, userContext, con, trans)
                    DeleteInsertDataEach(HtsGetResult, New HtsKampuSeikyushoDac, userContext, con, trans)
                    DeleteInsertDataEach(HtsGetResult, New HtsSaigaiKampuSeikyuCommonDac, userContext, con, trans)
                    DeleteInsertDataEach(HtsGetResult, New HtsSaigaiKampuSeikyuDac, userContext, con, trans)
                    DeleteInsertDataEach(HtsGetResult, New HtsSaigaiKessonDac, userContext, con, trans)
                    DeleteInsertDataEach(HtsGetResult, New HtsSaigaiSonkinDac, userContext, con, trans)
                    DeleteInsertDataEach(HtsGetResult, New HtsSaigaiSonkinMeisaiDac, userContext, con, trans)
                    DeleteInsertDataEach(HtsGetResult, New HtsSaigaiSonshitsuDac, userContext, con, trans)
                    DeleteInsertDataEach(HtsGetResult, New HtsSaigaiSonshitsuMeisaiDac, userContext, con, trans)
                    DeleteInsertDataEach(HtsGetResult, New HtsSaigaiEkikinDac, userContext, con, trans)
                    DeleteInsertDataEach(HtsGetResult, New HtsSaigaiEkikinMeisaiDac, userContext, con, trans)
                    DeleteInsertDataEach(HtsGetResult, New HtsTekiyogakuMeisaiKyotsuDac, userContext, con, trans)
                    DeleteInsertDataEach(HtsGetResult, New HtsTekiyogakuMeisaiMeisaiDac, userContext, con, trans)
                    DeleteInsertDataEach(HtsGetResult, New HtsChihoBasicInfoDac, userContext, con, trans)
                    ' The HtsC06 rows saved here become the source of prefecture codes the next
                    ' time SelectData runs. They decide which KenHojin, KenKinto, GaikeiGai and
                    ' Gaikei rate rows that load keeps.
                    DeleteInsertDataEach(HtsGetResult, New HtsC06Dac, userContext, con, trans)
                    DeleteInsertDataEach(HtsGetResult, New HtsC06Sono2Dac, userContext, con, trans)
                    DeleteInsertDataEach(HtsGetResult, New HtsC06x02x05Dac, userContext, con, trans)
                    DeleteInsertDataEach(HtsGetResult, New HtsC06x02x05MeisaiDac, userContext, con, trans)
                    DeleteInsertDataEach(HtsGetResult, New HtsC06x04x03Dac, userContext, con, trans)
                    DeleteInsertDataEach(HtsGetResult, New HtsC06x05Dac, userContext, con, trans)
                    DeleteInsertDataEach(HtsGetResult, New HtsC06x05x02Dac, userContext, con, trans)
                    DeleteInsertDataEach(HtsGetResult, New HtsC06x05x02x02Dac, userContext, con, trans)
                    DeleteInsertDataEach(HtsGetResult, New HtsC06x05x02x03Dac, userContext, con, trans)
                    ' HtsC06x05x02x04Dac is written here before its Touki and Zenki detail tables,
                    ' while SelectData loads ToukiMeisai ahead of it. The write order follows this
                    ' list, not the load list.
                    DeleteInsertDataEach(HtsGetResult, New HtsC06x05x02x04Dac, userContext, con, trans)
                    DeleteInsertDataEach(HtsGetResult, New HtsC06x05x02x04ToukiMeisaiDac, userContext, con, trans)
                    DeleteInsertDataEach(HtsGetResult, New HtsC06x05x02x04ZenkiMeisaiDac, userContext, con, trans)
                    DeleteInsertDataEach(HtsGetResult, New HtsC06x05x03Dac, userContext, con, trans)
                    DeleteInsertDataEach(HtsGetResult, New HtsC06x05x03MeisaiDac, userContext, con, trans)
                    DeleteInsertDataEach(HtsGetResult, New HtsC06x05x03x02Dac, userContext, con, trans)
                    DeleteInsertDataEach(HtsGetResult, New HtsC06x05x03x02HakenMeisaiDac, userContext, con, trans)
                    DeleteInsertDataEach(HtsGetResult, New HtsC06x05x03x02HihakenMeisaiDac, userContext, con, trans)
                    DeleteInsertDataEach(HtsGetResult, New HtsC06x05x04Dac, userContext, con, trans)
                    DeleteInsertDataEach(HtsGetResult, New HtsC06x05x04ShiharaiMeisaiDac, userContext, con, trans)
                    DeleteInsertDataEach(HtsGetResult, New HtsC06x05x04UketoriMeisaiDac, userContext, con, trans)
                    DeleteInsertDataEach(HtsGetResult, New HtsC06x05x05Dac, userContext, con, trans)
                    DeleteInsertDataEach(HtsGetResult, New HtsC06x05x05ShiharaiMeisaiDac, userContext, con, trans)
                    DeleteInsertDataEach(HtsGetResult, New HtsC06x05x05UketoriMeisaiDac, userContext, con, trans)
                    DeleteInsertDataEach(HtsGetResult, New HtsC06x05x06x03Dac, userContext, con, trans)
                    DeleteInsertDataEach(HtsGetResult, New HtsC06x06Dac, userContext, con, trans)
                    DeleteInsertDataEach(HtsGetResult, New HtsC06x06ShunyuMeisaiDac, userContext, con, trans)
                    DeleteInsertDataEach(HtsGetResult, New HtsC06x06KojoMeisaiDac, userContext, con, trans)
                    DeleteInsertDataEach(HtsGetResult, New HtsC06x09Dac, userContext, con, trans)
                    DeleteInsertDataEach(HtsGetResult, New HtsC06x09MeisaiDac, userContext, con, trans)
                    DeleteInsertDataEach(HtsGetResult, New HtsC06x11Dac, userContext, con, trans)
                    DeleteInsertDataEach(HtsGetResult, New HtsC06x11MeisaiDac, userContext, con, trans)
                    DeleteInsertDataEach(HtsGetResult, New HtsC06x14Dac, userContext, con, trans)
                    DeleteInsertDataEach(HtsGetResult, New HtsC07x02Dac, userContext, con, trans)
                    DeleteInsertDataEach(HtsGetResult, New HtsC07x02MeisaiDac, userContext, con, trans)
                    DeleteInsertDataEach(HtsGetResult, New HtsC07x02Sono1MeisaiDac, userContext, con, trans)
                    DeleteInsertDataEach(HtsGetResult, New HtsC07x02Sono2MeisaiDac, userContext, con, trans)
                    DeleteInsertDataEach(HtsGetResult, New HtsC07x02x01Dac, userContext, con, trans)
                    DeleteInsertDataEach(HtsGetResult, New HtsC07x02x01MeisaiDac, userContext, con, trans)
                    DeleteInsertDataEach(HtsGetResult, New HtsC07x02x02Dac, userContext, con, trans)
                    DeleteInsertDataEach(HtsGetResult, New HtsC07x02x02MeisaiDac, userContext, con, trans)
                    DeleteInsertDataEach(HtsGetResult, New HtsC10Dac, userContext, con, trans)
                    DeleteInsertDataEach(HtsGetResult, New HtsC10xSeizoDac, userContext, con, trans)
                    DeleteInsertDataEach(HtsGetResult, New HtsC10xHiSeizoDac, userContext, con, trans)
                    ' The HtsC20Meisai rows saved here provide the municipality codes that the
                    ' next SelectData call uses to trim the ShiHojin and ShiKinto rate rows. A
                    ' change to these rows therefore changes which rate rows that load returns.
                    DeleteInsertDataEach(HtsGetResult, New HtsC20MeisaiDac, userContext, con, trans)
                    DeleteInsertDataEach(HtsGetResult, New HtsC20JigyoshoMeisaiDac, userContext, con, trans)
                    DeleteInsertDataEach(HtsGetResult, New HtsC22x02Dac, userContext, con, trans)
                    DeleteInsertDataEach(HtsGetResult, New HtsC22x02MeisaiDac, userContext, con, trans)
                    DeleteInsertDataEach(HtsGetResult, New HtsYoteiDofukenDac, userContext, con, trans)
                    DeleteInsertDataEach(HtsGetResult, New HtsYoteiDofukenSono2Dac, userContext, con, trans)
                    DeleteInsertDataEach(HtsGetResult, New HtsYoteiDofukenSono2JiyoDac, userContext, con, trans)
                    DeleteInsertDataEach(HtsGetResult, New HtsC20x03Dac, userContext, con, trans)
                    DeleteInsertDataEach(HtsGetResult, New HtsC20x03MeisaiDac, userContext, con, trans)
                    DeleteInsertDataEach(HtsGetResult, New HtsC20x04MeisaiDac, userContext, con, trans)
                    DeleteInsertDataEach(HtsGetResult, New HtsC20x04x02Dac, userContext, con, trans)
                    DeleteInsertDataEach(HtsGetResult, New HtsC20x04x02MeisaiDac, userContext, con, trans)
                    DeleteInsertDataEach(HtsGetResult, New HtsIryoHojinKeisanshoDac, userContext, con, trans)
                    DeleteInsertDataEach(HtsGetResult, New HtsY06x04x03Dac, userContext, con, trans)
                    ' The four per-client HtsZeiritsu tables are deleted and re-inserted like any
                    ' form table. The seven Cmm rate masters that SelectData merges have no call
                    ' in this list.
                    DeleteInsertDataEach(HtsGetResult, New HtsZeiritsuTodofukenDac, userContext, con, trans)
                    DeleteInsertDataEach(HtsGetResult, New HtsZeiritsuShiChosonDac, userContext, con, trans)
                    DeleteInsertDataEach(HtsGetResult, New HtsZeiritsuJigyoDac, userContext, con, trans)
                    DeleteInsertDataEach(HtsGetResult, New HtsZeiritsuJigyoGHDac, userContext, con, trans)

                    ' The list tables and their detail tables are written last, after every form
                    ' and schedule table, and in the same order SelectData loads them.
                    DeleteInsertDataEach(HtsGetResult, New HtsNoufuListDac, userContext, con, trans)
                    DeleteInsertDataEach(HtsGetResult, New HtsNoufuListMeisaiDac, userContext, con, trans)
                    DeleteInsertDataEach(HtsGetResult, New HtsJigyoListDac, userContext, con, trans)
                    DeleteInsertDataEach(HtsGetResult, New HtsJigyoListMeisaiDac, userContext, con, trans)
                    DeleteInsertDataEach(HtsGetResult, New HtsShityoListDac, userContext, con, trans)
                    DeleteInsertDataEach(HtsGetResult, New HtsShityoListMeisaiDac, userContext, con, trans)

                    ' Commit is reached only after every table below has been deleted and
                    ' re-inserted. An exception from any one table skips it and rolls back all the
                    ' tables already done, so none of the replacements from this call remain.
                    trans.Commit()
                    ' No reload follows the commit. The caller gets back the same object it passed
                    ' in as HtsGetResult, not a fresh read of the stored rows.
                    Return HtsGetResult
                Catch ex As System.Exception
                    ' Rollback undoes the deletes and inserts of every table handled so far in
                    ' this call. The error is then wrapped so callers see a single exception type,
                    ' with the original kept as the inner exception.
                    trans.Rollback()
                    ' Rollback runs before the wrap, so the caller sees Pap05DBException only
                    ' after this call's deletes and inserts have been undone. If Rollback itself
                    ' throws, that exception leaves this Catch in place of the wrapped one, and
                    ' the Finally below still runs.
                    Throw New Pap05DBException("データベースアクセス時にエラーが発生しました。", ex)
                Finally
                    ' This close runs after Commit or Rollback, so the transaction is always
                    ' finished before the connection is closed.
                    If con IsNot Nothing Then
                        ' This Finally also runs on the success path, after the Return value is
                        ' set. The connection is therefore closed before control goes back to the
                        ' caller, whether the writes were committed or rolled back.
                        con.Close()
                    End If
                End Try
            Catch ex As SqlClient.SqlException
                ' Only SqlException is caught at this level. That covers failures from Open and
                ' BeginTransaction, and any SqlException that escapes the inner Catch or Finally,
                ' such as one from Rollback or Close. Exceptions of other types from those steps
                ' pass through unwrapped.
                Throw New Pap05DBException("データベースアクセス時にエラーが発生しました。", ex)
            Finally
                ' con is still Nothing if Connection.Create throws, and this check guards the
                ' Dispose. When the transaction block has run, the inner Finally has already
                ' closed the connection, and calling Dispose after Close is allowed for
                ' SqlConnection.
                If con IsNot Nothing Then
                    ' Dispose runs on every exit from the method, including after a wrapped
                    ' exception has been thrown. The connection object is released whether or not
                    ' the writes were committed.
                    con.Dispose()
                End If
            End Try

        End Function
        ''' <summary>
        ''' 指定したデータをテーブルに登録、更新します。
        ''' </summary>
        ''' <param name="resultData">対象データ</param>
        ''' <param name="dac">データDAC</param>
        ''' <param name="userContext">ユーザコンテキストデータ</param>
        ''' <param name="con">コネクション</param>
        ''' <param name="trans">トランザクション</param>
        ''' <remarks></remarks>
        ''' <history>
        ''' </history>
        Private Sub DeleteInsertDataEach(ByVal resultData As HtsTyukankakuteiikoData, _
                                         ByVal dac As IHtsDac, _
                                         ByVal userContext As UserContextData, _
                                         ByVal con As SqlClient.SqlConnection, _
                                         ByVal trans As SqlClient.SqlTransaction)

            ' The lookup uses the same TypeDataSetId mapping as SelectDataEach in the load. Each
            ' dac therefore writes from the dataset of HtsGetResult that it filled during
            ' SelectData, and the whole dataset is handed to InsertInfo as the insert source.
            Dim ds As DataSet = resultData.FindDataset(dac.TypeDataSetId)
            ' If FindDataset returns Nothing for this dac, the table is skipped entirely: nothing
            ' is deleted and the stored rows stay as they were. A dataset that exists but holds no
            ' rows is handled differently. The delete still runs and nothing is inserted, so the
            ' client's stored rows for that table are cleared.
            If ds IsNot Nothing Then
                ' The delete runs before the insert so that the stored rows for this office and
                ' client (JimushoID, NaibuID) are replaced by the rows in ds rather than added to.
                ' Both calls use the caller's connection and transaction, so neither change is
                ' kept until DeleteInsertData commits.
                dac.DeleteInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, con, trans, userContext.SubSystemVersion)
                ' DeleteInfo and InsertInfo both receive the same userContext.SubSystemVersion
                ' that SelectDataEach passes to SelectInfo. UserID is passed only here, on insert,
                ' and appears in none of the select or delete calls.
                dac.InsertInfo(ds, con, trans, userContext.SubSystemVersion, userContext.User.UserID)
            End If

        End Sub

#End Region

    End Class

End Namespace

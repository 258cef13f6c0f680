-- Pap05DB master data: the rows that let the jobs run for the sample office and client the program's
-- settings name (007 App.config): office JimushoID '0001', user 'user01', client NaibuID 1, fiscal year
-- 2025/04/01-2026/03/31, data version 2025. All names, codes and rates are invented sample values.

-- The office and its client
INSERT INTO M_CmmJimushoInfo (JimushoID, ZeirishiHoujinKbn, ZeirishiName, JimushoName, ZipCode, Address1, Tel, Todofuken, ZeimushoCode, ZeimushoName, LastUpdateUserID, LastUpdateTime)
VALUES ('0001', '0', '見本 太郎', '見本会計事務所', '100-0001', '東京都千代田区見本町一丁目1番1号', '03-0000-0001', '13', '01001', '見本', 'user01', '2025-04-01');

INSERT INTO M_CmmKomonsakiInfo (JimushoID, NaibuID, KomonsakiID, KomonsakiName, HojinKojinKbn, FukushaKbn, FromJigyoNendo, ToJigyoNendo, ZipCode, Address1, Tel1, DaihyoshaName, LastUpdateUserID, LastUpdateTime)
VALUES ('0001', 1, '000001', '見本商事株式会社', '0', '0', '2025-04-01', '2026-03-31', '100-0002', '東京都千代田区見本町二丁目2番2号', '03-0000-0002', '見本 一郎', 'user01', '2025-04-01');

INSERT INTO M_CmmKomonsakiShoriKbn (JimushoID, NaibuID, SubSystemID, DataVersion, subsystemUseFlg, FromJigyoNendo, ToJigyoNendo, LastUpdateUserID, LastUpdateTime)
VALUES ('0001', 1, 'Hts', 2025, 1, '2025-04-01', '2026-03-31', 'user01', '2025-04-01');

-- The data version of the office's Hts data and the revision that wrote it
INSERT INTO T_FwkVersionControl (JimushoID, SubSystemID, DataVersion, Revision, LastUpdateUserID, LastUpdateTime)
VALUES ('0001', 'Hts', 2025, '37.1.0', 'user01', '2025-04-01');

-- The client's basic info of the return; UpdateVersion is the stamp of the current conversion, so the
-- menu finds nothing to convert (and has no conversion or rate-update notice left to show); a fiscal year
-- of 12 months; an ordinary company (HojinKbn '0') filing its final return (ShinkokuKbn '0')
INSERT INTO M_HtsBasicInfo2025 (JimushoID, NaibuID, HojinKbn, ShinkokuKbn, HiChushoHojinKbn, SeisanHojinKbn, JigyoNendoTsukiRoundUp, ConvertFlg, ConvertFlg2, DateIkoUmuKbn, AutoCreateZeiritsuHenkoFlg, GyoseikuErrorFlg, UpdateVersion, LastUpdateUserID, LastUpdateTime)
VALUES ('0001', 1, '0', '0', '0', '0', 12, 0, 1, 0, 1, 0, '20250901', 'user01', '2025-04-01');

INSERT INTO M_HtsBeppyoRelation2025 (JimushoID, NaibuID, HojinKojinRendoKbn, TreePageOrderKbn, ShotokuCalcStyleKbn, LastUpdateUserID, LastUpdateTime)
VALUES ('0001', 1, 0, 0, 0, 'user01', '2025-04-01');

-- The client's one office: its head office (Shurui '0') in Chiyoda ward, 10 employees all year
INSERT INTO M_HtsJigyoshoInfo2025 (JimushoID, NaibuID, JigyoshoNumber, Shurui, Todoufuken, Shichoson, ShichosonCode, JigyoshoName, ShuJigyoshoKbn, Address, Tel, Jugyoshasu, Tsukisu, JigyoshosuKbn, JigyozeiKbn, JuminzeiKbn, MatsujitsuKbn, MeisaiID, LastUpdateUserID, LastUpdateTime)
VALUES ('0001', 1, 1, '0', '東京都', '千代田区', '131016', '本店', 1, '東京都千代田区見本町二丁目2番2号', '03-0000-0002', 10, 12, 0, 0, 0, 1, 1, 'user01', '2025-04-01');

-- The pages of the client's return, each one row and still empty (figures are entered on the pages);
-- the local-tax forms that have an ordinary and a special-rate version one row for each form type (JigyoYoshikiKbn '0' and '1')
INSERT INTO M_HtsB010Common2025 (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES ('0001', 1, 'user01', '2025-04-01');
INSERT INTO M_HtsB01x2025 (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES ('0001', 1, 'user01', '2025-04-01');
INSERT INTO M_HtsB02x2025 (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES ('0001', 1, 'user01', '2025-04-01');
INSERT INTO M_HtsB03x01x2025 (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES ('0001', 1, 'user01', '2025-04-01');
INSERT INTO M_HtsB04x2025 (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES ('0001', 1, 'user01', '2025-04-01');
INSERT INTO M_HtsB05x01f2025 (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES ('0001', 1, 'user01', '2025-04-01');
INSERT INTO M_HtsB05x01x2025 (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES ('0001', 1, 'user01', '2025-04-01');
INSERT INTO M_HtsB05x02x2025 (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES ('0001', 1, 'user01', '2025-04-01');
INSERT INTO M_HtsB06x01x2025 (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES ('0001', 1, 'user01', '2025-04-01');
INSERT INTO M_HtsB06x02x02x2025 (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES ('0001', 1, 'user01', '2025-04-01');
INSERT INTO M_HtsB06x02x2025 (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES ('0001', 1, 'user01', '2025-04-01');
INSERT INTO M_HtsB06x03fx01x2025 (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES ('0001', 1, 'user01', '2025-04-01');
INSERT INTO M_HtsB06x03x2025 (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES ('0001', 1, 'user01', '2025-04-01');
INSERT INTO M_HtsB06x04x2025 (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES ('0001', 1, 'user01', '2025-04-01');
INSERT INTO M_HtsB06x07x2025 (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES ('0001', 1, 'user01', '2025-04-01');
INSERT INTO M_HtsB06x09x2025 (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES ('0001', 1, 'user01', '2025-04-01');
INSERT INTO M_HtsB06x10x2025 (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES ('0001', 1, 'user01', '2025-04-01');
INSERT INTO M_HtsB06x11x2025 (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES ('0001', 1, 'user01', '2025-04-01');
INSERT INTO M_HtsB06x12x2025 (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES ('0001', 1, 'user01', '2025-04-01');
INSERT INTO M_HtsB06x15x2025 (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES ('0001', 1, 'user01', '2025-04-01');
INSERT INTO M_HtsB06x23x2025 (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES ('0001', 1, 'user01', '2025-04-01');
INSERT INTO M_HtsB06x24f1x2025 (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES ('0001', 1, 'user01', '2025-04-01');
INSERT INTO M_HtsB06x24x2025 (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES ('0001', 1, 'user01', '2025-04-01');
INSERT INTO M_HtsB07x01x2025 (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES ('0001', 1, 'user01', '2025-04-01');
INSERT INTO M_HtsB07x03x2025 (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES ('0001', 1, 'user01', '2025-04-01');
INSERT INTO M_HtsB07x04x2025 (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES ('0001', 1, 'user01', '2025-04-01');
INSERT INTO M_HtsB08x01x2025 (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES ('0001', 1, 'user01', '2025-04-01');
INSERT INTO M_HtsB10x08x2025 (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES ('0001', 1, 'user01', '2025-04-01');
INSERT INTO M_HtsB11x01x02x2025 (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES ('0001', 1, 'user01', '2025-04-01');
INSERT INTO M_HtsB11x01x2025 (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES ('0001', 1, 'user01', '2025-04-01');
INSERT INTO M_HtsB11x02x2025 (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES ('0001', 1, 'user01', '2025-04-01');
INSERT INTO M_HtsB14x02x2025 (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES ('0001', 1, 'user01', '2025-04-01');
INSERT INTO M_HtsB14x06x2025 (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES ('0001', 1, 'user01', '2025-04-01');
INSERT INTO M_HtsB14x09x2025 (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES ('0001', 1, 'user01', '2025-04-01');
INSERT INTO M_HtsB15x2025 (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES ('0001', 1, 'user01', '2025-04-01');
INSERT INTO M_HtsB16x01x2025 (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES ('0001', 1, 'user01', '2025-04-01');
INSERT INTO M_HtsB16x02x2025 (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES ('0001', 1, 'user01', '2025-04-01');
INSERT INTO M_HtsB16x04x2025 (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES ('0001', 1, 'user01', '2025-04-01');
INSERT INTO M_HtsB16x06x2025 (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES ('0001', 1, 'user01', '2025-04-01');
INSERT INTO M_HtsB16x07x2025 (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES ('0001', 1, 'user01', '2025-04-01');
INSERT INTO M_HtsB16x10x2025 (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES ('0001', 1, 'user01', '2025-04-01');
INSERT INTO M_HtsC06x02x05x2025 (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES ('0001', 1, 'user01', '2025-04-01');
INSERT INTO M_HtsC06x04x03x2025 (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES ('0001', 1, 'user01', '2025-04-01');
INSERT INTO M_HtsC06x05x02x03x2025 (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES ('0001', 1, 'user01', '2025-04-01');
INSERT INTO M_HtsC06x05x02x04x2025 (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES ('0001', 1, 'user01', '2025-04-01');
INSERT INTO M_HtsC06x06x2025 (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES ('0001', 1, 'user01', '2025-04-01');
INSERT INTO M_HtsC07x02x01x2025 (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES ('0001', 1, 'user01', '2025-04-01');
INSERT INTO M_HtsC07x02x02x2025 (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES ('0001', 1, 'user01', '2025-04-01');
INSERT INTO M_HtsC07x02x2025 (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES ('0001', 1, 'user01', '2025-04-01');
INSERT INTO M_HtsC20x04x02x2025 (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES ('0001', 1, 'user01', '2025-04-01');
INSERT INTO M_HtsC22x02x2025 (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES ('0001', 1, 'user01', '2025-04-01');
INSERT INTO M_HtsChihoBasicInfo2025 (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES ('0001', 1, 'user01', '2025-04-01');
INSERT INTO M_HtsChokaKoseigakuMeisai2025 (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES ('0001', 1, 'user01', '2025-04-01');
INSERT INTO M_HtsJigyoList2025 (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES ('0001', 1, 'user01', '2025-04-01');
INSERT INTO M_HtsKampuSeikyusho2025 (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES ('0001', 1, 'user01', '2025-04-01');
INSERT INTO M_HtsNoufuList2025 (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES ('0001', 1, 'user01', '2025-04-01');
INSERT INTO M_HtsSaigaiEkikin2025 (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES ('0001', 1, 'user01', '2025-04-01');
INSERT INTO M_HtsSaigaiKampuSeikyuCommon2025 (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES ('0001', 1, 'user01', '2025-04-01');
INSERT INTO M_HtsSaigaiKesson2025 (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES ('0001', 1, 'user01', '2025-04-01');
INSERT INTO M_HtsSaigaiSonkin2025 (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES ('0001', 1, 'user01', '2025-04-01');
INSERT INTO M_HtsSaigaiSonshitsu2025 (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES ('0001', 1, 'user01', '2025-04-01');
INSERT INTO M_HtsShityoList2025 (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES ('0001', 1, 'user01', '2025-04-01');
INSERT INTO M_HtsTokubetsuKojoMeisai2025 (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES ('0001', 1, 'user01', '2025-04-01');
INSERT INTO M_HtsY06x04x03x2025 (JimushoID, NaibuID, LastUpdateUserID, LastUpdateTime) VALUES ('0001', 1, 'user01', '2025-04-01');
INSERT INTO M_HtsC06x05x02x02x2025 (JimushoID, NaibuID, JigyoYoshikiKbn, LastUpdateUserID, LastUpdateTime) VALUES ('0001', 1, '0', 'user01', '2025-04-01');
INSERT INTO M_HtsC06x05x02x02x2025 (JimushoID, NaibuID, JigyoYoshikiKbn, LastUpdateUserID, LastUpdateTime) VALUES ('0001', 1, '1', 'user01', '2025-04-01');
INSERT INTO M_HtsC06x05x03x2025 (JimushoID, NaibuID, JigyoYoshikiKbn, LastUpdateUserID, LastUpdateTime) VALUES ('0001', 1, '0', 'user01', '2025-04-01');
INSERT INTO M_HtsC06x05x03x2025 (JimushoID, NaibuID, JigyoYoshikiKbn, LastUpdateUserID, LastUpdateTime) VALUES ('0001', 1, '1', 'user01', '2025-04-01');
INSERT INTO M_HtsC06x05x2025 (JimushoID, NaibuID, JigyoYoshikiKbn, LastUpdateUserID, LastUpdateTime) VALUES ('0001', 1, '0', 'user01', '2025-04-01');
INSERT INTO M_HtsC06x05x2025 (JimushoID, NaibuID, JigyoYoshikiKbn, LastUpdateUserID, LastUpdateTime) VALUES ('0001', 1, '1', 'user01', '2025-04-01');
INSERT INTO M_HtsC06x09x2025 (JimushoID, NaibuID, JigyoYoshikiKbn, LastUpdateUserID, LastUpdateTime) VALUES ('0001', 1, '0', 'user01', '2025-04-01');
INSERT INTO M_HtsC06x09x2025 (JimushoID, NaibuID, JigyoYoshikiKbn, LastUpdateUserID, LastUpdateTime) VALUES ('0001', 1, '1', 'user01', '2025-04-01');
INSERT INTO M_HtsC06x11x2025 (JimushoID, NaibuID, JigyoYoshikiKbn, LastUpdateUserID, LastUpdateTime) VALUES ('0001', 1, '0', 'user01', '2025-04-01');
INSERT INTO M_HtsC06x11x2025 (JimushoID, NaibuID, JigyoYoshikiKbn, LastUpdateUserID, LastUpdateTime) VALUES ('0001', 1, '1', 'user01', '2025-04-01');
INSERT INTO M_HtsC10x2025 (JimushoID, NaibuID, JigyoYoshikiKbn, LastUpdateUserID, LastUpdateTime) VALUES ('0001', 1, '0', 'user01', '2025-04-01');
INSERT INTO M_HtsC10x2025 (JimushoID, NaibuID, JigyoYoshikiKbn, LastUpdateUserID, LastUpdateTime) VALUES ('0001', 1, '1', 'user01', '2025-04-01');

-- The disaster-loss refund claim: the two lines of its page, one row each
INSERT INTO M_HtsSaigaiKampuSeikyu2025 (JimushoID, NaibuID, MeisaiID, LastUpdateUserID, LastUpdateTime) VALUES ('0001', 1, 1, 'user01', '2025-04-01');
INSERT INTO M_HtsSaigaiKampuSeikyu2025 (JimushoID, NaibuID, MeisaiID, LastUpdateUserID, LastUpdateTime) VALUES ('0001', 1, 2, 'user01', '2025-04-01');

-- The settings of the schedules' automatic transfers, read by position: items 1-23 of the transfer screen
-- (MeisaiID = item; 10 and 11 are gone, 4, 5, 8 and 9 are no longer shown). ShotokuCalcKagenKbn '0' adds the
-- amount on schedule 4 and '1' deducts it; ShotokuCalcShoriKbn '0' retains it, '1' is an outflow of kind
-- ShotokuCalcKbn; RiekiTsumitateShoriKbn '1' posts an increase and '2' a decrease on schedule 5(1). Transfer is
-- on for the screen's presets (items 1-3, 6-7, 12-13) and for the disaster items 22-23 (as the 2021 conversion adds them)
INSERT INTO M_HtsBeppyoAutoTenki2025 (JimushoID, NaibuID, MeisaiID, KomokuName, TenkiKbn, ShotokuCalcName, ShotokuCalcKagenKbn, ShotokuCalcShoriKbn, ShotokuCalcKbn, RiekiTsumitateName, RiekiTsumitateShoriKbn, LastUpdateUserID, LastUpdateTime) VALUES ('0001', 1, 1, '仮払法人税等認定損', 1, '仮払税金認容', '1', '0', NULL, '仮払税金', '2', 'user01', '2025-04-01');
INSERT INTO M_HtsBeppyoAutoTenki2025 (JimushoID, NaibuID, MeisaiID, KomokuName, TenkiKbn, ShotokuCalcName, ShotokuCalcKagenKbn, ShotokuCalcShoriKbn, ShotokuCalcKbn, RiekiTsumitateName, RiekiTsumitateShoriKbn, LastUpdateUserID, LastUpdateTime) VALUES ('0001', 1, 2, '貸倒引当金繰入超過額', 1, '貸倒引当金繰入超過額', '0', '0', NULL, '貸倒引当金繰入超過額', '1', 'user01', '2025-04-01');
INSERT INTO M_HtsBeppyoAutoTenki2025 (JimushoID, NaibuID, MeisaiID, KomokuName, TenkiKbn, ShotokuCalcName, ShotokuCalcKagenKbn, ShotokuCalcShoriKbn, ShotokuCalcKbn, RiekiTsumitateName, RiekiTsumitateShoriKbn, LastUpdateUserID, LastUpdateTime) VALUES ('0001', 1, 3, '返品調整引当金繰入超過額', 1, '返品調整引当金繰入超過額', '0', '0', NULL, '返品調整引当金繰入超過額', '1', 'user01', '2025-04-01');
INSERT INTO M_HtsBeppyoAutoTenki2025 (JimushoID, NaibuID, MeisaiID, KomokuName, TenkiKbn, ShotokuCalcName, ShotokuCalcKagenKbn, ShotokuCalcShoriKbn, ShotokuCalcKbn, RiekiTsumitateName, RiekiTsumitateShoriKbn, LastUpdateUserID, LastUpdateTime) VALUES ('0001', 1, 4, NULL, 0, NULL, '0', '0', NULL, NULL, '1', 'user01', '2025-04-01');
INSERT INTO M_HtsBeppyoAutoTenki2025 (JimushoID, NaibuID, MeisaiID, KomokuName, TenkiKbn, ShotokuCalcName, ShotokuCalcKagenKbn, ShotokuCalcShoriKbn, ShotokuCalcKbn, RiekiTsumitateName, RiekiTsumitateShoriKbn, LastUpdateUserID, LastUpdateTime) VALUES ('0001', 1, 5, NULL, 0, NULL, '0', '0', NULL, NULL, '1', 'user01', '2025-04-01');
INSERT INTO M_HtsBeppyoAutoTenki2025 (JimushoID, NaibuID, MeisaiID, KomokuName, TenkiKbn, ShotokuCalcName, ShotokuCalcKagenKbn, ShotokuCalcShoriKbn, ShotokuCalcKbn, RiekiTsumitateName, RiekiTsumitateShoriKbn, LastUpdateUserID, LastUpdateTime) VALUES ('0001', 1, 6, '繰延資産償却超過額', 1, '繰延資産償却超過額', '0', '0', NULL, '繰延資産償却超過額', '1', 'user01', '2025-04-01');
INSERT INTO M_HtsBeppyoAutoTenki2025 (JimushoID, NaibuID, MeisaiID, KomokuName, TenkiKbn, ShotokuCalcName, ShotokuCalcKagenKbn, ShotokuCalcShoriKbn, ShotokuCalcKbn, RiekiTsumitateName, RiekiTsumitateShoriKbn, LastUpdateUserID, LastUpdateTime) VALUES ('0001', 1, 7, '繰延資産償却超過額認容額', 1, '繰延資産償却超過額認容額', '1', '0', NULL, '繰延資産償却超過額', '2', 'user01', '2025-04-01');
INSERT INTO M_HtsBeppyoAutoTenki2025 (JimushoID, NaibuID, MeisaiID, KomokuName, TenkiKbn, ShotokuCalcName, ShotokuCalcKagenKbn, ShotokuCalcShoriKbn, ShotokuCalcKbn, RiekiTsumitateName, RiekiTsumitateShoriKbn, LastUpdateUserID, LastUpdateTime) VALUES ('0001', 1, 8, NULL, 0, NULL, '0', '0', NULL, NULL, '1', 'user01', '2025-04-01');
INSERT INTO M_HtsBeppyoAutoTenki2025 (JimushoID, NaibuID, MeisaiID, KomokuName, TenkiKbn, ShotokuCalcName, ShotokuCalcKagenKbn, ShotokuCalcShoriKbn, ShotokuCalcKbn, RiekiTsumitateName, RiekiTsumitateShoriKbn, LastUpdateUserID, LastUpdateTime) VALUES ('0001', 1, 9, NULL, 0, NULL, '0', '0', NULL, NULL, '1', 'user01', '2025-04-01');
INSERT INTO M_HtsBeppyoAutoTenki2025 (JimushoID, NaibuID, MeisaiID, KomokuName, TenkiKbn, ShotokuCalcName, ShotokuCalcKagenKbn, ShotokuCalcShoriKbn, ShotokuCalcKbn, RiekiTsumitateName, RiekiTsumitateShoriKbn, LastUpdateUserID, LastUpdateTime) VALUES ('0001', 1, 12, '一括償却資産償却超過額', 1, '一括償却資産損金算入超過', '0', '0', NULL, '一括償却資産損金算入限度超過額', '1', 'user01', '2025-04-01');
INSERT INTO M_HtsBeppyoAutoTenki2025 (JimushoID, NaibuID, MeisaiID, KomokuName, TenkiKbn, ShotokuCalcName, ShotokuCalcKagenKbn, ShotokuCalcShoriKbn, ShotokuCalcKbn, RiekiTsumitateName, RiekiTsumitateShoriKbn, LastUpdateUserID, LastUpdateTime) VALUES ('0001', 1, 13, '一括償却資産償却超過額認容額', 1, '一括償却資産損金算入認容', '1', '0', NULL, '一括償却資産損金算入限度超過額', '2', 'user01', '2025-04-01');
INSERT INTO M_HtsBeppyoAutoTenki2025 (JimushoID, NaibuID, MeisaiID, KomokuName, TenkiKbn, ShotokuCalcName, ShotokuCalcKagenKbn, ShotokuCalcShoriKbn, ShotokuCalcKbn, RiekiTsumitateName, RiekiTsumitateShoriKbn, LastUpdateUserID, LastUpdateTime) VALUES ('0001', 1, 14, '譲渡損益調整資産の損金算入額', 0, '譲渡損益調整資産損金算入', '1', '0', NULL, '譲渡損益調整資産', '2', 'user01', '2025-04-01');
INSERT INTO M_HtsBeppyoAutoTenki2025 (JimushoID, NaibuID, MeisaiID, KomokuName, TenkiKbn, ShotokuCalcName, ShotokuCalcKagenKbn, ShotokuCalcShoriKbn, ShotokuCalcKbn, RiekiTsumitateName, RiekiTsumitateShoriKbn, LastUpdateUserID, LastUpdateTime) VALUES ('0001', 1, 15, '譲渡損益調整資産の益金算入額', 0, '譲渡損益調整資産益金算入', '0', '0', NULL, '譲渡損益調整資産', '1', 'user01', '2025-04-01');
INSERT INTO M_HtsBeppyoAutoTenki2025 (JimushoID, NaibuID, MeisaiID, KomokuName, TenkiKbn, ShotokuCalcName, ShotokuCalcKagenKbn, ShotokuCalcShoriKbn, ShotokuCalcKbn, RiekiTsumitateName, RiekiTsumitateShoriKbn, LastUpdateUserID, LastUpdateTime) VALUES ('0001', 1, 16, '譲渡損益調整資産認容額', 0, '譲渡損益調整資産認容', '1', '0', NULL, '譲渡損益調整資産', '2', 'user01', '2025-04-01');
INSERT INTO M_HtsBeppyoAutoTenki2025 (JimushoID, NaibuID, MeisaiID, KomokuName, TenkiKbn, ShotokuCalcName, ShotokuCalcKagenKbn, ShotokuCalcShoriKbn, ShotokuCalcKbn, RiekiTsumitateName, RiekiTsumitateShoriKbn, LastUpdateUserID, LastUpdateTime) VALUES ('0001', 1, 17, '譲渡損益調整資産否認額', 0, '譲渡損益調整資産否認', '0', '0', NULL, '譲渡損益調整資産', '1', 'user01', '2025-04-01');
INSERT INTO M_HtsBeppyoAutoTenki2025 (JimushoID, NaibuID, MeisaiID, KomokuName, TenkiKbn, ShotokuCalcName, ShotokuCalcKagenKbn, ShotokuCalcShoriKbn, ShotokuCalcKbn, RiekiTsumitateName, RiekiTsumitateShoriKbn, LastUpdateUserID, LastUpdateTime) VALUES ('0001', 1, 18, '社会保険診療報酬損金算入額', 0, '社会保険診療報酬の損金算入額', '1', '1', '※', NULL, NULL, 'user01', '2025-04-01');
INSERT INTO M_HtsBeppyoAutoTenki2025 (JimushoID, NaibuID, MeisaiID, KomokuName, TenkiKbn, ShotokuCalcName, ShotokuCalcKagenKbn, ShotokuCalcShoriKbn, ShotokuCalcKbn, RiekiTsumitateName, RiekiTsumitateShoriKbn, LastUpdateUserID, LastUpdateTime) VALUES ('0001', 1, 19, '肉用牛売却所得特別控除額', 0, '肉用牛売却所得の特別控除額', '1', '1', '※', NULL, NULL, 'user01', '2025-04-01');
INSERT INTO M_HtsBeppyoAutoTenki2025 (JimushoID, NaibuID, MeisaiID, KomokuName, TenkiKbn, ShotokuCalcName, ShotokuCalcKagenKbn, ShotokuCalcShoriKbn, ShotokuCalcKbn, RiekiTsumitateName, RiekiTsumitateShoriKbn, LastUpdateUserID, LastUpdateTime) VALUES ('0001', 1, 20, '控除対象外消費税損金超過', 0, '控除対象外消費税損金算入超過', '0', '0', NULL, '控除対象外消費税', '1', 'user01', '2025-04-01');
INSERT INTO M_HtsBeppyoAutoTenki2025 (JimushoID, NaibuID, MeisaiID, KomokuName, TenkiKbn, ShotokuCalcName, ShotokuCalcKagenKbn, ShotokuCalcShoriKbn, ShotokuCalcKbn, RiekiTsumitateName, RiekiTsumitateShoriKbn, LastUpdateUserID, LastUpdateTime) VALUES ('0001', 1, 21, '控除対象外消費税損金認容', 0, '控除対象外消費税損金算入認容', '1', '0', NULL, '控除対象外消費税', '2', 'user01', '2025-04-01');
INSERT INTO M_HtsBeppyoAutoTenki2025 (JimushoID, NaibuID, MeisaiID, KomokuName, TenkiKbn, ShotokuCalcName, ShotokuCalcKagenKbn, ShotokuCalcShoriKbn, ShotokuCalcKbn, RiekiTsumitateName, RiekiTsumitateShoriKbn, LastUpdateUserID, LastUpdateTime) VALUES ('0001', 1, 22, '災害損失特別勘定取崩不足額', 1, '災害損失特別勘定取崩不足', '0', '0', NULL, '災害損失特別勘定', '1', 'user01', '2025-04-01');
INSERT INTO M_HtsBeppyoAutoTenki2025 (JimushoID, NaibuID, MeisaiID, KomokuName, TenkiKbn, ShotokuCalcName, ShotokuCalcKagenKbn, ShotokuCalcShoriKbn, ShotokuCalcKbn, RiekiTsumitateName, RiekiTsumitateShoriKbn, LastUpdateUserID, LastUpdateTime) VALUES ('0001', 1, 23, '災害損失特別勘定取崩超過額', 1, '災害損失特別勘定取崩超過', '1', '0', NULL, '災害損失特別勘定', '2', 'user01', '2025-04-01');

-- The tree of the return's pages in the office's own order: groups and the pages of each group

INSERT INTO M_HtsTreePageOrder2025 (JimushoID, MeisaiID, ReleaseVersion, DefaultOrder, CustomOrder, DisplayKbn, GroupName, DisplayGroupName, ToolTip, LastUpdateUserID, LastUpdateTime) VALUES ('0001', 1, 2025, 1, 1, 1, 'Hojinzei', '法人税', '法人税の別表', 'user01', '2025-04-01');
INSERT INTO M_HtsTreePageGroup2025 (JimushoID, MeisaiID, GroupName, BeppyoName, TreeBeppyoName, LastUpdateUserID, LastUpdateTime) VALUES ('0001', 1, 'Hojinzei', 'frmHtsB01', '別表一', 'user01', '2025-04-01');
INSERT INTO M_HtsTreePageGroup2025 (JimushoID, MeisaiID, GroupName, BeppyoName, TreeBeppyoName, LastUpdateUserID, LastUpdateTime) VALUES ('0001', 2, 'Hojinzei', 'frmHtsB04', '別表四', 'user01', '2025-04-01');
INSERT INTO M_HtsTreePageGroup2025 (JimushoID, MeisaiID, GroupName, BeppyoName, TreeBeppyoName, LastUpdateUserID, LastUpdateTime) VALUES ('0001', 3, 'Hojinzei', 'frmHtsB05x01', '別表五（一）', 'user01', '2025-04-01');
INSERT INTO M_HtsTreePageOrder2025 (JimushoID, MeisaiID, ReleaseVersion, DefaultOrder, CustomOrder, DisplayKbn, GroupName, DisplayGroupName, ToolTip, LastUpdateUserID, LastUpdateTime) VALUES ('0001', 2, 2025, 2, 2, 1, 'Chihozei', '地方税', '地方税の別表', 'user01', '2025-04-01');
INSERT INTO M_HtsTreePageGroup2025 (JimushoID, MeisaiID, GroupName, BeppyoName, TreeBeppyoName, LastUpdateUserID, LastUpdateTime) VALUES ('0001', 4, 'Chihozei', 'frmHtsC06', '第六号様式', 'user01', '2025-04-01');
INSERT INTO M_HtsTreePageGroup2025 (JimushoID, MeisaiID, GroupName, BeppyoName, TreeBeppyoName, LastUpdateUserID, LastUpdateTime) VALUES ('0001', 5, 'Chihozei', 'frmHtsC20', '第二十号様式', 'user01', '2025-04-01');

-- Fixed guides of the input screens
INSERT INTO M_HtsFixGuideMap2025 (FormID, GuideID, GuideInfo) VALUES ('frmHtsBasicInfo', '1', '申告の基本情報を入力します。');
INSERT INTO M_HtsFixGuideMap2025 (FormID, GuideID, GuideInfo) VALUES ('frmHtsShinkokushoInput', '1', '左のツリーから入力する別表を選びます。');
INSERT INTO M_HtsFixGuideMap2025 (FormID, GuideID, GuideInfo) VALUES ('frmHtsJigyoshoInfoEntry', '1', '事業所ごとの従業者数と月数を入力します。');

-- Prefectures and municipalities of the sample (a municipality names its prefecture by name, as the office
-- screen lists and finds them)
INSERT INTO M_CmmTodofukenCode (TodofukenCode, TodofukenName, LastUpdateUserID, LastUpdateTime) VALUES ('13', '東京都', 'user01', '2025-04-01');
INSERT INTO M_CmmTodofukenCode (TodofukenCode, TodofukenName, LastUpdateUserID, LastUpdateTime) VALUES ('14', '神奈川県', 'user01', '2025-04-01');
INSERT INTO M_CmmTodofukenCode (TodofukenCode, TodofukenName, LastUpdateUserID, LastUpdateTime) VALUES ('27', '大阪府', 'user01', '2025-04-01');
INSERT INTO M_CmmShikuchosonCode (Todofuken, ShikuchosonCode, ShikuchosonName, ShikuchosonKbn, LastUpdateUserID, LastUpdateTime) VALUES ('東京都', '131016', '千代田区', '1', 'user01', '2025-04-01');
INSERT INTO M_CmmShikuchosonCode (Todofuken, ShikuchosonCode, ShikuchosonName, ShikuchosonKbn, LastUpdateUserID, LastUpdateTime) VALUES ('神奈川県', '141003', '横浜市', '0', 'user01', '2025-04-01');
INSERT INTO M_CmmShikuchosonCode (Todofuken, ShikuchosonCode, ShikuchosonName, ShikuchosonKbn, LastUpdateUserID, LastUpdateTime) VALUES ('大阪府', '271004', '大阪市', '0', 'user01', '2025-04-01');

-- Tax offices
INSERT INTO M_CmmZeimusho (Todofuken, ZeimushoCode, ZeimushoName, ZipCode, Address, Tel, LastUpdateUserID, LastUpdateTime) VALUES ('13', '01001', '見本', '100-0003', '東京都千代田区見本町三丁目3番3号', '03-0000-0003', 'user01', '2025-04-01');
INSERT INTO M_CmmZeimusho (Todofuken, ZeimushoCode, ZeimushoName, ZipCode, Address, Tel, LastUpdateUserID, LastUpdateTime) VALUES ('14', '02001', '見本港', '220-0001', '神奈川県横浜市見本区一丁目1番', '045-000-0001', 'user01', '2025-04-01');
INSERT INTO M_CmmTodofukenZeiJimusho (Todofuken, ToriatsukaiShichoCode, ToriatsukaiShichoName, ZipCode, Address, Tel, LastUpdateUserID, LastUpdateTime) VALUES ('13', '1301', '見本都税事務所', '100-0004', '東京都千代田区見本町四丁目4番4号', '03-0000-0004', 'user01', '2025-04-01');

-- Local-tax rates of the office (percent), from 2019/10/01 on
INSERT INTO M_HtsZeiritsuTodofuken (JimushoID, TodofukenCode, TodofukenName, Hojinzeiwari, FromTekiyokikan, LastUpdateUserID, LastUpdateTime) VALUES ('0001', '13', '東京都', 7.0, '2019-10-01', 'user01', '2025-04-01');
INSERT INTO M_HtsZeiritsuShiChoson (JimushoID, ShikuchosonCode, TodofukenName, ShikuchosonName, Hojinzeiwari, Hojinkintowari1, FromTekiyokikan, LastUpdateUserID, LastUpdateTime) VALUES ('0001', '131016', '東京都', '千代田区', 6.0, 50000, '2019-10-01', 'user01', '2025-04-01');
INSERT INTO M_HtsZeiritsuJigyo (JimushoID, TodofukenCode, TodofukenName, Zeiritsu1, Zeiritsu2, Zeiritsu3, FromTekiyokikan, LastUpdateUserID, LastUpdateTime) VALUES ('0001', '13', '東京都', 3.5, 5.3, 7.0, '2019-10-01', 'user01', '2025-04-01');
INSERT INTO M_HtsZeiritsuJigyoGH (JimushoID, TodofukenCode, TodofukenName, Zeiritsu1, Zeiritsu2, Zeiritsu3, FromTekiyokikan, LastUpdateUserID, LastUpdateTime) VALUES ('0001', '13', '東京都', 1.0, 0.4, 0.7, '2019-10-01', 'user01', '2025-04-01');
INSERT INTO M_CmmZeiritsuShiHojin (JimushoID, MeisaiID, TodofukenCode, ShikuchosonCode, TekiyoZigyonendoFrom, TekiyoZigyonendoFromHani, Zeiritsu, LastUpdateUserID, LastUpdateTime) VALUES ('0001', 1, '13', '000000', '2019-10-01', '0', 6.0, 'user01', '2025-04-01');
INSERT INTO M_CmmZeiritsuShiHojin (JimushoID, MeisaiID, TodofukenCode, ShikuchosonCode, TekiyoZigyonendoFrom, TekiyoZigyonendoFromHani, Zeiritsu, LastUpdateUserID, LastUpdateTime) VALUES ('0001', 2, '13', '131016', '2019-10-01', '0', 6.0, 'user01', '2025-04-01');
INSERT INTO M_CmmZeiritsuShiKinto (JimushoID, MeisaiID, TodofukenCode, ShikuchosonCode, TokubetsukuKbn, TekiyoZigyonendoFrom, TekiyoZigyonendoFromHani, Zeiritsu, LastUpdateUserID, LastUpdateTime) VALUES ('0001', 1, '13', '131016', '1', '2019-10-01', '0', 50000, 'user01', '2025-04-01');
INSERT INTO M_CmmZeiritsuKenHojin (JimushoID, MeisaiID, TodofukenCode, ShikuchosonCode, TekiyoZigyonendoFrom, TekiyoZigyonendoFromHani, Zeiritsu, LastUpdateUserID, LastUpdateTime) VALUES ('0001', 1, '13', '000000', '2019-10-01', '0', 1.0, 'user01', '2025-04-01');
INSERT INTO M_CmmZeiritsuKenKinto (JimushoID, MeisaiID, TodofukenCode, ShikuchosonCode, TekiyoZigyonendoFrom, TekiyoZigyonendoFromHani, Zeiritsu, LastUpdateUserID, LastUpdateTime) VALUES ('0001', 1, '13', '000000', '2019-10-01', '0', 20000, 'user01', '2025-04-01');
INSERT INTO M_CmmZeiritsuTokubetsukuKinto (JimushoID, MeisaiID, TodofukenCode, ShikuchosonCode, TokubetsukuKbn, TekiyoZigyonendoFrom, TekiyoZigyonendoFromHani, Zeiritsu, LastUpdateUserID, LastUpdateTime) VALUES ('0001', 1, '13', '131016', '1', '2019-10-01', '0', 70000, 'user01', '2025-04-01');
INSERT INTO M_CmmZeiritsuGaikei (JimushoID, MeisaiID, TodofukenCode, ShikuchosonCode, TekiyoZigyonendoFrom, TekiyoZigyonendoFromHani, Zeiritsu, LastUpdateUserID, LastUpdateTime) VALUES ('0001', 1, '13', '000000', '2022-04-01', '0', 1.18, 'user01', '2025-04-01');
INSERT INTO M_CmmZeiritsuGaikeiGai (JimushoID, MeisaiID, TodofukenCode, ShikuchosonCode, TekiyoZigyonendoFrom, TekiyoZigyonendoFromHani, Zeiritsu, LastUpdateUserID, LastUpdateTime) VALUES ('0001', 1, '13', '000000', '2019-10-01', '0', 7.0, 'user01', '2025-04-01');

-- Message texts by the IDs the screens and logic name (MessageLevel: 0 information, 2 confirm, 3 warning, 4 error;
-- %Name% is replaced by the text the caller gives for the parameter Name)
INSERT INTO M_FwkMessageInfo (MessageID, MessageLevel, MessageContents) VALUES ('Cmm_Err_NoExcelInstall', 4, 'Excelがインストールされていません。');
INSERT INTO M_FwkMessageInfo (MessageID, MessageLevel, MessageContents) VALUES ('Cmm_Err_NotExistsFilePath', 4, '指定したファイルがありません。');
INSERT INTO M_FwkMessageInfo (MessageID, MessageLevel, MessageContents) VALUES ('Cmm_Err_NotExistsImportSheet', 4, '取込むシートがありません。');
INSERT INTO M_FwkMessageInfo (MessageID, MessageLevel, MessageContents) VALUES ('Cmm_Err_NotSelectImportFile', 4, '取込むファイルを選択してください。');
INSERT INTO M_FwkMessageInfo (MessageID, MessageLevel, MessageContents) VALUES ('Exclusion_Err_Komonsaki', 4, 'この顧問先は他の端末で処理中です。');
INSERT INTO M_FwkMessageInfo (MessageID, MessageLevel, MessageContents) VALUES ('Exclusion_Err_Submenu', 4, 'この処理は他の端末で実行中です。');
INSERT INTO M_FwkMessageInfo (MessageID, MessageLevel, MessageContents) VALUES ('HTS_Err_SeireiCityName', 4, '入力内容に誤りがあります。');
INSERT INTO M_FwkMessageInfo (MessageID, MessageLevel, MessageContents) VALUES ('Hts_Con_C06Zero', 2, '処理を続けます。よろしいですか？');
INSERT INTO M_FwkMessageInfo (MessageID, MessageLevel, MessageContents) VALUES ('Hts_Con_C20Zero', 2, '処理を続けます。よろしいですか？');
INSERT INTO M_FwkMessageInfo (MessageID, MessageLevel, MessageContents) VALUES ('Hts_Con_ChihoKampuOver', 2, '処理を続けます。よろしいですか？');
INSERT INTO M_FwkMessageInfo (MessageID, MessageLevel, MessageContents) VALUES ('Hts_Con_ChokaKoseigaku4', 2, '処理を続けます。よろしいですか？');
INSERT INTO M_FwkMessageInfo (MessageID, MessageLevel, MessageContents) VALUES ('Hts_Con_Gyoseiku1', 2, '処理を続けます。よろしいですか？');
INSERT INTO M_FwkMessageInfo (MessageID, MessageLevel, MessageContents) VALUES ('Hts_Con_Gyoseiku2', 2, '処理を続けます。よろしいですか？');
INSERT INTO M_FwkMessageInfo (MessageID, MessageLevel, MessageContents) VALUES ('Hts_Con_GyoshuNumber', 2, '処理を続けます。よろしいですか？');
INSERT INTO M_FwkMessageInfo (MessageID, MessageLevel, MessageContents) VALUES ('Hts_Con_Kessonkin', 2, '処理を続けます。よろしいですか？');
INSERT INTO M_FwkMessageInfo (MessageID, MessageLevel, MessageContents) VALUES ('Hts_Con_KokuzeiInyo', 2, '処理を続けます。よろしいですか？');
INSERT INTO M_FwkMessageInfo (MessageID, MessageLevel, MessageContents) VALUES ('Hts_Con_PageDellInfo', 2, 'このページを削除します。よろしいですか？');
INSERT INTO M_FwkMessageInfo (MessageID, MessageLevel, MessageContents) VALUES ('Hts_Con_Save', 2, '処理を続けます。よろしいですか？');
INSERT INTO M_FwkMessageInfo (MessageID, MessageLevel, MessageContents) VALUES ('Hts_Con_Save2', 2, '処理を続けます。よろしいですか？');
INSERT INTO M_FwkMessageInfo (MessageID, MessageLevel, MessageContents) VALUES ('Hts_Con_ShichosonChoice', 2, '処理を続けます。よろしいですか？');
INSERT INTO M_FwkMessageInfo (MessageID, MessageLevel, MessageContents) VALUES ('Hts_Con_ShogakuShisan', 2, '処理を続けます。よろしいですか？');
INSERT INTO M_FwkMessageInfo (MessageID, MessageLevel, MessageContents) VALUES ('Hts_Con_SihonjoyoKinZaiInyo', 2, '処理を続けます。よろしいですか？');
INSERT INTO M_FwkMessageInfo (MessageID, MessageLevel, MessageContents) VALUES ('Hts_Con_TodofukenChoice', 2, '処理を続けます。よろしいですか？');
INSERT INTO M_FwkMessageInfo (MessageID, MessageLevel, MessageContents) VALUES ('Hts_Con_TsukisuJugyoshaCheck', 2, '処理を続けます。よろしいですか？');
INSERT INTO M_FwkMessageInfo (MessageID, MessageLevel, MessageContents) VALUES ('Hts_Con_Y20x03Zero', 2, '処理を続けます。よろしいですか？');
INSERT INTO M_FwkMessageInfo (MessageID, MessageLevel, MessageContents) VALUES ('Hts_Con_YoteiDofukenZero', 2, '処理を続けます。よろしいですか？');
INSERT INTO M_FwkMessageInfo (MessageID, MessageLevel, MessageContents) VALUES ('Hts_Con_Zeiritsu', 2, '処理を続けます。よろしいですか？');
INSERT INTO M_FwkMessageInfo (MessageID, MessageLevel, MessageContents) VALUES ('Hts_Con_ZeiritsuChange', 2, '税率が変更されています。変更後の税率を引用しますか？');
INSERT INTO M_FwkMessageInfo (MessageID, MessageLevel, MessageContents) VALUES ('Hts_Con_ZeiritsuCheck', 2, '%BeppyoName%の税率を確認してください。よろしいですか？');
INSERT INTO M_FwkMessageInfo (MessageID, MessageLevel, MessageContents) VALUES ('Hts_Con_ZeiritsuInyo', 2, '処理を続けます。よろしいですか？');
INSERT INTO M_FwkMessageInfo (MessageID, MessageLevel, MessageContents) VALUES ('Hts_Err_BakeUp', 4, '入力内容に誤りがあります。');
INSERT INTO M_FwkMessageInfo (MessageID, MessageLevel, MessageContents) VALUES ('Hts_Err_Date', 4, '日付が正しくありません。');
INSERT INTO M_FwkMessageInfo (MessageID, MessageLevel, MessageContents) VALUES ('Hts_Err_GskHani', 4, '入力内容に誤りがあります。');
INSERT INTO M_FwkMessageInfo (MessageID, MessageLevel, MessageContents) VALUES ('Hts_Err_Hani', 4, '入力内容に誤りがあります。');
INSERT INTO M_FwkMessageInfo (MessageID, MessageLevel, MessageContents) VALUES ('Hts_Err_JigyoshoInfo', 4, '事業所情報に誤りがあります。');
INSERT INTO M_FwkMessageInfo (MessageID, MessageLevel, MessageContents) VALUES ('Hts_Err_JisshiDate', 4, '入力内容に誤りがあります。');
INSERT INTO M_FwkMessageInfo (MessageID, MessageLevel, MessageContents) VALUES ('Hts_Err_KeiyakuRange', 4, '入力内容に誤りがあります。');
INSERT INTO M_FwkMessageInfo (MessageID, MessageLevel, MessageContents) VALUES ('Hts_Err_MonthRangeErr', 4, '月数が範囲外です。');
INSERT INTO M_FwkMessageInfo (MessageID, MessageLevel, MessageContents) VALUES ('Hts_Err_NextHonshaErr', 4, '本店は一つだけ登録できます。');
INSERT INTO M_FwkMessageInfo (MessageID, MessageLevel, MessageContents) VALUES ('Hts_Err_NokigenInput', 4, '入力内容に誤りがあります。');
INSERT INTO M_FwkMessageInfo (MessageID, MessageLevel, MessageContents) VALUES ('Hts_Err_NotSelectData', 4, 'データが選択されていません。');
INSERT INTO M_FwkMessageInfo (MessageID, MessageLevel, MessageContents) VALUES ('Hts_Err_NotSelectReport', 4, '帳票が選択されていません。');
INSERT INTO M_FwkMessageInfo (MessageID, MessageLevel, MessageContents) VALUES ('Hts_Err_PageAdd', 4, 'これ以上ページを追加できません。');
INSERT INTO M_FwkMessageInfo (MessageID, MessageLevel, MessageContents) VALUES ('Hts_Err_PageDell', 4, 'このページは削除できません。');
INSERT INTO M_FwkMessageInfo (MessageID, MessageLevel, MessageContents) VALUES ('Hts_Err_Quotation', 4, '入力内容に誤りがあります。');
INSERT INTO M_FwkMessageInfo (MessageID, MessageLevel, MessageContents) VALUES ('Hts_Err_ShichosonErr', 4, '市町村が正しくありません。');
INSERT INTO M_FwkMessageInfo (MessageID, MessageLevel, MessageContents) VALUES ('Hts_Err_ShinkokushoInputRunning', 4, '申告書入力を実行中のため処理できません。');
INSERT INTO M_FwkMessageInfo (MessageID, MessageLevel, MessageContents) VALUES ('Hts_Err_TodofukenErr', 4, '都道府県が正しくありません。');
INSERT INTO M_FwkMessageInfo (MessageID, MessageLevel, MessageContents) VALUES ('Hts_Err_TopHonshaErr', 4, '本店は先頭に登録してください。');
INSERT INTO M_FwkMessageInfo (MessageID, MessageLevel, MessageContents) VALUES ('Hts_Err_ZeiritsuInyoErr', 4, '入力内容に誤りがあります。');
INSERT INTO M_FwkMessageInfo (MessageID, MessageLevel, MessageContents) VALUES ('Hts_Inf_Chukanshinkoku_Check1', 0, '処理を行いました。');
INSERT INTO M_FwkMessageInfo (MessageID, MessageLevel, MessageContents) VALUES ('Hts_Inf_Chukanshinkoku_Check2', 0, '処理を行いました。');
INSERT INTO M_FwkMessageInfo (MessageID, MessageLevel, MessageContents) VALUES ('Hts_Inf_Convert', 2, '前のバージョンのデータを変換しました。');
INSERT INTO M_FwkMessageInfo (MessageID, MessageLevel, MessageContents) VALUES ('Hts_Inf_DenTeishutsusaki', 0, '処理を行いました。');
INSERT INTO M_FwkMessageInfo (MessageID, MessageLevel, MessageContents) VALUES ('Hts_Inf_FukinitsuKazei', 0, '処理を行いました。');
INSERT INTO M_FwkMessageInfo (MessageID, MessageLevel, MessageContents) VALUES ('Hts_Inf_Gaikei20250401', 0, '処理を行いました。');
INSERT INTO M_FwkMessageInfo (MessageID, MessageLevel, MessageContents) VALUES ('Hts_Inf_InyoEnd', 0, '引用が終了しました。');
INSERT INTO M_FwkMessageInfo (MessageID, MessageLevel, MessageContents) VALUES ('Hts_Inf_InyoFinished', 0, '引用は完了しています。');
INSERT INTO M_FwkMessageInfo (MessageID, MessageLevel, MessageContents) VALUES ('Hts_Inf_InyoFinished2', 0, '処理を行いました。');
INSERT INTO M_FwkMessageInfo (MessageID, MessageLevel, MessageContents) VALUES ('Hts_Inf_JigyoshoInfo', 0, '事業所情報を登録してください。');
INSERT INTO M_FwkMessageInfo (MessageID, MessageLevel, MessageContents) VALUES ('Hts_Inf_Lease', 0, '処理を行いました。');
INSERT INTO M_FwkMessageInfo (MessageID, MessageLevel, MessageContents) VALUES ('Hts_Inf_ShzInyo', 0, '処理を行いました。');
INSERT INTO M_FwkMessageInfo (MessageID, MessageLevel, MessageContents) VALUES ('Hts_Inf_ZeiritsuChange', 0, '税率が変更されました。');
INSERT INTO M_FwkMessageInfo (MessageID, MessageLevel, MessageContents) VALUES ('Hts_Msg_ChukanToKakutei', 0, '中間申告のデータを確定申告に移行します。よろしいですか？');
INSERT INTO M_FwkMessageInfo (MessageID, MessageLevel, MessageContents) VALUES ('Hts_Msg_ImportErrorSheets', 0, '取込めなかったシートがあります。');
INSERT INTO M_FwkMessageInfo (MessageID, MessageLevel, MessageContents) VALUES ('Hts_Msg_KakuteiToShusei', 0, '確定申告のデータを修正申告に複写します。よろしいですか？');
INSERT INTO M_FwkMessageInfo (MessageID, MessageLevel, MessageContents) VALUES ('Hts_Msg_StartImport', 0, '取込みを開始します。よろしいですか？');
INSERT INTO M_FwkMessageInfo (MessageID, MessageLevel, MessageContents) VALUES ('Hts_Msg_TekiyoGakuCheck', 0, '処理を行いました。');
INSERT INTO M_FwkMessageInfo (MessageID, MessageLevel, MessageContents) VALUES ('Hts_Wrn_TodofukenShichosonNameChange', 3, '確認が必要な項目があります。');
INSERT INTO M_FwkMessageInfo (MessageID, MessageLevel, MessageContents) VALUES ('Hts_Wrn_WordProcessorInputRunning', 3, 'ワープロ入力を実行中です。');
INSERT INTO M_FwkMessageInfo (MessageID, MessageLevel, MessageContents) VALUES ('ID_Con_JigyoNendoFuicchi', 2, '処理を続けます。よろしいですか？');
INSERT INTO M_FwkMessageInfo (MessageID, MessageLevel, MessageContents) VALUES ('ID_Con_KomonsakiSelect', 2, '処理を続けます。よろしいですか？');
INSERT INTO M_FwkMessageInfo (MessageID, MessageLevel, MessageContents) VALUES ('ID_ERR_DATE', 4, '日付が正しくありません。');
INSERT INTO M_FwkMessageInfo (MessageID, MessageLevel, MessageContents) VALUES ('ID_ERR_KomonsakiHenko', 4, '入力内容に誤りがあります。');
INSERT INTO M_FwkMessageInfo (MessageID, MessageLevel, MessageContents) VALUES ('ID_ERR_YomikomiNG', 4, '入力内容に誤りがあります。');
INSERT INTO M_FwkMessageInfo (MessageID, MessageLevel, MessageContents) VALUES ('ID_Err_NotPrintData', 4, '印刷するデータがありません。');
INSERT INTO M_FwkMessageInfo (MessageID, MessageLevel, MessageContents) VALUES ('ID_Msg_InyoEnd', 0, '引用が終了しました。');
INSERT INTO M_FwkMessageInfo (MessageID, MessageLevel, MessageContents) VALUES ('ID_Msg_ShoriEnd', 0, '処理が終了しました。');
INSERT INTO M_FwkMessageInfo (MessageID, MessageLevel, MessageContents) VALUES ('MsgShuseishinkokuHenko', 0, '修正申告に変更します。よろしいですか？');
INSERT INTO M_FwkMessageInfo (MessageID, MessageLevel, MessageContents) VALUES ('Zai_Err_DifferenceJigyoNendo', 4, '入力内容に誤りがあります。');

-- ---------------------------------------------------------------------------------------------------
-- The suite's other programs (stand-ins in stubs/) for the sample client: financial accounting (Zai),
-- consumption tax (Shz) and depreciation (Gsk) hold the client in the same fiscal year.
-- ---------------------------------------------------------------------------------------------------
INSERT INTO M_CmmKomonsakiShoriKbn (JimushoID, NaibuID, SubSystemID, DataVersion, subsystemUseFlg, FromJigyoNendo, ToJigyoNendo, LastUpdateUserID, LastUpdateTime)
VALUES ('0001', 1, 'Zai', 2025, 1, '2025-04-01', '2026-03-31', 'user01', '2025-04-01');
INSERT INTO M_CmmKomonsakiShoriKbn (JimushoID, NaibuID, SubSystemID, DataVersion, subsystemUseFlg, FromJigyoNendo, ToJigyoNendo, LastUpdateUserID, LastUpdateTime)
VALUES ('0001', 1, 'Shz', 2025, 1, '2025-04-01', '2026-03-31', 'user01', '2025-04-01');
INSERT INTO M_CmmKomonsakiShoriKbn (JimushoID, NaibuID, SubSystemID, DataVersion, subsystemUseFlg, FromJigyoNendo, ToJigyoNendo, LastUpdateUserID, LastUpdateTime)
VALUES ('0001', 1, 'Gsk', 2025, 1, '2025-04-01', '2026-03-31', 'user01', '2025-04-01');

-- Financial accounting: the client's accounts (TaishakuKbn 0 debit side, 1 credit side; SonekiKbn 1 profit and loss)
INSERT INTO M_ZaiKamoku (JimushoID, NaibuID, KamokuCode, KamokuHyojiName, NaibuCode, ShukeiCode, SeifuKbn, TaishakuKbn, SonekiKbn, LastUpdateUserID, LastUpdateTime) VALUES ('0001', 1, 111, '現金預金', '111', 1001, '正', 0, 0, 'user01', '2025-04-01');
INSERT INTO M_ZaiKamoku (JimushoID, NaibuID, KamokuCode, KamokuHyojiName, NaibuCode, ShukeiCode, SeifuKbn, TaishakuKbn, SonekiKbn, LastUpdateUserID, LastUpdateTime) VALUES ('0001', 1, 132, '売掛金', '132', 1004, '正', 0, 0, 'user01', '2025-04-01');
INSERT INTO M_ZaiKamoku (JimushoID, NaibuID, KamokuCode, KamokuHyojiName, NaibuCode, ShukeiCode, SeifuKbn, TaishakuKbn, SonekiKbn, LastUpdateUserID, LastUpdateTime) VALUES ('0001', 1, 136, '短期貸付金', '136', 1008, '正', 0, 0, 'user01', '2025-04-01');
INSERT INTO M_ZaiKamoku (JimushoID, NaibuID, KamokuCode, KamokuHyojiName, NaibuCode, ShukeiCode, SeifuKbn, TaishakuKbn, SonekiKbn, LastUpdateUserID, LastUpdateTime) VALUES ('0001', 1, 211, '建物', '211', 1101, '正', 0, 0, 'user01', '2025-04-01');
INSERT INTO M_ZaiKamoku (JimushoID, NaibuID, KamokuCode, KamokuHyojiName, NaibuCode, ShukeiCode, SeifuKbn, TaishakuKbn, SonekiKbn, LastUpdateUserID, LastUpdateTime) VALUES ('0001', 1, 311, '買掛金', '311', 2001, '正', 1, 0, 'user01', '2025-04-01');
INSERT INTO M_ZaiKamoku (JimushoID, NaibuID, KamokuCode, KamokuHyojiName, NaibuCode, ShukeiCode, SeifuKbn, TaishakuKbn, SonekiKbn, LastUpdateUserID, LastUpdateTime) VALUES ('0001', 1, 341, '未払法人税等', '341', 2010, '正', 1, 0, 'user01', '2025-04-01');
INSERT INTO M_ZaiKamoku (JimushoID, NaibuID, KamokuCode, KamokuHyojiName, NaibuCode, ShukeiCode, SeifuKbn, TaishakuKbn, SonekiKbn, LastUpdateUserID, LastUpdateTime) VALUES ('0001', 1, 521, '資本金', '521', 3001, '正', 1, 0, 'user01', '2025-04-01');
INSERT INTO M_ZaiKamoku (JimushoID, NaibuID, KamokuCode, KamokuHyojiName, NaibuCode, ShukeiCode, SeifuKbn, TaishakuKbn, SonekiKbn, LastUpdateUserID, LastUpdateTime) VALUES ('0001', 1, 523, '資本準備金', '523', 3002, '正', 1, 0, 'user01', '2025-04-01');
INSERT INTO M_ZaiKamoku (JimushoID, NaibuID, KamokuCode, KamokuHyojiName, NaibuCode, ShukeiCode, SeifuKbn, TaishakuKbn, SonekiKbn, LastUpdateUserID, LastUpdateTime) VALUES ('0001', 1, 531, '繰越利益剰余金', '531', 3010, '正', 1, 0, 'user01', '2025-04-01');
INSERT INTO M_ZaiKamoku (JimushoID, NaibuID, KamokuCode, KamokuHyojiName, NaibuCode, ShukeiCode, SeifuKbn, TaishakuKbn, SonekiKbn, LastUpdateUserID, LastUpdateTime) VALUES ('0001', 1, 611, '売上高', '611', 4005, '正', 1, 1, 'user01', '2025-04-01');
INSERT INTO M_ZaiKamoku (JimushoID, NaibuID, KamokuCode, KamokuHyojiName, NaibuCode, ShukeiCode, SeifuKbn, TaishakuKbn, SonekiKbn, LastUpdateUserID, LastUpdateTime) VALUES ('0001', 1, 612, '売上値引戻り高', '612', 4006, '負', 0, 1, 'user01', '2025-04-01');
INSERT INTO M_ZaiKamoku (JimushoID, NaibuID, KamokuCode, KamokuHyojiName, NaibuCode, ShukeiCode, SeifuKbn, TaishakuKbn, SonekiKbn, LastUpdateUserID, LastUpdateTime) VALUES ('0001', 1, 621, '仕入高', '621', 4101, '正', 0, 1, 'user01', '2025-04-01');
INSERT INTO M_ZaiKamoku (JimushoID, NaibuID, KamokuCode, KamokuHyojiName, NaibuCode, ShukeiCode, SeifuKbn, TaishakuKbn, SonekiKbn, LastUpdateUserID, LastUpdateTime) VALUES ('0001', 1, 721, '給料手当', '721', 4201, '正', 0, 1, 'user01', '2025-04-01');
INSERT INTO M_ZaiKamoku (JimushoID, NaibuID, KamokuCode, KamokuHyojiName, NaibuCode, ShukeiCode, SeifuKbn, TaishakuKbn, SonekiKbn, LastUpdateUserID, LastUpdateTime) VALUES ('0001', 1, 730, '減価償却費', '730', 4201, '正', 0, 1, 'user01', '2025-04-01');
INSERT INTO M_ZaiKamoku (JimushoID, NaibuID, KamokuCode, KamokuHyojiName, NaibuCode, ShukeiCode, SeifuKbn, TaishakuKbn, SonekiKbn, LastUpdateUserID, LastUpdateTime) VALUES ('0001', 1, 736, '貸倒引当金繰入額', '736', 4201, '正', 0, 1, 'user01', '2025-04-01');
INSERT INTO M_ZaiKamoku (JimushoID, NaibuID, KamokuCode, KamokuHyojiName, NaibuCode, ShukeiCode, SeifuKbn, TaishakuKbn, SonekiKbn, LastUpdateUserID, LastUpdateTime) VALUES ('0001', 1, 747, '交際費', '747', 4201, '正', 0, 1, 'user01', '2025-04-01');
INSERT INTO M_ZaiKamoku (JimushoID, NaibuID, KamokuCode, KamokuHyojiName, NaibuCode, ShukeiCode, SeifuKbn, TaishakuKbn, SonekiKbn, LastUpdateUserID, LastUpdateTime) VALUES ('0001', 1, 920, '法人税、住民税及び事業税', '920', 4901, '正', 0, 1, 'user01', '2025-04-01');

-- Financial accounting: monthly totals; the balance-sheet accounts' opening balances stand in the month
-- before the fiscal year, the profit-and-loss accounts are booked quarterly
INSERT INTO T_ZaiGetsujiZandaka (JimushoID, NaibuID, KamokuCode, Tsuki, KarikataKingaku, KashikataKingaku) VALUES ('0001', 1, 111, '2025-03-01', 18000000, 0);
INSERT INTO T_ZaiGetsujiZandaka (JimushoID, NaibuID, KamokuCode, Tsuki, KarikataKingaku, KashikataKingaku) VALUES ('0001', 1, 132, '2025-03-01', 9500000, 0);
INSERT INTO T_ZaiGetsujiZandaka (JimushoID, NaibuID, KamokuCode, Tsuki, KarikataKingaku, KashikataKingaku) VALUES ('0001', 1, 136, '2025-03-01', 2000000, 0);
INSERT INTO T_ZaiGetsujiZandaka (JimushoID, NaibuID, KamokuCode, Tsuki, KarikataKingaku, KashikataKingaku) VALUES ('0001', 1, 211, '2025-03-01', 25800000, 0);
INSERT INTO T_ZaiGetsujiZandaka (JimushoID, NaibuID, KamokuCode, Tsuki, KarikataKingaku, KashikataKingaku) VALUES ('0001', 1, 311, '2025-03-01', 0, 6500000);
INSERT INTO T_ZaiGetsujiZandaka (JimushoID, NaibuID, KamokuCode, Tsuki, KarikataKingaku, KashikataKingaku) VALUES ('0001', 1, 341, '2025-03-01', 0, 1800000);
INSERT INTO T_ZaiGetsujiZandaka (JimushoID, NaibuID, KamokuCode, Tsuki, KarikataKingaku, KashikataKingaku) VALUES ('0001', 1, 521, '2025-03-01', 0, 10000000);
INSERT INTO T_ZaiGetsujiZandaka (JimushoID, NaibuID, KamokuCode, Tsuki, KarikataKingaku, KashikataKingaku) VALUES ('0001', 1, 523, '2025-03-01', 0, 5000000);
INSERT INTO T_ZaiGetsujiZandaka (JimushoID, NaibuID, KamokuCode, Tsuki, KarikataKingaku, KashikataKingaku) VALUES ('0001', 1, 531, '2025-03-01', 0, 31200000);
INSERT INTO T_ZaiGetsujiZandaka (JimushoID, NaibuID, KamokuCode, Tsuki, KarikataKingaku, KashikataKingaku) VALUES ('0001', 1, 132, '2025-09-01', 31000000, 29500000);
INSERT INTO T_ZaiGetsujiZandaka (JimushoID, NaibuID, KamokuCode, Tsuki, KarikataKingaku, KashikataKingaku) VALUES ('0001', 1, 132, '2026-03-01', 32000000, 31200000);
INSERT INTO T_ZaiGetsujiZandaka (JimushoID, NaibuID, KamokuCode, Tsuki, KarikataKingaku, KashikataKingaku) VALUES ('0001', 1, 341, '2025-05-01', 1800000, 0);
INSERT INTO T_ZaiGetsujiZandaka (JimushoID, NaibuID, KamokuCode, Tsuki, KarikataKingaku, KashikataKingaku) VALUES ('0001', 1, 341, '2026-03-01', 0, 2300000);
INSERT INTO T_ZaiGetsujiZandaka (JimushoID, NaibuID, KamokuCode, Tsuki, KarikataKingaku, KashikataKingaku) VALUES ('0001', 1, 611, '2025-06-01', 0, 29000000);
INSERT INTO T_ZaiGetsujiZandaka (JimushoID, NaibuID, KamokuCode, Tsuki, KarikataKingaku, KashikataKingaku) VALUES ('0001', 1, 611, '2025-09-01', 0, 31000000);
INSERT INTO T_ZaiGetsujiZandaka (JimushoID, NaibuID, KamokuCode, Tsuki, KarikataKingaku, KashikataKingaku) VALUES ('0001', 1, 611, '2025-12-01', 0, 30000000);
INSERT INTO T_ZaiGetsujiZandaka (JimushoID, NaibuID, KamokuCode, Tsuki, KarikataKingaku, KashikataKingaku) VALUES ('0001', 1, 611, '2026-03-01', 0, 32000000);
INSERT INTO T_ZaiGetsujiZandaka (JimushoID, NaibuID, KamokuCode, Tsuki, KarikataKingaku, KashikataKingaku) VALUES ('0001', 1, 612, '2025-12-01', 1200000, 0);
INSERT INTO T_ZaiGetsujiZandaka (JimushoID, NaibuID, KamokuCode, Tsuki, KarikataKingaku, KashikataKingaku) VALUES ('0001', 1, 621, '2025-06-01', 17000000, 0);
INSERT INTO T_ZaiGetsujiZandaka (JimushoID, NaibuID, KamokuCode, Tsuki, KarikataKingaku, KashikataKingaku) VALUES ('0001', 1, 621, '2025-09-01', 18500000, 0);
INSERT INTO T_ZaiGetsujiZandaka (JimushoID, NaibuID, KamokuCode, Tsuki, KarikataKingaku, KashikataKingaku) VALUES ('0001', 1, 621, '2025-12-01', 18000000, 0);
INSERT INTO T_ZaiGetsujiZandaka (JimushoID, NaibuID, KamokuCode, Tsuki, KarikataKingaku, KashikataKingaku) VALUES ('0001', 1, 621, '2026-03-01', 19500000, 0);
INSERT INTO T_ZaiGetsujiZandaka (JimushoID, NaibuID, KamokuCode, Tsuki, KarikataKingaku, KashikataKingaku) VALUES ('0001', 1, 721, '2025-06-01', 6000000, 0);
INSERT INTO T_ZaiGetsujiZandaka (JimushoID, NaibuID, KamokuCode, Tsuki, KarikataKingaku, KashikataKingaku) VALUES ('0001', 1, 721, '2025-09-01', 6000000, 0);
INSERT INTO T_ZaiGetsujiZandaka (JimushoID, NaibuID, KamokuCode, Tsuki, KarikataKingaku, KashikataKingaku) VALUES ('0001', 1, 721, '2025-12-01', 7500000, 0);
INSERT INTO T_ZaiGetsujiZandaka (JimushoID, NaibuID, KamokuCode, Tsuki, KarikataKingaku, KashikataKingaku) VALUES ('0001', 1, 721, '2026-03-01', 6000000, 0);
INSERT INTO T_ZaiGetsujiZandaka (JimushoID, NaibuID, KamokuCode, Tsuki, KarikataKingaku, KashikataKingaku) VALUES ('0001', 1, 730, '2026-03-01', 1450000, 0);
INSERT INTO T_ZaiGetsujiZandaka (JimushoID, NaibuID, KamokuCode, Tsuki, KarikataKingaku, KashikataKingaku) VALUES ('0001', 1, 211, '2026-03-01', 0, 650000);
INSERT INTO T_ZaiGetsujiZandaka (JimushoID, NaibuID, KamokuCode, Tsuki, KarikataKingaku, KashikataKingaku) VALUES ('0001', 1, 736, '2026-03-01', 180000, 0);
INSERT INTO T_ZaiGetsujiZandaka (JimushoID, NaibuID, KamokuCode, Tsuki, KarikataKingaku, KashikataKingaku) VALUES ('0001', 1, 747, '2025-09-01', 620000, 0);
INSERT INTO T_ZaiGetsujiZandaka (JimushoID, NaibuID, KamokuCode, Tsuki, KarikataKingaku, KashikataKingaku) VALUES ('0001', 1, 747, '2026-03-01', 780000, 0);
INSERT INTO T_ZaiGetsujiZandaka (JimushoID, NaibuID, KamokuCode, Tsuki, KarikataKingaku, KashikataKingaku) VALUES ('0001', 1, 920, '2026-03-01', 2300000, 0);

-- Consumption tax: the sample client's taxable period (the fiscal year)
INSERT INTO T_ShzKazeiKikan (JimushoID, NaibuID, FromKazeiKikan, ToKazeiKikan, KazeiHyojunGaku78, KazeiHyojunGaku624, KojoTaishoShiireZeigaku, ChukanNofuZeigaku, ChukanNofuJotoWarigaku, LastUpdateUserID, LastUpdateTime)
VALUES ('0001', 1, '2025-04-01', '2026-03-31', 118400500, 2000300, 6240000, 1500000, 423000, 'user01', '2025-04-01');

-- Depreciation: the sample client's asset ledger as the fiscal year 2025 opens, with the depreciation booked in it
INSERT INTO M_GskShisan (JimushoID, NaibuID, FromJigyoNendo, ShisanNo, Beppyo, ShisanShuruiName, KozoName, SaimokuName, ShutokuDate, KyoyoDate, ShutokuGaku, TaiyoNensu, KikanTsukisu, ShokyakuRitsu, HoshoRitsu, KaiteiShokyakuRitsu, KaiteiShutokuGaku, ZankaHoshoGaku, KishuBokaGaku, TokiShokyakuGaku, ZenkiKurikoshiChokaGaku) VALUES ('0001', 1, '2025-04-01', 1, '16x1', '建物', '鉄筋コンクリート造', '事務所用', '2018-04-10', '2018-04-10', 30000000, 50, NULL, 0.02, NULL, NULL, NULL, NULL, 25800000, 650000, 120000);
INSERT INTO M_GskShisan (JimushoID, NaibuID, FromJigyoNendo, ShisanNo, Beppyo, ShisanShuruiName, KozoName, SaimokuName, ShutokuDate, KyoyoDate, ShutokuGaku, TaiyoNensu, KikanTsukisu, ShokyakuRitsu, HoshoRitsu, KaiteiShokyakuRitsu, KaiteiShutokuGaku, ZankaHoshoGaku, KishuBokaGaku, TokiShokyakuGaku, ZenkiKurikoshiChokaGaku) VALUES ('0001', 1, '2025-04-01', 2, '16x2', '器具及び備品', '事務機器', 'サーバー', '2024-10-01', '2024-10-01', 1200000, 5, NULL, 0.4, 0.108, 0.5, NULL, NULL, 960000, 380000, 10000);
INSERT INTO M_GskShisan (JimushoID, NaibuID, FromJigyoNendo, ShisanNo, Beppyo, ShisanShuruiName, KozoName, SaimokuName, ShutokuDate, KyoyoDate, ShutokuGaku, TaiyoNensu, KikanTsukisu, ShokyakuRitsu, HoshoRitsu, KaiteiShokyakuRitsu, KaiteiShutokuGaku, ZankaHoshoGaku, KishuBokaGaku, TokiShokyakuGaku, ZenkiKurikoshiChokaGaku) VALUES ('0001', 1, '2025-04-01', 3, '16x2', '車両運搬具', '自動車', '小型車', '2025-07-15', '2025-07-20', 2400000, 6, NULL, 0.333, 0.09911, 0.334, NULL, NULL, 2400000, 420000, 0);
INSERT INTO M_GskShisan (JimushoID, NaibuID, FromJigyoNendo, ShisanNo, Beppyo, ShisanShuruiName, KozoName, SaimokuName, ShutokuDate, KyoyoDate, ShutokuGaku, TaiyoNensu, KikanTsukisu, ShokyakuRitsu, HoshoRitsu, KaiteiShokyakuRitsu, KaiteiShutokuGaku, ZankaHoshoGaku, KishuBokaGaku, TokiShokyakuGaku, ZenkiKurikoshiChokaGaku) VALUES ('0001', 1, '2025-04-01', 4, '16x4', '器具及び備品', '事務機器', '複写機', '2024-04-01', '2024-04-01', 1800000, NULL, 60, NULL, NULL, NULL, NULL, 0, 1440000, 360000, 0);
INSERT INTO M_GskShisan (JimushoID, NaibuID, FromJigyoNendo, ShisanNo, Beppyo, ShisanShuruiName, KozoName, SaimokuName, ShutokuDate, KyoyoDate, ShutokuGaku, TaiyoNensu, KikanTsukisu, ShokyakuRitsu, HoshoRitsu, KaiteiShokyakuRitsu, KaiteiShutokuGaku, ZankaHoshoGaku, KishuBokaGaku, TokiShokyakuGaku, ZenkiKurikoshiChokaGaku) VALUES ('0001', 1, '2025-04-01', 5, '16x6', '公共的施設の負担金', NULL, NULL, '2024-10-01', NULL, 600000, NULL, 60, NULL, NULL, NULL, NULL, NULL, 540000, 150000, 0);
INSERT INTO M_GskShisan (JimushoID, NaibuID, FromJigyoNendo, ShisanNo, Beppyo, ShisanShuruiName, KozoName, SaimokuName, ShutokuDate, KyoyoDate, ShutokuGaku, TaiyoNensu, KikanTsukisu, ShokyakuRitsu, HoshoRitsu, KaiteiShokyakuRitsu, KaiteiShutokuGaku, ZankaHoshoGaku, KishuBokaGaku, TokiShokyakuGaku, ZenkiKurikoshiChokaGaku) VALUES ('0001', 1, '2025-04-01', 6, '16x6', '開業費', NULL, NULL, '2023-05-01', NULL, 300000, NULL, NULL, NULL, NULL, NULL, NULL, NULL, 100000, 100000, 0);
INSERT INTO M_GskShisan (JimushoID, NaibuID, FromJigyoNendo, ShisanNo, Beppyo, ShisanShuruiName, KozoName, SaimokuName, ShutokuDate, KyoyoDate, ShutokuGaku, TaiyoNensu, KikanTsukisu, ShokyakuRitsu, HoshoRitsu, KaiteiShokyakuRitsu, KaiteiShutokuGaku, ZankaHoshoGaku, KishuBokaGaku, TokiShokyakuGaku, ZenkiKurikoshiChokaGaku) VALUES ('0001', 1, '2025-04-01', 7, '16x7', '器具及び備品', '事務機器', 'ノートパソコン', '2025-06-10', '2025-06-10', 250000, 4, NULL, NULL, NULL, NULL, NULL, NULL, 0, 250000, 0);
INSERT INTO M_GskShisan (JimushoID, NaibuID, FromJigyoNendo, ShisanNo, Beppyo, ShisanShuruiName, KozoName, SaimokuName, ShutokuDate, KyoyoDate, ShutokuGaku, TaiyoNensu, KikanTsukisu, ShokyakuRitsu, HoshoRitsu, KaiteiShokyakuRitsu, KaiteiShutokuGaku, ZankaHoshoGaku, KishuBokaGaku, TokiShokyakuGaku, ZenkiKurikoshiChokaGaku) VALUES ('0001', 1, '2025-04-01', 8, '16x7', '器具及び備品', '家具', '応接セット', '2025-11-20', '2025-11-20', 180000, 8, NULL, NULL, NULL, NULL, NULL, NULL, 0, 180000, 0);
INSERT INTO M_GskShisan (JimushoID, NaibuID, FromJigyoNendo, ShisanNo, Beppyo, ShisanShuruiName, KozoName, SaimokuName, ShutokuDate, KyoyoDate, ShutokuGaku, TaiyoNensu, KikanTsukisu, ShokyakuRitsu, HoshoRitsu, KaiteiShokyakuRitsu, KaiteiShutokuGaku, ZankaHoshoGaku, KishuBokaGaku, TokiShokyakuGaku, ZenkiKurikoshiChokaGaku) VALUES ('0001', 1, '2025-04-01', 9, '16x8', '一括償却資産', NULL, NULL, '2024-04-01', NULL, 540000, NULL, 36, NULL, NULL, NULL, NULL, NULL, 360000, 200000, 0);
INSERT INTO M_GskShisan (JimushoID, NaibuID, FromJigyoNendo, ShisanNo, Beppyo, ShisanShuruiName, KozoName, SaimokuName, ShutokuDate, KyoyoDate, ShutokuGaku, TaiyoNensu, KikanTsukisu, ShokyakuRitsu, HoshoRitsu, KaiteiShokyakuRitsu, KaiteiShutokuGaku, ZankaHoshoGaku, KishuBokaGaku, TokiShokyakuGaku, ZenkiKurikoshiChokaGaku) VALUES ('0001', 1, '2025-04-01', 10, '16x8', '一括償却資産', NULL, NULL, '2025-04-01', NULL, 150000, NULL, 36, NULL, NULL, NULL, NULL, NULL, 150000, 50000, 0);

-- The print-order master: each print-order group's forms in the order the print-order screens list them,
-- with the edit class (part 006) that fills each form. Forms of returns offer the copies for filing, the two
-- further kinds, the client's and the office's copy; payment slips and lists offer a plain copy count (Etc1).
INSERT INTO M_FwkPrintShijiManualSetting (GroupCode, SortOrder, FormName, ClassNameOmote, ClassNameUra, TeishutsuUse, JumenUse, Etc1Use, Etc2Use, HikaeUse, JimushoHikaeUse, IsActiveReports) VALUES ('HtsHojinB01', 10, '別表一 各事業年度の所得に係る申告書', 'HtsB01Edit', '', 1, 0, 1, 1, 1, 1, 0);
INSERT INTO M_FwkPrintShijiManualSetting (GroupCode, SortOrder, FormName, ClassNameOmote, ClassNameUra, TeishutsuUse, JumenUse, Etc1Use, Etc2Use, HikaeUse, JimushoHikaeUse, IsActiveReports) VALUES ('HtsHojinB01Jiyo', 20, '法人事業概況説明書', 'HtsB01JiyoEdit', '', 1, 0, 1, 1, 1, 1, 0);
INSERT INTO M_FwkPrintShijiManualSetting (GroupCode, SortOrder, FormName, ClassNameOmote, ClassNameUra, TeishutsuUse, JumenUse, Etc1Use, Etc2Use, HikaeUse, JimushoHikaeUse, IsActiveReports) VALUES ('HtsHojinB02', 30, '別表二 同族会社等の判定に関する明細書', 'HtsB02Edit', '', 1, 0, 1, 1, 1, 1, 0);
INSERT INTO M_FwkPrintShijiManualSetting (GroupCode, SortOrder, FormName, ClassNameOmote, ClassNameUra, TeishutsuUse, JumenUse, Etc1Use, Etc2Use, HikaeUse, JimushoHikaeUse, IsActiveReports) VALUES ('HtsHojinB03x01', 40, '別表三(一) 特定同族会社の留保金額に対する税額の計算に関する明細書', 'HtsB03x01Edit', '', 1, 0, 1, 1, 1, 1, 0);
INSERT INTO M_FwkPrintShijiManualSetting (GroupCode, SortOrder, FormName, ClassNameOmote, ClassNameUra, TeishutsuUse, JumenUse, Etc1Use, Etc2Use, HikaeUse, JimushoHikaeUse, IsActiveReports) VALUES ('HtsHojinB03x01f', 50, '別表三(一)付表 留保金額の計算に関する明細書', 'HtsB03x01fEdit', '', 1, 0, 1, 1, 1, 1, 0);
INSERT INTO M_FwkPrintShijiManualSetting (GroupCode, SortOrder, FormName, ClassNameOmote, ClassNameUra, TeishutsuUse, JumenUse, Etc1Use, Etc2Use, HikaeUse, JimushoHikaeUse, IsActiveReports) VALUES ('HtsHojinB04', 60, '別表四 所得の金額の計算に関する明細書', 'HtsB04EditControl', '', 1, 0, 1, 1, 1, 1, 0);
INSERT INTO M_FwkPrintShijiManualSetting (GroupCode, SortOrder, FormName, ClassNameOmote, ClassNameUra, TeishutsuUse, JumenUse, Etc1Use, Etc2Use, HikaeUse, JimushoHikaeUse, IsActiveReports) VALUES ('HtsHojinB05x01', 70, '別表五(一) 利益積立金額及び資本金等の額の計算に関する明細書', 'HtsB05x01Edit', '', 1, 0, 1, 1, 1, 1, 0);
INSERT INTO M_FwkPrintShijiManualSetting (GroupCode, SortOrder, FormName, ClassNameOmote, ClassNameUra, TeishutsuUse, JumenUse, Etc1Use, Etc2Use, HikaeUse, JimushoHikaeUse, IsActiveReports) VALUES ('HtsHojinB05x01f', 80, '別表五(一)付表 種類資本金額の計算に関する明細書', 'HtsB05x01fEdit', '', 1, 0, 1, 1, 1, 1, 0);
INSERT INTO M_FwkPrintShijiManualSetting (GroupCode, SortOrder, FormName, ClassNameOmote, ClassNameUra, TeishutsuUse, JumenUse, Etc1Use, Etc2Use, HikaeUse, JimushoHikaeUse, IsActiveReports) VALUES ('HtsHojinB05x02', 90, '別表五(二) 租税公課の納付状況等に関する明細書', 'HtsB05x02Edit', '', 1, 0, 1, 1, 1, 1, 0);
INSERT INTO M_FwkPrintShijiManualSetting (GroupCode, SortOrder, FormName, ClassNameOmote, ClassNameUra, TeishutsuUse, JumenUse, Etc1Use, Etc2Use, HikaeUse, JimushoHikaeUse, IsActiveReports) VALUES ('HtsHojinB06x01', 100, '別表六(一) 所得税額の控除に関する明細書', 'HtsB06x01EditControl', '', 1, 0, 1, 1, 1, 1, 0);
INSERT INTO M_FwkPrintShijiManualSetting (GroupCode, SortOrder, FormName, ClassNameOmote, ClassNameUra, TeishutsuUse, JumenUse, Etc1Use, Etc2Use, HikaeUse, JimushoHikaeUse, IsActiveReports) VALUES ('HtsHojinB06x02', 110, '別表六(二) 内国法人の外国税額の控除に関する明細書', 'HtsB06x02Edit', '', 1, 0, 1, 1, 1, 1, 0);
INSERT INTO M_FwkPrintShijiManualSetting (GroupCode, SortOrder, FormName, ClassNameOmote, ClassNameUra, TeishutsuUse, JumenUse, Etc1Use, Etc2Use, HikaeUse, JimushoHikaeUse, IsActiveReports) VALUES ('HtsHojinB06x02x02', 120, '別表六(二の二) 当期の控除対象外国法人税額に関する明細書', 'HtsB06x02x02Edit', '', 1, 0, 1, 1, 1, 1, 0);
INSERT INTO M_FwkPrintShijiManualSetting (GroupCode, SortOrder, FormName, ClassNameOmote, ClassNameUra, TeishutsuUse, JumenUse, Etc1Use, Etc2Use, HikaeUse, JimushoHikaeUse, IsActiveReports) VALUES ('HtsHojinB06x03', 130, '別表六(三) 外国税額の繰越控除余裕額又は繰越控除限度超過額の計算に関する明細書', 'HtsB06x03Edit', '', 1, 0, 1, 1, 1, 1, 0);
INSERT INTO M_FwkPrintShijiManualSetting (GroupCode, SortOrder, FormName, ClassNameOmote, ClassNameUra, TeishutsuUse, JumenUse, Etc1Use, Etc2Use, HikaeUse, JimushoHikaeUse, IsActiveReports) VALUES ('HtsHojinB06x03fx01', 140, '別表六(三)付表一 地方税の控除限度額の計算の特例に関する明細書', 'HtsB06x03fx01Edit', '', 1, 0, 1, 1, 1, 1, 0);
INSERT INTO M_FwkPrintShijiManualSetting (GroupCode, SortOrder, FormName, ClassNameOmote, ClassNameUra, TeishutsuUse, JumenUse, Etc1Use, Etc2Use, HikaeUse, JimushoHikaeUse, IsActiveReports) VALUES ('HtsHojinB06x04', 150, '別表六(四) 控除対象外国法人税額等に関する明細書', 'HtsB06x04Edit', '', 1, 0, 1, 1, 1, 1, 0);
INSERT INTO M_FwkPrintShijiManualSetting (GroupCode, SortOrder, FormName, ClassNameOmote, ClassNameUra, TeishutsuUse, JumenUse, Etc1Use, Etc2Use, HikaeUse, JimushoHikaeUse, IsActiveReports) VALUES ('HtsHojinB06x06', 160, '別表六(六) 法人税の額から控除される特別控除額に関する明細書', 'HtsB06x06Edit', '', 1, 0, 1, 1, 1, 1, 0);
INSERT INTO M_FwkPrintShijiManualSetting (GroupCode, SortOrder, FormName, ClassNameOmote, ClassNameUra, TeishutsuUse, JumenUse, Etc1Use, Etc2Use, HikaeUse, JimushoHikaeUse, IsActiveReports) VALUES ('HtsHojinB06x06f', 170, '別表六(六)付表 当期に繰り越された特別控除額の明細書', 'HtsB06x06fEdit', '', 1, 0, 1, 1, 1, 1, 0);
INSERT INTO M_FwkPrintShijiManualSetting (GroupCode, SortOrder, FormName, ClassNameOmote, ClassNameUra, TeishutsuUse, JumenUse, Etc1Use, Etc2Use, HikaeUse, JimushoHikaeUse, IsActiveReports) VALUES ('HtsHojinB06x07', 180, '別表六(七) 試験研究費の総額に係る法人税額の特別控除に関する明細書', 'HtsB06x07Edit', '', 1, 0, 1, 1, 1, 1, 0);
INSERT INTO M_FwkPrintShijiManualSetting (GroupCode, SortOrder, FormName, ClassNameOmote, ClassNameUra, TeishutsuUse, JumenUse, Etc1Use, Etc2Use, HikaeUse, JimushoHikaeUse, IsActiveReports) VALUES ('HtsHojinB06x09', 190, '別表六(九) 中小企業者等の試験研究費に係る法人税額の特別控除に関する明細書', 'HtsB06x09Edit', '', 1, 0, 1, 1, 1, 1, 0);
INSERT INTO M_FwkPrintShijiManualSetting (GroupCode, SortOrder, FormName, ClassNameOmote, ClassNameUra, TeishutsuUse, JumenUse, Etc1Use, Etc2Use, HikaeUse, JimushoHikaeUse, IsActiveReports) VALUES ('HtsHojinB06x10', 200, '別表六(十) 特別試験研究費に係る法人税額の特別控除に関する明細書', 'HtsB06x10Edit', '', 1, 0, 1, 1, 1, 1, 0);
INSERT INTO M_FwkPrintShijiManualSetting (GroupCode, SortOrder, FormName, ClassNameOmote, ClassNameUra, TeishutsuUse, JumenUse, Etc1Use, Etc2Use, HikaeUse, JimushoHikaeUse, IsActiveReports) VALUES ('HtsHojinB06x11', 210, '別表六(十一) 試験研究費の額の計算に関する明細書', 'HtsB06x11Edit', '', 1, 0, 1, 1, 1, 1, 0);
INSERT INTO M_FwkPrintShijiManualSetting (GroupCode, SortOrder, FormName, ClassNameOmote, ClassNameUra, TeishutsuUse, JumenUse, Etc1Use, Etc2Use, HikaeUse, JimushoHikaeUse, IsActiveReports) VALUES ('HtsHojinB06x12', 220, '別表六(十二) 中小企業者等が機械等を取得した場合の法人税額の特別控除に関する明細書', 'HtsB06x12Edit', '', 1, 0, 1, 1, 1, 1, 0);
INSERT INTO M_FwkPrintShijiManualSetting (GroupCode, SortOrder, FormName, ClassNameOmote, ClassNameUra, TeishutsuUse, JumenUse, Etc1Use, Etc2Use, HikaeUse, JimushoHikaeUse, IsActiveReports) VALUES ('HtsHojinB06x15', 230, '別表六(十五) 特定経営力向上設備等を取得した場合の法人税額の特別控除に関する明細書', 'HtsB06x15Edit', '', 1, 0, 1, 1, 1, 1, 0);
INSERT INTO M_FwkPrintShijiManualSetting (GroupCode, SortOrder, FormName, ClassNameOmote, ClassNameUra, TeishutsuUse, JumenUse, Etc1Use, Etc2Use, HikaeUse, JimushoHikaeUse, IsActiveReports) VALUES ('HtsWHojinB06x05x02', 240, '別表六(五の二)(ワープロ形式)', 'HtsWB06x05x02Edit', '', 1, 0, 1, 1, 1, 1, 0);
INSERT INTO M_FwkPrintShijiManualSetting (GroupCode, SortOrder, FormName, ClassNameOmote, ClassNameUra, TeishutsuUse, JumenUse, Etc1Use, Etc2Use, HikaeUse, JimushoHikaeUse, IsActiveReports) VALUES ('HtsWHojinB06x22', 250, '別表六(二十二)(ワープロ形式)', 'HtsWB06x22Edit', '', 1, 0, 1, 1, 1, 1, 0);
INSERT INTO M_FwkPrintShijiManualSetting (GroupCode, SortOrder, FormName, ClassNameOmote, ClassNameUra, TeishutsuUse, JumenUse, Etc1Use, Etc2Use, HikaeUse, JimushoHikaeUse, IsActiveReports) VALUES ('HtsHojinB06x23', 260, '別表六(二十三) 給与等の支給額が増加した場合の法人税額の特別控除に関する明細書', 'HtsB06x23Edit', '', 1, 0, 1, 1, 1, 1, 0);
INSERT INTO M_FwkPrintShijiManualSetting (GroupCode, SortOrder, FormName, ClassNameOmote, ClassNameUra, TeishutsuUse, JumenUse, Etc1Use, Etc2Use, HikaeUse, JimushoHikaeUse, IsActiveReports) VALUES ('HtsHojinB06x24', 270, '別表六(二十四) 給与等の支給額が増加した場合の法人税額の特別控除に関する明細書', 'HtsB06x24Edit', '', 1, 0, 1, 1, 1, 1, 0);
INSERT INTO M_FwkPrintShijiManualSetting (GroupCode, SortOrder, FormName, ClassNameOmote, ClassNameUra, TeishutsuUse, JumenUse, Etc1Use, Etc2Use, HikaeUse, JimushoHikaeUse, IsActiveReports) VALUES ('HtsHojinB06x24f1', 280, '別表六(二十四)付表一 給与等支給額及び比較教育訓練費の額の計算に関する明細書', 'HtsB06x24f1Edit', '', 1, 0, 1, 1, 1, 1, 0);
INSERT INTO M_FwkPrintShijiManualSetting (GroupCode, SortOrder, FormName, ClassNameOmote, ClassNameUra, TeishutsuUse, JumenUse, Etc1Use, Etc2Use, HikaeUse, JimushoHikaeUse, IsActiveReports) VALUES ('HtsHojinB07x01', 290, '別表七(一) 欠損金の損金算入等に関する明細書', 'HtsB07x01Edit', '', 1, 0, 1, 1, 1, 1, 0);
INSERT INTO M_FwkPrintShijiManualSetting (GroupCode, SortOrder, FormName, ClassNameOmote, ClassNameUra, TeishutsuUse, JumenUse, Etc1Use, Etc2Use, HikaeUse, JimushoHikaeUse, IsActiveReports) VALUES ('HtsHojinB07x03', 300, '別表七(三) 民事再生等評価換えが行われる場合の再生等欠損金の損金算入に関する明細書', 'HtsB07x03Edit', '', 1, 0, 1, 1, 1, 1, 0);
INSERT INTO M_FwkPrintShijiManualSetting (GroupCode, SortOrder, FormName, ClassNameOmote, ClassNameUra, TeishutsuUse, JumenUse, Etc1Use, Etc2Use, HikaeUse, JimushoHikaeUse, IsActiveReports) VALUES ('HtsHojinB07x04', 310, '別表七(四) 民事再生等評価換えが行われる場合以外の再生等欠損金の損金算入に関する明細書', 'HtsB07x04Edit', '', 1, 0, 1, 1, 1, 1, 0);
INSERT INTO M_FwkPrintShijiManualSetting (GroupCode, SortOrder, FormName, ClassNameOmote, ClassNameUra, TeishutsuUse, JumenUse, Etc1Use, Etc2Use, HikaeUse, JimushoHikaeUse, IsActiveReports) VALUES ('HtsHojinB08x01', 320, '別表八(一) 受取配当等の益金不算入に関する明細書', 'HtsB08x01Edit', '', 1, 0, 1, 1, 1, 1, 0);
INSERT INTO M_FwkPrintShijiManualSetting (GroupCode, SortOrder, FormName, ClassNameOmote, ClassNameUra, TeishutsuUse, JumenUse, Etc1Use, Etc2Use, HikaeUse, JimushoHikaeUse, IsActiveReports) VALUES ('HtsWHojinB08x02', 330, '別表八(二)(ワープロ形式)', 'HtsWB08x02Edit', '', 1, 0, 1, 1, 1, 1, 0);
INSERT INTO M_FwkPrintShijiManualSetting (GroupCode, SortOrder, FormName, ClassNameOmote, ClassNameUra, TeishutsuUse, JumenUse, Etc1Use, Etc2Use, HikaeUse, JimushoHikaeUse, IsActiveReports) VALUES ('HtsWHojinB09x01', 340, '別表九(一)(ワープロ形式)', 'HtsWB09x01Edit', '', 1, 0, 1, 1, 1, 1, 0);
INSERT INTO M_FwkPrintShijiManualSetting (GroupCode, SortOrder, FormName, ClassNameOmote, ClassNameUra, TeishutsuUse, JumenUse, Etc1Use, Etc2Use, HikaeUse, JimushoHikaeUse, IsActiveReports) VALUES ('HtsWHojinB09x02', 350, '別表九(二)(ワープロ形式)', 'HtsWB09x02Edit', '', 1, 0, 1, 1, 1, 1, 0);
INSERT INTO M_FwkPrintShijiManualSetting (GroupCode, SortOrder, FormName, ClassNameOmote, ClassNameUra, TeishutsuUse, JumenUse, Etc1Use, Etc2Use, HikaeUse, JimushoHikaeUse, IsActiveReports) VALUES ('HtsWHojinB10x06', 360, '別表十(六)(ワープロ形式)', 'HtsWB10x06Edit', '', 1, 0, 1, 1, 1, 1, 0);
INSERT INTO M_FwkPrintShijiManualSetting (GroupCode, SortOrder, FormName, ClassNameOmote, ClassNameUra, TeishutsuUse, JumenUse, Etc1Use, Etc2Use, HikaeUse, JimushoHikaeUse, IsActiveReports) VALUES ('HtsHojinB10x08', 370, '別表十(八) 収用換地等及び特定事業の用地買収等の場合の所得の特別控除等に関する明細書', 'HtsB10x08Edit', '', 1, 0, 1, 1, 1, 1, 0);
INSERT INTO M_FwkPrintShijiManualSetting (GroupCode, SortOrder, FormName, ClassNameOmote, ClassNameUra, TeishutsuUse, JumenUse, Etc1Use, Etc2Use, HikaeUse, JimushoHikaeUse, IsActiveReports) VALUES ('HtsHojinB11x01', 380, '別表十一(一) 個別評価金銭債権に係る貸倒引当金の損金算入に関する明細書', 'HtsB11x01Edit', '', 1, 0, 1, 1, 1, 1, 0);
INSERT INTO M_FwkPrintShijiManualSetting (GroupCode, SortOrder, FormName, ClassNameOmote, ClassNameUra, TeishutsuUse, JumenUse, Etc1Use, Etc2Use, HikaeUse, JimushoHikaeUse, IsActiveReports) VALUES ('HtsHojinB11x01x02', 390, '別表十一(一の二) 一括評価金銭債権に係る貸倒引当金の損金算入に関する明細書', 'HtsB11x01x02Edit', '', 1, 0, 1, 1, 1, 1, 0);
INSERT INTO M_FwkPrintShijiManualSetting (GroupCode, SortOrder, FormName, ClassNameOmote, ClassNameUra, TeishutsuUse, JumenUse, Etc1Use, Etc2Use, HikaeUse, JimushoHikaeUse, IsActiveReports) VALUES ('HtsHojinB11x02', 400, '別表十一(二) 返品調整引当金の損金算入に関する明細書', 'HtsB11x02Edit', '', 1, 0, 1, 1, 1, 1, 0);
INSERT INTO M_FwkPrintShijiManualSetting (GroupCode, SortOrder, FormName, ClassNameOmote, ClassNameUra, TeishutsuUse, JumenUse, Etc1Use, Etc2Use, HikaeUse, JimushoHikaeUse, IsActiveReports) VALUES ('HtsWHojinB12x13', 410, '別表十二(十三)(ワープロ形式)', 'HtsWB12x13Edit', '', 1, 0, 1, 1, 1, 1, 0);
INSERT INTO M_FwkPrintShijiManualSetting (GroupCode, SortOrder, FormName, ClassNameOmote, ClassNameUra, TeishutsuUse, JumenUse, Etc1Use, Etc2Use, HikaeUse, JimushoHikaeUse, IsActiveReports) VALUES ('HtsWHojinB13x01', 420, '別表十三(一)(ワープロ形式)', 'HtsWB13x01Edit', '', 1, 0, 1, 1, 1, 1, 0);
INSERT INTO M_FwkPrintShijiManualSetting (GroupCode, SortOrder, FormName, ClassNameOmote, ClassNameUra, TeishutsuUse, JumenUse, Etc1Use, Etc2Use, HikaeUse, JimushoHikaeUse, IsActiveReports) VALUES ('HtsWHojinB13x02', 430, '別表十三(二)(ワープロ形式)', 'HtsWB13x02Edit', '', 1, 0, 1, 1, 1, 1, 0);
INSERT INTO M_FwkPrintShijiManualSetting (GroupCode, SortOrder, FormName, ClassNameOmote, ClassNameUra, TeishutsuUse, JumenUse, Etc1Use, Etc2Use, HikaeUse, JimushoHikaeUse, IsActiveReports) VALUES ('HtsWHojinB13x03', 440, '別表十三(三)(ワープロ形式)', 'HtsWB13x03Edit', '', 1, 0, 1, 1, 1, 1, 0);
INSERT INTO M_FwkPrintShijiManualSetting (GroupCode, SortOrder, FormName, ClassNameOmote, ClassNameUra, TeishutsuUse, JumenUse, Etc1Use, Etc2Use, HikaeUse, JimushoHikaeUse, IsActiveReports) VALUES ('HtsWHojinB13x04', 450, '別表十三(四)(ワープロ形式)', 'HtsWB13x04Edit', '', 1, 0, 1, 1, 1, 1, 0);
INSERT INTO M_FwkPrintShijiManualSetting (GroupCode, SortOrder, FormName, ClassNameOmote, ClassNameUra, TeishutsuUse, JumenUse, Etc1Use, Etc2Use, HikaeUse, JimushoHikaeUse, IsActiveReports) VALUES ('HtsWHojinB13x05', 460, '別表十三(五)(ワープロ形式)', 'HtsWB13x05Edit', '', 1, 0, 1, 1, 1, 1, 0);
INSERT INTO M_FwkPrintShijiManualSetting (GroupCode, SortOrder, FormName, ClassNameOmote, ClassNameUra, TeishutsuUse, JumenUse, Etc1Use, Etc2Use, HikaeUse, JimushoHikaeUse, IsActiveReports) VALUES ('HtsHojinB14x02', 470, '別表十四(二) 寄附金の損金算入に関する明細書', 'HtsB14x02EditControl', '', 1, 0, 1, 1, 1, 1, 0);
INSERT INTO M_FwkPrintShijiManualSetting (GroupCode, SortOrder, FormName, ClassNameOmote, ClassNameUra, TeishutsuUse, JumenUse, Etc1Use, Etc2Use, HikaeUse, JimushoHikaeUse, IsActiveReports) VALUES ('HtsHojinB14x06', 480, '別表十四(六) 完全支配関係がある法人の間の取引の損益の調整に関する明細書', 'HtsB14x06Edit', '', 1, 0, 1, 1, 1, 1, 0);
INSERT INTO M_FwkPrintShijiManualSetting (GroupCode, SortOrder, FormName, ClassNameOmote, ClassNameUra, TeishutsuUse, JumenUse, Etc1Use, Etc2Use, HikaeUse, JimushoHikaeUse, IsActiveReports) VALUES ('HtsHojinB14x09', 490, '別表十四(九) 特定資産に係る譲渡等損失額の損金不算入に関する明細書', 'HtsB14x09Edit', '', 1, 0, 1, 1, 1, 1, 0);
INSERT INTO M_FwkPrintShijiManualSetting (GroupCode, SortOrder, FormName, ClassNameOmote, ClassNameUra, TeishutsuUse, JumenUse, Etc1Use, Etc2Use, HikaeUse, JimushoHikaeUse, IsActiveReports) VALUES ('HtsHojinB15', 500, '別表十五 交際費等の損金算入に関する明細書', 'HtsB15Edit', '', 1, 0, 1, 1, 1, 1, 0);
INSERT INTO M_FwkPrintShijiManualSetting (GroupCode, SortOrder, FormName, ClassNameOmote, ClassNameUra, TeishutsuUse, JumenUse, Etc1Use, Etc2Use, HikaeUse, JimushoHikaeUse, IsActiveReports) VALUES ('HtsHojinB16x01', 510, '別表十六(一) 定額法による減価償却資産の償却額の計算に関する明細書', 'HtsB16x01Edit', '', 1, 0, 1, 1, 1, 1, 0);
INSERT INTO M_FwkPrintShijiManualSetting (GroupCode, SortOrder, FormName, ClassNameOmote, ClassNameUra, TeishutsuUse, JumenUse, Etc1Use, Etc2Use, HikaeUse, JimushoHikaeUse, IsActiveReports) VALUES ('HtsHojinB16x02', 520, '別表十六(二) 定率法による減価償却資産の償却額の計算に関する明細書', 'HtsB16x02Edit', '', 1, 0, 1, 1, 1, 1, 0);
INSERT INTO M_FwkPrintShijiManualSetting (GroupCode, SortOrder, FormName, ClassNameOmote, ClassNameUra, TeishutsuUse, JumenUse, Etc1Use, Etc2Use, HikaeUse, JimushoHikaeUse, IsActiveReports) VALUES ('HtsHojinB16x04', 530, '別表十六(四) 旧国外リース期間定額法等による償却額の計算に関する明細書', 'HtsB16x04Edit', '', 1, 0, 1, 1, 1, 1, 0);
INSERT INTO M_FwkPrintShijiManualSetting (GroupCode, SortOrder, FormName, ClassNameOmote, ClassNameUra, TeishutsuUse, JumenUse, Etc1Use, Etc2Use, HikaeUse, JimushoHikaeUse, IsActiveReports) VALUES ('HtsHojinB16x06', 540, '別表十六(六) 繰延資産の償却額の計算に関する明細書', 'HtsB16x06Edit', '', 1, 0, 1, 1, 1, 1, 0);
INSERT INTO M_FwkPrintShijiManualSetting (GroupCode, SortOrder, FormName, ClassNameOmote, ClassNameUra, TeishutsuUse, JumenUse, Etc1Use, Etc2Use, HikaeUse, JimushoHikaeUse, IsActiveReports) VALUES ('HtsHojinB16x07', 550, '別表十六(七) 少額減価償却資産の取得価額の損金算入の特例に関する明細書', 'HtsB16x07Edit', '', 1, 0, 1, 1, 1, 1, 0);
INSERT INTO M_FwkPrintShijiManualSetting (GroupCode, SortOrder, FormName, ClassNameOmote, ClassNameUra, TeishutsuUse, JumenUse, Etc1Use, Etc2Use, HikaeUse, JimushoHikaeUse, IsActiveReports) VALUES ('HtsHojinB16x08', 560, '別表十六(八) 一括償却資産の損金算入に関する明細書', 'HtsB16x08Edit', '', 1, 0, 1, 1, 1, 1, 0);
INSERT INTO M_FwkPrintShijiManualSetting (GroupCode, SortOrder, FormName, ClassNameOmote, ClassNameUra, TeishutsuUse, JumenUse, Etc1Use, Etc2Use, HikaeUse, JimushoHikaeUse, IsActiveReports) VALUES ('HtsWHojinB16x09', 570, '別表十六(九)(ワープロ形式)', 'HtsWB16x09Edit', '', 1, 0, 1, 1, 1, 1, 0);
INSERT INTO M_FwkPrintShijiManualSetting (GroupCode, SortOrder, FormName, ClassNameOmote, ClassNameUra, TeishutsuUse, JumenUse, Etc1Use, Etc2Use, HikaeUse, JimushoHikaeUse, IsActiveReports) VALUES ('HtsHojinB16x10', 580, '別表十六(十) 資産に係る控除対象外消費税額等の損金算入に関する明細書', 'HtsB16x10Edit', '', 1, 0, 1, 1, 1, 1, 0);
INSERT INTO M_FwkPrintShijiManualSetting (GroupCode, SortOrder, FormName, ClassNameOmote, ClassNameUra, TeishutsuUse, JumenUse, Etc1Use, Etc2Use, HikaeUse, JimushoHikaeUse, IsActiveReports) VALUES ('HtsWHojinB17x04', 590, '別表十七(四)(ワープロ形式)', 'HtsWB17x04Edit', '', 1, 0, 1, 1, 1, 1, 0);
INSERT INTO M_FwkPrintShijiManualSetting (GroupCode, SortOrder, FormName, ClassNameOmote, ClassNameUra, TeishutsuUse, JumenUse, Etc1Use, Etc2Use, HikaeUse, JimushoHikaeUse, IsActiveReports) VALUES ('HtsKampuSeikyu', 600, '欠損金の繰戻しによる還付請求書', 'HtsKampuSeikyuEdit', '', 1, 0, 1, 1, 1, 1, 0);
INSERT INTO M_FwkPrintShijiManualSetting (GroupCode, SortOrder, FormName, ClassNameOmote, ClassNameUra, TeishutsuUse, JumenUse, Etc1Use, Etc2Use, HikaeUse, JimushoHikaeUse, IsActiveReports) VALUES ('HtsSaigaiSonshitsu', 610, '災害損失特別勘定の損金算入に関する明細書', 'HtsSaigaiSonshitsuEdit', '', 1, 0, 1, 1, 1, 1, 0);
INSERT INTO M_FwkPrintShijiManualSetting (GroupCode, SortOrder, FormName, ClassNameOmote, ClassNameUra, TeishutsuUse, JumenUse, Etc1Use, Etc2Use, HikaeUse, JimushoHikaeUse, IsActiveReports) VALUES ('HtsSaigaiSonkin', 620, '災害損失金額の計算', 'HtsSaigaiSonkinEdit', '', 1, 0, 1, 1, 1, 1, 0);
INSERT INTO M_FwkPrintShijiManualSetting (GroupCode, SortOrder, FormName, ClassNameOmote, ClassNameUra, TeishutsuUse, JumenUse, Etc1Use, Etc2Use, HikaeUse, JimushoHikaeUse, IsActiveReports) VALUES ('HtsSaigaiEkikin', 630, '災害損失特別勘定の益金算入に関する明細書', 'HtsSaigaiEkikinEdit', '', 1, 0, 1, 1, 1, 1, 0);
INSERT INTO M_FwkPrintShijiManualSetting (GroupCode, SortOrder, FormName, ClassNameOmote, ClassNameUra, TeishutsuUse, JumenUse, Etc1Use, Etc2Use, HikaeUse, JimushoHikaeUse, IsActiveReports) VALUES ('HtsSaigaiKampuSeikyu', 640, '災害による被害を受けた場合の還付請求書', 'HtsSaigaiKampuSeikyuEdit', '', 1, 0, 1, 1, 1, 1, 0);
INSERT INTO M_FwkPrintShijiManualSetting (GroupCode, SortOrder, FormName, ClassNameOmote, ClassNameUra, TeishutsuUse, JumenUse, Etc1Use, Etc2Use, HikaeUse, JimushoHikaeUse, IsActiveReports) VALUES ('HtsSaigaiKesson', 650, '災害欠損金額の確認書', 'HtsSaigaiKessonEdit', '', 1, 0, 1, 1, 1, 1, 0);
INSERT INTO M_FwkPrintShijiManualSetting (GroupCode, SortOrder, FormName, ClassNameOmote, ClassNameUra, TeishutsuUse, JumenUse, Etc1Use, Etc2Use, HikaeUse, JimushoHikaeUse, IsActiveReports) VALUES ('HtsTeikiyogakumeisai', 660, '適用額明細書', 'HtsTeikiyogakumeisaiEdit', '', 1, 0, 1, 1, 1, 1, 0);
INSERT INTO M_FwkPrintShijiManualSetting (GroupCode, SortOrder, FormName, ClassNameOmote, ClassNameUra, TeishutsuUse, JumenUse, Etc1Use, Etc2Use, HikaeUse, JimushoHikaeUse, IsActiveReports) VALUES ('HtsChihoC06', 670, '第六号様式 道府県民税・事業税の確定申告書', 'HtsC06Edit', '', 1, 0, 1, 1, 1, 1, 0);
INSERT INTO M_FwkPrintShijiManualSetting (GroupCode, SortOrder, FormName, ClassNameOmote, ClassNameUra, TeishutsuUse, JumenUse, Etc1Use, Etc2Use, HikaeUse, JimushoHikaeUse, IsActiveReports) VALUES ('HtsChihoC06_Old', 680, '第六号様式 道府県民税・事業税の確定申告書(旧様式)', 'HtsC06_OldEdit', '', 1, 0, 1, 1, 1, 1, 0);
INSERT INTO M_FwkPrintShijiManualSetting (GroupCode, SortOrder, FormName, ClassNameOmote, ClassNameUra, TeishutsuUse, JumenUse, Etc1Use, Etc2Use, HikaeUse, JimushoHikaeUse, IsActiveReports) VALUES ('HtsChihoC06Sono2', 690, '第六号様式(その二) 道府県民税・事業税の確定申告書', 'HtsC06Sono2Edit', '', 1, 0, 1, 1, 1, 1, 0);
INSERT INTO M_FwkPrintShijiManualSetting (GroupCode, SortOrder, FormName, ClassNameOmote, ClassNameUra, TeishutsuUse, JumenUse, Etc1Use, Etc2Use, HikaeUse, JimushoHikaeUse, IsActiveReports) VALUES ('HtsChihoC06Sono2_Old', 700, '第六号様式(その二) 道府県民税・事業税の確定申告書(旧様式)', 'HtsC06Sono2_OldEdit', '', 1, 0, 1, 1, 1, 1, 0);
INSERT INTO M_FwkPrintShijiManualSetting (GroupCode, SortOrder, FormName, ClassNameOmote, ClassNameUra, TeishutsuUse, JumenUse, Etc1Use, Etc2Use, HikaeUse, JimushoHikaeUse, IsActiveReports) VALUES ('HtsChihoC06x02x05', 710, '第六号様式別表二の五 収入金額に関する計算書', 'HtsC06x02x05Edit', '', 1, 0, 1, 1, 1, 1, 0);
INSERT INTO M_FwkPrintShijiManualSetting (GroupCode, SortOrder, FormName, ClassNameOmote, ClassNameUra, TeishutsuUse, JumenUse, Etc1Use, Etc2Use, HikaeUse, JimushoHikaeUse, IsActiveReports) VALUES ('HtsChihoC06x04x03', 720, '第六号様式別表四の三 均等割額の計算に関する明細書', 'HtsC06x04x03Edit', '', 1, 0, 1, 1, 1, 1, 0);
INSERT INTO M_FwkPrintShijiManualSetting (GroupCode, SortOrder, FormName, ClassNameOmote, ClassNameUra, TeishutsuUse, JumenUse, Etc1Use, Etc2Use, HikaeUse, JimushoHikaeUse, IsActiveReports) VALUES ('HtsChihoC06x05', 730, '第六号様式別表五 所得金額に関する計算書', 'HtsC06x05Edit', '', 1, 0, 1, 1, 1, 1, 0);
INSERT INTO M_FwkPrintShijiManualSetting (GroupCode, SortOrder, FormName, ClassNameOmote, ClassNameUra, TeishutsuUse, JumenUse, Etc1Use, Etc2Use, HikaeUse, JimushoHikaeUse, IsActiveReports) VALUES ('HtsChihoC06x05x02', 740, '第六号様式別表五の二 付加価値額及び資本金等の額の計算書', 'HtsC06x05x02Edit', '', 1, 0, 1, 1, 1, 1, 0);
INSERT INTO M_FwkPrintShijiManualSetting (GroupCode, SortOrder, FormName, ClassNameOmote, ClassNameUra, TeishutsuUse, JumenUse, Etc1Use, Etc2Use, HikaeUse, JimushoHikaeUse, IsActiveReports) VALUES ('HtsChihoC06x05x02x02', 750, '第六号様式別表五の二の二 付加価値額の計算書', 'HtsC06x05x02x02Edit', '', 1, 0, 1, 1, 1, 1, 0);
INSERT INTO M_FwkPrintShijiManualSetting (GroupCode, SortOrder, FormName, ClassNameOmote, ClassNameUra, TeishutsuUse, JumenUse, Etc1Use, Etc2Use, HikaeUse, JimushoHikaeUse, IsActiveReports) VALUES ('HtsChihoC06x05x02x03', 760, '第六号様式別表五の二の三 付加価値額の計算書', 'HtsC06x05x02x03Edit', '', 1, 0, 1, 1, 1, 1, 0);
INSERT INTO M_FwkPrintShijiManualSetting (GroupCode, SortOrder, FormName, ClassNameOmote, ClassNameUra, TeishutsuUse, JumenUse, Etc1Use, Etc2Use, HikaeUse, JimushoHikaeUse, IsActiveReports) VALUES ('HtsChihoC06x05x02x04', 770, '第六号様式別表五の二の四 雇用者給与等支給額の計算書', 'HtsC06x05x02x04Edit', '', 1, 0, 1, 1, 1, 1, 0);
INSERT INTO M_FwkPrintShijiManualSetting (GroupCode, SortOrder, FormName, ClassNameOmote, ClassNameUra, TeishutsuUse, JumenUse, Etc1Use, Etc2Use, HikaeUse, JimushoHikaeUse, IsActiveReports) VALUES ('HtsChihoC06x05x03', 780, '第六号様式別表五の三 報酬給与額に関する明細書', 'HtsC06x05x03EditControl', '', 1, 0, 1, 1, 1, 1, 0);
INSERT INTO M_FwkPrintShijiManualSetting (GroupCode, SortOrder, FormName, ClassNameOmote, ClassNameUra, TeishutsuUse, JumenUse, Etc1Use, Etc2Use, HikaeUse, JimushoHikaeUse, IsActiveReports) VALUES ('HtsChihoC06x05x03x02', 790, '第六号様式別表五の三の二 労働者派遣等に関する明細書', 'HtsC06x05x03x02Edit', '', 1, 0, 1, 1, 1, 1, 0);
INSERT INTO M_FwkPrintShijiManualSetting (GroupCode, SortOrder, FormName, ClassNameOmote, ClassNameUra, TeishutsuUse, JumenUse, Etc1Use, Etc2Use, HikaeUse, JimushoHikaeUse, IsActiveReports) VALUES ('HtsChihoC06x05x04', 800, '第六号様式別表五の四 純支払利子に関する明細書', 'HtsC06x05x04Edit', '', 1, 0, 1, 1, 1, 1, 0);
INSERT INTO M_FwkPrintShijiManualSetting (GroupCode, SortOrder, FormName, ClassNameOmote, ClassNameUra, TeishutsuUse, JumenUse, Etc1Use, Etc2Use, HikaeUse, JimushoHikaeUse, IsActiveReports) VALUES ('HtsChihoC06x05x05', 810, '第六号様式別表五の五 純支払賃借料に関する明細書', 'HtsC06x05x05Edit', '', 1, 0, 1, 1, 1, 1, 0);
INSERT INTO M_FwkPrintShijiManualSetting (GroupCode, SortOrder, FormName, ClassNameOmote, ClassNameUra, TeishutsuUse, JumenUse, Etc1Use, Etc2Use, HikaeUse, JimushoHikaeUse, IsActiveReports) VALUES ('HtsChihoC06x05x06x03', 820, '第六号様式別表五の六の三 給与等の支給額が増加した場合の付加価値額の控除に関する明細書', 'HtsC06x05x06x03Edit', '', 1, 0, 1, 1, 1, 1, 0);
INSERT INTO M_FwkPrintShijiManualSetting (GroupCode, SortOrder, FormName, ClassNameOmote, ClassNameUra, TeishutsuUse, JumenUse, Etc1Use, Etc2Use, HikaeUse, JimushoHikaeUse, IsActiveReports) VALUES ('HtsChihoC06x06', 830, '第六号様式別表六 資本金等の額の計算に関する明細書', 'HtsC06x06Edit', '', 1, 0, 1, 1, 1, 1, 0);
INSERT INTO M_FwkPrintShijiManualSetting (GroupCode, SortOrder, FormName, ClassNameOmote, ClassNameUra, TeishutsuUse, JumenUse, Etc1Use, Etc2Use, HikaeUse, JimushoHikaeUse, IsActiveReports) VALUES ('HtsChihoC06x09', 840, '第六号様式別表九 欠損金額等及び災害損失金の控除明細書', 'HtsC06x09Edit', '', 1, 0, 1, 1, 1, 1, 0);
INSERT INTO M_FwkPrintShijiManualSetting (GroupCode, SortOrder, FormName, ClassNameOmote, ClassNameUra, TeishutsuUse, JumenUse, Etc1Use, Etc2Use, HikaeUse, JimushoHikaeUse, IsActiveReports) VALUES ('HtsChihoC06x11', 850, '第六号様式別表十一 繰越欠損金額の控除明細書', 'HtsC06x11Edit', '', 1, 0, 1, 1, 1, 1, 0);
INSERT INTO M_FwkPrintShijiManualSetting (GroupCode, SortOrder, FormName, ClassNameOmote, ClassNameUra, TeishutsuUse, JumenUse, Etc1Use, Etc2Use, HikaeUse, JimushoHikaeUse, IsActiveReports) VALUES ('HtsChihoC06x14', 860, '第六号様式別表十四 基準法人所得割額及び基準法人収入割額に関する計算書', 'HtsC06x14Edit', '', 1, 0, 1, 1, 1, 1, 0);
INSERT INTO M_FwkPrintShijiManualSetting (GroupCode, SortOrder, FormName, ClassNameOmote, ClassNameUra, TeishutsuUse, JumenUse, Etc1Use, Etc2Use, HikaeUse, JimushoHikaeUse, IsActiveReports) VALUES ('HtsC07x02Sono1', 870, '第七号の二様式(その一) 外国税額の控除に関する明細書', 'HtsC07x02Sono1Edit', '', 1, 0, 1, 1, 1, 1, 0);
INSERT INTO M_FwkPrintShijiManualSetting (GroupCode, SortOrder, FormName, ClassNameOmote, ClassNameUra, TeishutsuUse, JumenUse, Etc1Use, Etc2Use, HikaeUse, JimushoHikaeUse, IsActiveReports) VALUES ('HtsC07x02Sono2', 880, '第七号の二様式(その二) 外国税額の控除に関する明細書', 'HtsC07x02Sono2Edit', '', 1, 0, 1, 1, 1, 1, 0);
INSERT INTO M_FwkPrintShijiManualSetting (GroupCode, SortOrder, FormName, ClassNameOmote, ClassNameUra, TeishutsuUse, JumenUse, Etc1Use, Etc2Use, HikaeUse, JimushoHikaeUse, IsActiveReports) VALUES ('HtsC07x02x01', 890, '第七号の二様式別表一 控除対象外国法人税額に関する明細書', 'HtsC07x02x01Edit', '', 1, 0, 1, 1, 1, 1, 0);
INSERT INTO M_FwkPrintShijiManualSetting (GroupCode, SortOrder, FormName, ClassNameOmote, ClassNameUra, TeishutsuUse, JumenUse, Etc1Use, Etc2Use, HikaeUse, JimushoHikaeUse, IsActiveReports) VALUES ('HtsC07x02x02', 900, '第七号の二様式別表二 外国税額の控除限度額に関する明細書', 'HtsC07x02x02Edit', '', 1, 0, 1, 1, 1, 1, 0);
INSERT INTO M_FwkPrintShijiManualSetting (GroupCode, SortOrder, FormName, ClassNameOmote, ClassNameUra, TeishutsuUse, JumenUse, Etc1Use, Etc2Use, HikaeUse, JimushoHikaeUse, IsActiveReports) VALUES ('HtsWChiho07x03', 910, '第七号の三様式(ワープロ形式)', 'HtsWC07x03Edit', '', 1, 0, 1, 1, 1, 1, 0);
INSERT INTO M_FwkPrintShijiManualSetting (GroupCode, SortOrder, FormName, ClassNameOmote, ClassNameUra, TeishutsuUse, JumenUse, Etc1Use, Etc2Use, HikaeUse, JimushoHikaeUse, IsActiveReports) VALUES ('HtsChihoC10HiSeizo', 920, '第十号様式 課税標準の分割に関する明細書(非製造業)', 'HtsC10HiSeizoEdit', '', 1, 0, 1, 1, 1, 1, 0);
INSERT INTO M_FwkPrintShijiManualSetting (GroupCode, SortOrder, FormName, ClassNameOmote, ClassNameUra, TeishutsuUse, JumenUse, Etc1Use, Etc2Use, HikaeUse, JimushoHikaeUse, IsActiveReports) VALUES ('HtsChihoC10Seizo', 930, '第十号様式 課税標準の分割に関する明細書(製造業)', 'HtsC10SeizoEdit', '', 1, 0, 1, 1, 1, 1, 0);
INSERT INTO M_FwkPrintShijiManualSetting (GroupCode, SortOrder, FormName, ClassNameOmote, ClassNameUra, TeishutsuUse, JumenUse, Etc1Use, Etc2Use, HikaeUse, JimushoHikaeUse, IsActiveReports) VALUES ('HtsChihoC20', 940, '第二十号様式 市町村民税の確定申告書', 'HtsC20Edit', '', 1, 0, 1, 1, 1, 1, 0);
INSERT INTO M_FwkPrintShijiManualSetting (GroupCode, SortOrder, FormName, ClassNameOmote, ClassNameUra, TeishutsuUse, JumenUse, Etc1Use, Etc2Use, HikaeUse, JimushoHikaeUse, IsActiveReports) VALUES ('HtsChihoC20x02x05', 950, '第二十号様式別表二の五 均等割額の計算に関する明細書', 'HtsC20x02x05Edit', '', 1, 0, 1, 1, 1, 1, 0);
INSERT INTO M_FwkPrintShijiManualSetting (GroupCode, SortOrder, FormName, ClassNameOmote, ClassNameUra, TeishutsuUse, JumenUse, Etc1Use, Etc2Use, HikaeUse, JimushoHikaeUse, IsActiveReports) VALUES ('HtsC20x04', 960, '第二十号の四様式 法人税割額の控除に関する明細書', 'HtsC20x04Edit', '', 1, 0, 1, 1, 1, 1, 0);
INSERT INTO M_FwkPrintShijiManualSetting (GroupCode, SortOrder, FormName, ClassNameOmote, ClassNameUra, TeishutsuUse, JumenUse, Etc1Use, Etc2Use, HikaeUse, JimushoHikaeUse, IsActiveReports) VALUES ('HtsC20x04x01', 970, '第二十号の四様式別表一 控除対象外国法人税額に関する明細書', 'HtsC20x04x01Edit', '', 1, 0, 1, 1, 1, 1, 0);
INSERT INTO M_FwkPrintShijiManualSetting (GroupCode, SortOrder, FormName, ClassNameOmote, ClassNameUra, TeishutsuUse, JumenUse, Etc1Use, Etc2Use, HikaeUse, JimushoHikaeUse, IsActiveReports) VALUES ('HtsC20x04x02', 980, '第二十号の四様式別表二 外国税額の控除限度額に関する明細書', 'HtsC20x04x02Edit', '', 1, 0, 1, 1, 1, 1, 0);
INSERT INTO M_FwkPrintShijiManualSetting (GroupCode, SortOrder, FormName, ClassNameOmote, ClassNameUra, TeishutsuUse, JumenUse, Etc1Use, Etc2Use, HikaeUse, JimushoHikaeUse, IsActiveReports) VALUES ('HtsWChiho20x05', 990, '第二十号の五様式(ワープロ形式)', 'HtsWC20x05Edit', '', 1, 0, 1, 1, 1, 1, 0);
INSERT INTO M_FwkPrintShijiManualSetting (GroupCode, SortOrder, FormName, ClassNameOmote, ClassNameUra, TeishutsuUse, JumenUse, Etc1Use, Etc2Use, HikaeUse, JimushoHikaeUse, IsActiveReports) VALUES ('HtsChihoC22x02', 1000, '第二十二号の二様式 課税標準の分割に関する明細書', 'HtsC22x02Edit', '', 1, 0, 1, 1, 1, 1, 0);
INSERT INTO M_FwkPrintShijiManualSetting (GroupCode, SortOrder, FormName, ClassNameOmote, ClassNameUra, TeishutsuUse, JumenUse, Etc1Use, Etc2Use, HikaeUse, JimushoHikaeUse, IsActiveReports) VALUES ('HtsIryoHojinShotoku', 1010, '医療法人等の所得金額の計算書', 'HtsIryoHojinShotokuEdit', '', 1, 0, 1, 1, 1, 1, 0);
INSERT INTO M_FwkPrintShijiManualSetting (GroupCode, SortOrder, FormName, ClassNameOmote, ClassNameUra, TeishutsuUse, JumenUse, Etc1Use, Etc2Use, HikaeUse, JimushoHikaeUse, IsActiveReports) VALUES ('HtsShityoson', 1020, '第二十号様式 市町村民税の確定申告書', 'HtsC20Edit', '', 1, 0, 1, 1, 1, 1, 0);
INSERT INTO M_FwkPrintShijiManualSetting (GroupCode, SortOrder, FormName, ClassNameOmote, ClassNameUra, TeishutsuUse, JumenUse, Etc1Use, Etc2Use, HikaeUse, JimushoHikaeUse, IsActiveReports) VALUES ('HtsShityoson', 1030, '第二十号様式別表二の五 均等割額の計算に関する明細書', 'HtsC20x02x05Edit', '', 1, 0, 1, 1, 1, 1, 0);
INSERT INTO M_FwkPrintShijiManualSetting (GroupCode, SortOrder, FormName, ClassNameOmote, ClassNameUra, TeishutsuUse, JumenUse, Etc1Use, Etc2Use, HikaeUse, JimushoHikaeUse, IsActiveReports) VALUES ('HtsShityoson', 1050, '第二十号の四様式 法人税割額の控除に関する明細書', 'HtsC20x04Edit', '', 1, 0, 1, 1, 1, 1, 0);
INSERT INTO M_FwkPrintShijiManualSetting (GroupCode, SortOrder, FormName, ClassNameOmote, ClassNameUra, TeishutsuUse, JumenUse, Etc1Use, Etc2Use, HikaeUse, JimushoHikaeUse, IsActiveReports) VALUES ('HtsShityoson', 1060, '第二十号の四様式別表一 控除対象外国法人税額に関する明細書', 'HtsC20x04x01Edit', '', 1, 0, 1, 1, 1, 1, 0);
INSERT INTO M_FwkPrintShijiManualSetting (GroupCode, SortOrder, FormName, ClassNameOmote, ClassNameUra, TeishutsuUse, JumenUse, Etc1Use, Etc2Use, HikaeUse, JimushoHikaeUse, IsActiveReports) VALUES ('HtsShityoson', 1070, '第二十号の四様式別表二 外国税額の控除限度額に関する明細書', 'HtsC20x04x02Edit', '', 1, 0, 1, 1, 1, 1, 0);
INSERT INTO M_FwkPrintShijiManualSetting (GroupCode, SortOrder, FormName, ClassNameOmote, ClassNameUra, TeishutsuUse, JumenUse, Etc1Use, Etc2Use, HikaeUse, JimushoHikaeUse, IsActiveReports) VALUES ('HtsShityoson', 1080, '第二十号の五様式(ワープロ形式)', 'HtsWC20x05Edit', '', 1, 0, 1, 1, 1, 1, 0);
INSERT INTO M_FwkPrintShijiManualSetting (GroupCode, SortOrder, FormName, ClassNameOmote, ClassNameUra, TeishutsuUse, JumenUse, Etc1Use, Etc2Use, HikaeUse, JimushoHikaeUse, IsActiveReports) VALUES ('HtsYoteiC06x04x03', 1090, '第六号様式別表四の三 均等割額の計算に関する明細書(予定申告)', 'HtsY06x04x03Edit', '', 1, 0, 1, 1, 1, 1, 0);
INSERT INTO M_FwkPrintShijiManualSetting (GroupCode, SortOrder, FormName, ClassNameOmote, ClassNameUra, TeishutsuUse, JumenUse, Etc1Use, Etc2Use, HikaeUse, JimushoHikaeUse, IsActiveReports) VALUES ('HtsYoteiDofuken', 1100, '第六号の三様式 道府県民税・事業税の予定申告書', 'HtsYoteiDofukenEdit', '', 1, 0, 1, 1, 1, 1, 0);
INSERT INTO M_FwkPrintShijiManualSetting (GroupCode, SortOrder, FormName, ClassNameOmote, ClassNameUra, TeishutsuUse, JumenUse, Etc1Use, Etc2Use, HikaeUse, JimushoHikaeUse, IsActiveReports) VALUES ('HtsYoteiDofukenSono2', 1110, '第六号の三様式(その二) 道府県民税・事業税の予定申告書', 'HtsYoteiDofukenSono2Edit', '', 1, 0, 1, 1, 1, 1, 0);
INSERT INTO M_FwkPrintShijiManualSetting (GroupCode, SortOrder, FormName, ClassNameOmote, ClassNameUra, TeishutsuUse, JumenUse, Etc1Use, Etc2Use, HikaeUse, JimushoHikaeUse, IsActiveReports) VALUES ('HtsYoteiDofukenSono2Jiyo', 1120, '第六号の三様式(その二)次葉', 'HtsYoteiDofukenSono2JiyoEdit', '', 1, 0, 1, 1, 1, 1, 0);
INSERT INTO M_FwkPrintShijiManualSetting (GroupCode, SortOrder, FormName, ClassNameOmote, ClassNameUra, TeishutsuUse, JumenUse, Etc1Use, Etc2Use, HikaeUse, JimushoHikaeUse, IsActiveReports) VALUES ('HtsYoteiC20x03', 1130, '第二十号の三様式 市町村民税の予定申告書', 'HtsC20x03Edit', '', 1, 0, 1, 1, 1, 1, 0);
INSERT INTO M_FwkPrintShijiManualSetting (GroupCode, SortOrder, FormName, ClassNameOmote, ClassNameUra, TeishutsuUse, JumenUse, Etc1Use, Etc2Use, HikaeUse, JimushoHikaeUse, IsActiveReports) VALUES ('HtsNofuzeiNofu', 1140, '納付税額一覧表', 'HtsNoufuListEdit', '', 0, 0, 1, 0, 0, 0, 0);
INSERT INTO M_FwkPrintShijiManualSetting (GroupCode, SortOrder, FormName, ClassNameOmote, ClassNameUra, TeishutsuUse, JumenUse, Etc1Use, Etc2Use, HikaeUse, JimushoHikaeUse, IsActiveReports) VALUES ('HtsNofuzeiJigyo', 1150, '都道府県別納付税額一覧表', 'HtsJigyoListEdit', '', 0, 0, 1, 0, 0, 0, 0);
INSERT INTO M_FwkPrintShijiManualSetting (GroupCode, SortOrder, FormName, ClassNameOmote, ClassNameUra, TeishutsuUse, JumenUse, Etc1Use, Etc2Use, HikaeUse, JimushoHikaeUse, IsActiveReports) VALUES ('HtsNofuzeiShityo', 1160, '市町村別納付税額一覧表', 'HtsShityoListEdit', '', 0, 0, 1, 0, 0, 0, 0);
INSERT INTO M_FwkPrintShijiManualSetting (GroupCode, SortOrder, FormName, ClassNameOmote, ClassNameUra, TeishutsuUse, JumenUse, Etc1Use, Etc2Use, HikaeUse, JimushoHikaeUse, IsActiveReports) VALUES ('HtsNoufuZeiExcel', 1170, '納付税額一覧表(Excel)', 'HtsNoufuZeiExcelEdit', '', 0, 0, 1, 0, 0, 0, 0);
INSERT INTO M_FwkPrintShijiManualSetting (GroupCode, SortOrder, FormName, ClassNameOmote, ClassNameUra, TeishutsuUse, JumenUse, Etc1Use, Etc2Use, HikaeUse, JimushoHikaeUse, IsActiveReports) VALUES ('HtsNofuHojin', 1180, '法人税納付書', 'HtsNofuHojinEdit', '', 0, 0, 1, 0, 0, 0, 0);
INSERT INTO M_FwkPrintShijiManualSetting (GroupCode, SortOrder, FormName, ClassNameOmote, ClassNameUra, TeishutsuUse, JumenUse, Etc1Use, Etc2Use, HikaeUse, JimushoHikaeUse, IsActiveReports) VALUES ('HtsNofushoChihoHojin', 1190, '地方法人税納付書', 'HtsNofushoChihoHojinEdit', '', 0, 0, 1, 0, 0, 0, 0);
INSERT INTO M_FwkPrintShijiManualSetting (GroupCode, SortOrder, FormName, ClassNameOmote, ClassNameUra, TeishutsuUse, JumenUse, Etc1Use, Etc2Use, HikaeUse, JimushoHikaeUse, IsActiveReports) VALUES ('HtsNofuDofuken', 1200, '道府県民税・事業税納付書', 'HtsNofuDofukenEdit', '', 0, 0, 1, 0, 0, 0, 0);
INSERT INTO M_FwkPrintShijiManualSetting (GroupCode, SortOrder, FormName, ClassNameOmote, ClassNameUra, TeishutsuUse, JumenUse, Etc1Use, Etc2Use, HikaeUse, JimushoHikaeUse, IsActiveReports) VALUES ('HtsNofuShityo', 1210, '市町村民税納付書', 'HtsNofuShityoEdit', '', 0, 0, 1, 0, 0, 0, 0);
INSERT INTO M_FwkPrintShijiManualSetting (GroupCode, SortOrder, FormName, ClassNameOmote, ClassNameUra, TeishutsuUse, JumenUse, Etc1Use, Etc2Use, HikaeUse, JimushoHikaeUse, IsActiveReports) VALUES ('HtsYoteiNofuDofuken', 1220, '道府県民税・事業税納付書(予定)', 'HtsYoteiNofuDofukenEdit', '', 0, 0, 1, 0, 0, 0, 0);
INSERT INTO M_FwkPrintShijiManualSetting (GroupCode, SortOrder, FormName, ClassNameOmote, ClassNameUra, TeishutsuUse, JumenUse, Etc1Use, Etc2Use, HikaeUse, JimushoHikaeUse, IsActiveReports) VALUES ('HtsYoteiNofuShityo', 1230, '市町村民税納付書(予定)', 'HtsYoteiNofuShityoEdit', '', 0, 0, 1, 0, 0, 0, 0);
INSERT INTO M_FwkPrintShijiManualSetting (GroupCode, SortOrder, FormName, ClassNameOmote, ClassNameUra, TeishutsuUse, JumenUse, Etc1Use, Etc2Use, HikaeUse, JimushoHikaeUse, IsActiveReports) VALUES ('KktFurikaeNozei', 1240, '納付税額一覧表', 'HtsNoufuListEdit', '', 0, 0, 1, 0, 0, 0, 0);
INSERT INTO M_FwkPrintShijiManualSetting (GroupCode, SortOrder, FormName, ClassNameOmote, ClassNameUra, TeishutsuUse, JumenUse, Etc1Use, Etc2Use, HikaeUse, JimushoHikaeUse, IsActiveReports) VALUES ('KktFurikaeNozei', 1250, '法人税納付書', 'HtsNofuHojinEdit', '', 0, 0, 1, 0, 0, 0, 0);
INSERT INTO M_FwkPrintShijiManualSetting (GroupCode, SortOrder, FormName, ClassNameOmote, ClassNameUra, TeishutsuUse, JumenUse, Etc1Use, Etc2Use, HikaeUse, JimushoHikaeUse, IsActiveReports) VALUES ('KktFurikaeNozei', 1260, '地方法人税納付書', 'HtsNofushoChihoHojinEdit', '', 0, 0, 1, 0, 0, 0, 0);
INSERT INTO M_FwkPrintShijiManualSetting (GroupCode, SortOrder, FormName, ClassNameOmote, ClassNameUra, TeishutsuUse, JumenUse, Etc1Use, Etc2Use, HikaeUse, JimushoHikaeUse, IsActiveReports) VALUES ('KktFurikaeNozei', 1270, '道府県民税・事業税納付書', 'HtsNofuDofukenEdit', '', 0, 0, 1, 0, 0, 0, 0);
INSERT INTO M_FwkPrintShijiManualSetting (GroupCode, SortOrder, FormName, ClassNameOmote, ClassNameUra, TeishutsuUse, JumenUse, Etc1Use, Etc2Use, HikaeUse, JimushoHikaeUse, IsActiveReports) VALUES ('KktFurikaeNozei', 1280, '市町村民税納付書', 'HtsNofuShityoEdit', '', 0, 0, 1, 0, 0, 0, 0);

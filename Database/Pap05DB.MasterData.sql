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
-- menu finds nothing to convert
INSERT INTO M_HtsBasicInfo2025 (JimushoID, NaibuID, HojinKbn, ShinkokuKbn, HiChushoHojinKbn, SeisanHojinKbn, UpdateVersion, LastUpdateUserID, LastUpdateTime)
VALUES ('0001', 1, '1', '1', '0', '0', '20250901', 'user01', '2025-04-01');

INSERT INTO M_HtsBeppyoRelation2025 (JimushoID, NaibuID, HojinKojinRendoKbn, TreePageOrderKbn, ShotokuCalcStyleKbn, LastUpdateUserID, LastUpdateTime)
VALUES ('0001', 1, 0, 0, 0, 'user01', '2025-04-01');

INSERT INTO M_HtsJigyoshoInfo2025 (JimushoID, NaibuID, JigyoshoNumber, ShichosonCode, JigyoshoName, ShuJigyoshoKbn, Todoufuken, Address, Tsukisu, LastUpdateUserID, LastUpdateTime)
VALUES ('0001', 1, 1, '131016', '本店', 1, '13', '東京都千代田区見本町二丁目2番2号', 12, 'user01', '2025-04-01');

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

-- Prefectures and municipalities of the sample
INSERT INTO M_CmmTodofukenCode (TodofukenCode, TodofukenName, LastUpdateUserID, LastUpdateTime) VALUES ('13', '東京都', 'user01', '2025-04-01');
INSERT INTO M_CmmTodofukenCode (TodofukenCode, TodofukenName, LastUpdateUserID, LastUpdateTime) VALUES ('14', '神奈川県', 'user01', '2025-04-01');
INSERT INTO M_CmmTodofukenCode (TodofukenCode, TodofukenName, LastUpdateUserID, LastUpdateTime) VALUES ('27', '大阪府', 'user01', '2025-04-01');
INSERT INTO M_CmmShikuchosonCode (Todofuken, ShikuchosonCode, ShikuchosonName, ShikuchosonKbn, LastUpdateUserID, LastUpdateTime) VALUES ('13', '131016', '千代田区', '1', 'user01', '2025-04-01');
INSERT INTO M_CmmShikuchosonCode (Todofuken, ShikuchosonCode, ShikuchosonName, ShikuchosonKbn, LastUpdateUserID, LastUpdateTime) VALUES ('14', '141003', '横浜市', '0', 'user01', '2025-04-01');
INSERT INTO M_CmmShikuchosonCode (Todofuken, ShikuchosonCode, ShikuchosonName, ShikuchosonKbn, LastUpdateUserID, LastUpdateTime) VALUES ('27', '271004', '大阪市', '0', 'user01', '2025-04-01');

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

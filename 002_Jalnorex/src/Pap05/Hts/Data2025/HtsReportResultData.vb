Namespace Pap05.Hts.Data2025
	'********************************************************************************
	'　機能：法人税申告プレビュー結果を定義する
	'　備考：
	'********************************************************************************
	<Framework.Library.Attribute.ClassVersion("11.4.3")> _
	Public Class HtsReportResultData

		'********************************************************************************
		'　機能：印刷データの結果を出力するクラス
		'　備考：
		'********************************************************************************
		Public Class HtsPrintResultData
			Inherits Framework.Data.ResultData

			'********************************************************************************
			'　機能：印刷データを検索する
			'　引数：TypeDataSetId - 取得するデータのID
			'　戻値：該当するデータセット
			'　備考：
			'********************************************************************************
			Public Function FindDataset(ByVal TypeDataSetId As String) As System.Data.DataSet
				' Keys are the dataset type names, not the property names. For example,
				' "HtsB01Data" returns the object behind HtsB01ResultData, and
				' "HtsKomokuGuideData" returns the object behind HtsKomokuGuide. The string match
				' follows the Option Compare setting, and under the default Binary setting the key
				' must match in case exactly. Each branch returns the live instance held in the
				' field. Since every field starts as a new instance, a known key yields an empty
				' dataset rather than Nothing, unless a setter stored Nothing. Every returned
				' object is widened to System.Data.DataSet, so each type held here must derive
				' from DataSet.
				Select Case TypeDataSetId
					' Select Case tests the Case strings from top to bottom and runs only the
					' first branch that matches. Control never falls through into a later branch.
					' VB string comparison treats Nothing as equal to the empty string, and no
					' Case here is empty, so a Nothing or "" argument reaches Case Else. For
					' example, FindDataset("CmmBankData") stops at this branch and returns the
					' object that CmmBankResultData exposes.
					Case "CmmBankData"
						' The returned reference is the field that CmmBankResultData reads and
						' writes. After a caller assigns a new CmmBankData through that property,
						' this key returns the new object, and the earlier one can no longer be
						' reached by any key.
						Return mCmmBankData
					' VB does not reject a Case string that appears twice in one Select Case. If a
					' key were added a second time lower down, only the first of the two branches
					' would ever run, and the second field would be reachable only through its
					' property.
					Case "CmmCommonVersionCheckListData"
						Return mCmmCommonVersionCheckListData
					Case "CmmHomukyokuData"
						Return mCmmHomukyokuData
					' Each Case is a literal string and is not tied to the type it returns. If the
					' type CmmJimushoInfoData were renamed, this key would keep matching the old
					' text, and callers that pass the new type name would get Nothing.
					Case "CmmJimushoInfoData"
						Return mCmmJimushoInfoData
					' "CmmKomokuGuideData" and the later "HtsKomokuGuideData" are two keys with
					' two separate fields. CmmKomokuGuideResultData and HtsKomokuGuide reach
					' different objects, so rows filled into one never appear under the other key.
					Case "CmmKomokuGuideData"
						Return mCmmKomokuGuideData
					Case "CmmKomonsakiBankData"
						Return mCmmKomonsakiBankData
					Case "CmmKomonsakiBumonInfoData"
						Return mCmmKomonsakiBumonInfoData
					Case "CmmKomonsakiEigyoSeisekiData"
						Return mCmmKomonsakiEigyoSeisekiData
					Case "CmmKomonsakiHenkoInfoData"
						Return mCmmKomonsakiHenkoInfoData
					' Keys that begin with "CmmKomonsaki" map one to one onto properties whose
					' names replace the final "Data" with "ResultData". For example,
					' "CmmKomonsakiInfoData" returns the object behind CmmKomonsakiInfoResultData.
					' The property name is not a key, so FindDataset("CmmKomonsakiInfoResultData")
					' reaches Case Else and returns Nothing.
					Case "CmmKomonsakiInfoData"
						Return mCmmKomonsakiInfoData
					Case "CmmKomonsakiJigyoshoInfoData"
						Return mCmmKomonsakiJigyoshoInfoData
					Case "CmmKomonsakiKabunushiDozokuData"
						Return mCmmKomonsakiKabunushiDozokuData
					Case "CmmKomonsakiKeiriTantoshaData"
						Return mCmmKomonsakiKeiriTantoshaData
					Case "CmmKomonsakiNozeishaKazokuData"
						Return mCmmKomonsakiNozeishaKazokuData
					' Long keys such as "CmmKomonsakiShohizeiTodokeInfoData" must be passed in
					' full. Select Case does no prefix or partial matching, so a key that is one
					' character short or long returns Nothing.
					Case "CmmKomonsakiShohizeiTodokeInfoData"
						Return mCmmKomonsakiShohizeiTodokeInfoData
					Case "CmmKomonsakiShoriKbnData"
						Return mCmmKomonsakiShoriKbnData
					Case "CmmKomonsakiSoshikizuInfoData"
						Return mCmmKomonsakiSoshikizuInfoData
					Case "CmmKomonsakiYakuinInfoData"
						Return mCmmKomonsakiYakuinInfoData
					Case "CmmKomonsakiZeimuDairiData"
						Return mCmmKomonsakiZeimuDairiData
					Case "CmmKomonsakiZeiShinkokuInfoData"
						Return mCmmKomonsakiZeiShinkokuInfoData
					Case "CmmKoshoninYakubaData"
						Return mCmmKoshoninYakubaData
					' "CmmMylinkData" and "CmmMylinkDefaultInfoData" share a prefix. Each Case
					' compares the whole string, so neither key matches the other, and a shortened
					' key such as "CmmMylink" returns Nothing.
					Case "CmmMylinkData"
						Return mCmmMylinkData
					Case "CmmMylinkDefaultInfoData"
						Return mCmmMylinkDefaultInfoData
					Case "CmmShakaihokenJimushoData"
						Return mCmmShakaihokenJimushoData
					Case "CmmShikuchosonCodeData"
						Return mCmmShikuchosonCodeData
					' "CmmShikuchosonYakubaData" and "CmmKoshoninYakubaData" above both end in
					' "YakubaData" but are separate keys with separate fields. Sharing an ending
					' does not link the datasets.
					Case "CmmShikuchosonYakubaData"
						Return mCmmShikuchosonYakubaData
					Case "CmmShokuinInfoData"
						Return mCmmShokuinInfoData
					Case "CmmTodofukenCodeData"
						Return mCmmTodofukenCodeData
					Case "CmmTodofukenZeiJimushoData"
						Return mCmmTodofukenZeiJimushoData
					Case "CmmZaimuInyoKomonsakiData"
						Return mCmmZaimuInyoKomonsakiData
					Case "CmmZeimushoData"
						Return mCmmZeimushoData
					Case "CmmZeirishiInfoData"
						Return mCmmZeirishiInfoData
					' This is the last key with the "Cmm" prefix before the "Hts" keys. Grouping
					' by prefix only keeps the list readable. Matching would be unchanged in any
					' order, because each key appears once.
					Case "CmmZipCodeData"
						Return mCmmZipCodeData
					' From here on the keys start with "Hts". The whole string must match, so
					' under the Binary setting a key that differs in the case of one letter, such
					' as "htsBasicInfoData", skips every branch and returns Nothing.
					Case "HtsBasicInfoData"
						Return mHtsBasicInfoData
					Case "HtsInyoKamokuData"
						Return mHtsInyoKamokuData
					' "HtsBeppyoRelationData" and "HtsBeppyoAutoTenkiData" are separate keys and
					' separate objects. Filling one leaves the other as it was, which is the empty
					' instance made by its field initializer if nothing else set it.
					Case "HtsBeppyoRelationData"
						Return mHtsBeppyoRelationData
					Case "HtsBeppyoAutoTenkiData"
						Return mHtsBeppyoAutoTenkiData
					Case "HtsJigyoshoInfoData"
						Return mHtsJigyoshoInfoData
					' For most keys the property carries the key's name with "ResultData" in place
					' of "Data". This key is backed by the property HtsKomokuGuide, which has no
					' such suffix, so a search for "HtsKomokuGuideResultData" finds nothing.
					Case "HtsKomokuGuideData"
						Return mHtsKomokuGuideData
					' "HtsB010CommonData" has three digits after the "B", while the next key,
					' "HtsB01Data", has two. The strings differ, so each selects its own field,
					' and a dropped zero sends the caller to the other dataset rather than to
					' Nothing.
					Case "HtsB010CommonData"
						Return mHtsB010CommonData
					' The key is the type name HtsB01Data, not the property name HtsB01ResultData.
					' FindDataset("HtsB01ResultData") matches no branch and returns Nothing.
					Case "HtsB01Data"
						' This branch goes through the property HtsB01ResultData rather than a
						' field. The getter returns the field _HtsB01ResultData, so the result is
						' the same object.
						Return HtsB01ResultData
					Case "HtsB02Data"
						Return mHtsB02Data
					' Many forms have two keys, one ending in "Data" and one ending in
					' "MeisaiData", for example "HtsB02Data" and "HtsB02MeisaiData". Each key
					' selects its own field, so one call returns only one of the pair. A caller
					' that needs both must call FindDataset once for each key.
					Case "HtsB02MeisaiData"
						Return mHtsB02MeisaiData
					Case "HtsB03x01Data"
						Return mHtsB03x01Data
					Case "HtsB04Data"
						Return mHtsB04Data
					' "HtsB04KasanMeisaiData" and "HtsB04GenzanMeisaiData" are two detail keys
					' beside the single "HtsB04Data" key, each with its own field. Adding another
					' detail dataset for this form needs a new Case here, a Dispose line and a
					' property with its field.
					Case "HtsB04KasanMeisaiData"
						Return mHtsB04KasanMeisaiData
					Case "HtsB04GenzanMeisaiData"
						Return mHtsB04GenzanMeisaiData
					Case "HtsB05x01Data"
						Return mHtsB05x01Data
					Case "HtsB05x01MeisaiData"
						Return mHtsB05x01MeisaiData
					' "HtsB05x01fData" differs from "HtsB05x01Data" by one letter. Each is an
					' exact key for its own field, so a caller that drops the "f" gets the other
					' form's dataset rather than Nothing, and the return value does not show the
					' slip.
					Case "HtsB05x01fData"
						Return mHtsB05x01fData
					Case "HtsB05x01fMeisaiData"
						Return mHtsB05x01fMeisaiData
					Case "HtsB05x02Data"
						Return mHtsB05x02Data
					Case "HtsB06x01Data"
						Return mHtsB06x01Data
					' The three B06x01 detail keys ("Kobetsu", "Kamben" and "Other") each reach a
					' field of their own. None of them is filled from another by anything in this
					' class.
					Case "HtsB06x01KobetsuMeisaiData"
						Return mHtsB06x01KobetsuMeisaiData
					Case "HtsB06x01KambenMeisaiData"
						Return mHtsB06x01KambenMeisaiData
					Case "HtsB06x01OtherMeisaiData"
						Return mHtsB06x01OtherMeisaiData
					Case "HtsB06x02Data"
						Return mHtsB06x02Data
					Case "HtsB06x02KasanMeisaiData"
						Return mHtsB06x02KasanMeisaiData
					Case "HtsB06x02GenzanMeisaiData"
						Return mHtsB06x02GenzanMeisaiData
					' "HtsB06x02x02Data" and "HtsB06x02Data" are separate keys. The extra "x02"
					' segment selects a different field, and neither key matches the other as a
					' prefix.
					Case "HtsB06x02x02Data"
						Return mHtsB06x02x02Data
					Case "HtsB06x03Data"
						Return mHtsB06x03Data
					Case "HtsB06x03MeisaiData"
						Return mHtsB06x03MeisaiData
					' As with B05x01f, "HtsB06x03fx01Data" and "HtsB06x03Data" each select their
					' own field, so a mistyped key can return a valid but unrelated dataset.
					Case "HtsB06x03fx01Data"
						Return mHtsB06x03fx01Data
					Case "HtsB06x03fx01MeisaiData"
						Return mHtsB06x03fx01MeisaiData
					Case "HtsB06x04Data"
						Return mHtsB06x04Data
					Case "HtsB06x04MeisaiData"
						Return mHtsB06x04MeisaiData
					Case "HtsB06x07Data"
						' From here on, several branches read through properties backed by
						' underscore fields. Each getter returns its field unchanged, so this
						' behaves exactly like the direct field reads.
						Return HtsB06x07ResultData
					' Setting HtsB06x09ResultData replaces the field this getter returns, so a
					' later FindDataset("HtsB06x09Data") returns the new object. Reading through
					' the getter or through the field gives the same reference.
					Case "HtsB06x09Data"
						Return HtsB06x09ResultData
					Case "HtsB06x10Data"
						Return HtsB06x10ResultData
					Case "HtsB06x11Data"
						Return HtsB06x11ResultData
					' Here both the key and the property keep the "x" before "Uriage":
					' "HtsB06x11xUriageMeisaiData" maps to HtsB06x11xUriageMeisaiResultData. The
					' C10 entries further down keep the "x" in the key but not in the property
					' name.
					Case "HtsB06x11xUriageMeisaiData"
						Return HtsB06x11xUriageMeisaiResultData
					Case "HtsB06x11xShikenMeisaiData"
						Return HtsB06x11xShikenMeisaiResultData
					Case "HtsB06x12Data"
						Return HtsB06x12ResultData
					' The digit is part of the key. "HtsB06x12Meisai2Data" has a Case, but
					' "HtsB06x12MeisaiData" has none and returns Nothing.
					Case "HtsB06x12Meisai2Data"
						Return HtsB06x12Meisai2ResultData
					Case "HtsB06x15Data"
						Return HtsB06x15ResultData
					Case "HtsB06x15MeisaiData"
						Return HtsB06x15MeisaiResultData
					Case "HtsB06x23Data"
						Return HtsB06x23ResultData
					Case "HtsB06x23MeisaiData"
						Return HtsB06x23MeisaiResultData
					Case "HtsB06x24Data"
						Return HtsB06x24ResultData
					' "HtsB06x24f1Data" and "HtsB06x24Data" are separate keys and separate
					' objects. The "f1" segment cannot be left out, because no partial match is
					' made.
					Case "HtsB06x24f1Data"
						Return HtsB06x24f1ResultData
					Case "HtsB06x24f1MeisaiData"
						Return HtsB06x24f1MeisaiResultData
					' These two keys carry no form number, yet they sit among the B06 keys.
					' Position in the Select Case changes nothing, because each key appears once
					' and only an exact match selects a branch.
					Case "HtsTokubetsuKojoMeisaiData"
						Return HtsTokubetsuKojoMeisaiResultData
					Case "HtsChokaKoseigakuMeisaiData"
						Return HtsChokaKoseigakuMeisaiResultData
					' The B07x01 pair is read straight from m-prefixed fields, while the B07x03
					' and B07x04 pairs just below go through properties. Both routes return the
					' stored reference unchanged.
					Case "HtsB07x01Data"
						Return mHtsB07x01Data
					Case "HtsB07x01MeisaiData"
						Return mHtsB07x01MeisaiData
					Case "HtsB07x03Data"
						Return HtsB07x03ResultData
					Case "HtsB07x03MeisaiData"
						Return HtsB07x03MeisaiResultData
					Case "HtsB07x04Data"
						Return HtsB07x04ResultData
					Case "HtsB07x04MeisaiData"
						Return HtsB07x04MeisaiResultData
					' The B08x01 form has one header key and four detail keys, each reaching its
					' own field. A caller that needs all of them looks each one up by its own
					' string.
					Case "HtsB08x01Data"
						Return mHtsB08x01Data
					Case "HtsB08x01RenketsuMeisaiData"
						Return mHtsB08x01RenketsuMeisaiData
					Case "HtsB08x01KankeiMeisaiData"
						Return mHtsB08x01KankeiMeisaiData
					Case "HtsB08x01OtherMeisaiData"
						Return mHtsB08x01OtherMeisaiData
					' The key spells "Hishihai" with a lower-case "s", matching the type
					' HtsB08x01HishihaiMeisaiData. The property is
					' HtsB08x01HiShihaiMeisaiResultData. Under the Binary setting,
					' FindDataset("HtsB08x01HiShihaiMeisaiData") misses this branch and returns
					' Nothing.
					Case "HtsB08x01HishihaiMeisaiData"
						Return mHtsB08x01HishihaiMeisaiData
					Case "HtsB10x08Data"
						Return mHtsB10x08Data
					Case "HtsB10x08MeisaiData"
						Return mHtsB10x08MeisaiData
					Case "HtsB11x01Data"
						Return mHtsB11x01Data
					Case "HtsB11x01MeisaiData"
						Return mHtsB11x01MeisaiData
					' "HtsB11x01x02Data" and "HtsB11x01Data" are distinct keys, and so are their
					' "MeisaiData" partners. The four strings select four fields.
					Case "HtsB11x01x02Data"
						Return mHtsB11x01x02Data
					Case "HtsB11x01x02MeisaiData"
						Return mHtsB11x01x02MeisaiData
					Case "HtsB11x02Data"
						Return mHtsB11x02Data
					Case "HtsB14x02Data"
						Return mHtsB14x02Data
					Case "HtsB14x02MeisaiData"
						Return mHtsB14x02MeisaiData
					Case "HtsB14x06Data"
						Return HtsB14x06ResultData
					Case "HtsB14x06MeisaiData"
						Return HtsB14x06MeisaiResultData
					' "HtsB14x09Data" has no matching "HtsB14x09MeisaiData" key. Only the single
					' dataset is held for this form, so a lookup by that detail name returns
					' Nothing.
					Case "HtsB14x09Data"
						Return HtsB14x09ResultData
					Case "HtsB15Data"
						Return mHtsB15Data
					Case "HtsB15MeisaiData"
						Return mHtsB15MeisaiData
					Case "HtsB16x01Data"
						Return mHtsB16x01Data
					Case "HtsB16x01MeisaiData"
						Return mHtsB16x01MeisaiData
					Case "HtsB16x02Data"
						Return mHtsB16x02Data
					Case "HtsB16x02MeisaiData"
						Return mHtsB16x02MeisaiData
					Case "HtsB16x04Data"
						Return mHtsB16x04Data
					Case "HtsB16x04MeisaiData"
						Return mHtsB16x04MeisaiData
					Case "HtsB16x06Data"
						Return mHtsB16x06Data
					' "HtsB16x06KintoMeisaiData" and "HtsB16x06IchijiMeisaiData" are two detail
					' keys beside "HtsB16x06Data". Each has its own field and its own Dispose
					' line.
					Case "HtsB16x06KintoMeisaiData"
						Return mHtsB16x06KintoMeisaiData
					Case "HtsB16x06IchijiMeisaiData"
						Return mHtsB16x06IchijiMeisaiData
					Case "HtsB16x07Data"
						Return mHtsB16x07Data
					Case "HtsB16x07MeisaiData"
						Return mHtsB16x07MeisaiData
					' "HtsB16x08Data" has no detail key, unlike the other B16 forms around it.
					Case "HtsB16x08Data"
						Return mHtsB16x08Data
					Case "HtsB16x10Data"
						Return mHtsB16x10Data
					Case "HtsB16x10MeisaiData"
						Return mHtsB16x10MeisaiData
					' The Saigai keys come in header and detail pairs, each read through its
					' property. "HtsSaigaiSonshitsuData" and "HtsSaigaiSonkinData" share a prefix
					' but are compared as whole strings, so neither matches the other.
					Case "HtsSaigaiSonshitsuData"
						Return HtsSaigaiSonshitsuResultData
					Case "HtsSaigaiSonshitsuMeisaiData"
						Return HtsSaigaiSonshitsuMeisaiResultData
					Case "HtsSaigaiSonkinData"
						Return HtsSaigaiSonkinResultData
					Case "HtsSaigaiSonkinMeisaiData"
						Return HtsSaigaiSonkinMeisaiResultData
					Case "HtsSaigaiEkikinData"
						Return HtsSaigaiEkikinResultData
					Case "HtsSaigaiEkikinMeisaiData"
						Return HtsSaigaiEkikinMeisaiResultData
					' "HtsKampuSeikyushoData" is read from an m-prefixed field, while the two
					' "HtsSaigaiKampuSeikyu" keys that follow are read through properties. The
					' three keys select three separate objects.
					Case "HtsKampuSeikyushoData"
						Return mHtsKampuSeikyushoData
					Case "HtsSaigaiKampuSeikyuCommonData"
						Return HtsSaigaiKampuSeikyuCommonResultData
					Case "HtsSaigaiKampuSeikyuData"
						Return HtsSaigaiKampuSeikyuResultData
					Case "HtsSaigaiKessonData"
						Return HtsSaigaiKessonResultData
					' Every key starting "HtsWB" is read through a property. The "W" is part of
					' the key, so "HtsWB06x05x02Data" has a Case, while "HtsB06x05x02Data" has
					' none and returns Nothing.
					Case "HtsWB06x05x02Data"
						Return HtsWB06x05x02ResultData
					Case "HtsWB06x22Data"
						Return HtsWB06x22ResultData
					Case "HtsWB08x02Data"
						Return HtsWB08x02ResultData
					Case "HtsWB09x01Data"
						Return HtsWB09x01ResultData
					Case "HtsWB09x02Data"
						Return HtsWB09x02ResultData
					Case "HtsWB10x06Data"
						Return HtsWB10x06ResultData
					' The WB keys here run in ascending number order, but their fields are
					' declared in another order further down. That order only matters to someone
					' searching the file; matching and disposal do not depend on it.
					Case "HtsWB12x13Data"
						Return HtsWB12x13ResultData
					Case "HtsWB13x01Data"
						Return HtsWB13x01ResultData
					Case "HtsWB13x02Data"
						Return HtsWB13x02ResultData
					Case "HtsWB13x03Data"
						Return HtsWB13x03ResultData
					Case "HtsWB13x04Data"
						Return HtsWB13x04ResultData
					Case "HtsWB13x05Data"
						Return HtsWB13x05ResultData
					Case "HtsWB16x09Data"
						Return HtsWB16x09ResultData
					Case "HtsWB17x04Data"
						Return HtsWB17x04ResultData
					' "HtsChihoBasicInfoData" and the earlier "HtsBasicInfoData" select different
					' fields, so a caller that fills one does not see its rows under the other
					' key.
					Case "HtsChihoBasicInfoData"
						Return mHtsChihoBasicInfoData
					Case "HtsC06Data"
						Return mHtsC06Data
					' "HtsC06Sono2Data" is read through HtsC06Sono2ResultData, while "HtsC06Data"
					' above comes from its field. The two are separate objects.
					Case "HtsC06Sono2Data"
						Return HtsC06Sono2ResultData
					Case "HtsC06x02x05Data"
						Return HtsC06x02x05ResultData
					Case "HtsC06x02x05MeisaiData"
						Return HtsC06x02x05MeisaiResultData
					Case "HtsC06x04x03Data"
						Return mHtsC06x04x03Data
					Case "HtsC06x05Data"
						Return mHtsC06x05Data
					Case "HtsC06x05x02Data"
						Return mHtsC06x05x02Data
					Case "HtsC06x05x02x02Data"
						Return mHtsC06x05x02x02Data
					Case "HtsC06x05x02x03Data"
						Return mHtsC06x05x02x03Data
					Case "HtsC06x05x02x04Data"
						Return mHtsC06x05x02x04Data
					' "Zenki" and "Touki" are two detail keys beside the single
					' "HtsC06x05x02x04Data" key. Each has its own field and its own Dispose line.
					Case "HtsC06x05x02x04ZenkiMeisaiData"
						Return mHtsC06x05x02x04ZenkiMeisaiData
					Case "HtsC06x05x02x04ToukiMeisaiData"
						Return mHtsC06x05x02x04ToukiMeisaiData
					Case "HtsC06x05x03Data"
						Return mHtsC06x05x03Data
					Case "HtsC06x05x03MeisaiData"
						Return mHtsC06x05x03MeisaiData
					Case "HtsC06x05x03x02Data"
						Return mHtsC06x05x03x02Data
					' "HtsC06x05x03x02HihakenMeisaiData" and "HtsC06x05x03x02HakenMeisaiData"
					' differ by the "Hi" before "haken". A missing "Hi" returns the other detail
					' dataset rather than Nothing.
					Case "HtsC06x05x03x02HihakenMeisaiData"
						Return mHtsC06x05x03x02HihakenMeisaiData
					Case "HtsC06x05x03x02HakenMeisaiData"
						Return mHtsC06x05x03x02HakenMeisaiData
					Case "HtsC06x05x04Data"
						Return mHtsC06x05x04Data
					' For C06x05x04 the "Shiharai" key comes before the "Uketori" key, while for
					' C06x05x05 below the order is reversed. The order of Cases has no effect on
					' which object a key returns.
					Case "HtsC06x05x04ShiharaiMeisaiData"
						Return mHtsC06x05x04ShiharaiMeisaiData
					Case "HtsC06x05x04UketoriMeisaiData"
						Return mHtsC06x05x04UketoriMeisaiData
					Case "HtsC06x05x05Data"
						Return mHtsC06x05x05Data
					Case "HtsC06x05x05UketoriMeisaiData"
						Return mHtsC06x05x05UketoriMeisaiData
					Case "HtsC06x05x05ShiharaiMeisaiData"
						Return mHtsC06x05x05ShiharaiMeisaiData
					' "HtsC06x05x06x03Data" goes through a property, unlike its m-field
					' neighbours. The getter returns its field unchanged, so the result is the
					' same either way.
					Case "HtsC06x05x06x03Data"
						Return HtsC06x05x06x03ResultData
					Case "HtsC06x06Data"
						Return HtsC06x06ResultData
					Case "HtsC06x06ShunyuMeisaiData"
						Return HtsC06x06ShunyuMeisaiResultData
					Case "HtsC06x06KojoMeisaiData"
						Return HtsC06x06KojoMeisaiResultData
					Case "HtsC06x09Data"
						Return mHtsC06x09Data
					Case "HtsC06x09MeisaiData"
						Return mHtsC06x09MeisaiData
					Case "HtsC06x11Data"
						Return HtsC06x11ResultData
					Case "HtsC06x11MeisaiData"
						Return HtsC06x11MeisaiResultData
					Case "HtsC06x14Data"
						Return mHtsC06x14Data
					Case "HtsC07x02Data"
						Return mHtsC07x02Data
					Case "HtsC07x02MeisaiData"
						Return mHtsC07x02MeisaiData
					Case "HtsC07x02Sono1MeisaiData"
						Return mHtsC07x02Sono1MeisaiData
					Case "HtsC07x02Sono2MeisaiData"
						Return mHtsC07x02Sono2MeisaiData
					Case "HtsC07x02x01Data"
						Return mHtsC07x02x01Data
					Case "HtsC07x02x01MeisaiData"
						Return mHtsC07x02x01MeisaiData
					Case "HtsC07x02x02Data"
						Return mHtsC07x02x02Data
					Case "HtsC07x02x02MeisaiData"
						Return mHtsC07x02x02MeisaiData
					' "HtsC10Data" and the two C10 keys below select three separate fields. The
					' key strings follow the type names, while the two field names below differ
					' from those types.
					Case "HtsC10Data"
						Return mHtsC10Data
					Case "HtsC10xSeizoData"
						' This key carries an "x" that the field name lacks, matching the type
						' HtsC10xSeizoData. Keep the key as it is, because callers pass the type
						' name.
						Return mHtsC10SeizoData
					Case "HtsC10xHiSeizoData"
						' The key and type use "HiSeizo" while the field uses "Hiseizo". The case
						' difference is harmless in identifiers but not in the key string.
						Return mHtsC10HiseizoData
					' No "HtsC20Data" key exists. "HtsC20MeisaiData" and
					' "HtsC20JigyoshoMeisaiData" stand without a header key, so
					' FindDataset("HtsC20Data") returns Nothing.
					Case "HtsC20MeisaiData"
						Return mHtsC20MeisaiData
					Case "HtsC20JigyoshoMeisaiData"
						Return mHtsC20JigyoshoMeisaiData
					Case "HtsC22x02Data"
						Return mHtsC22x02Data
					Case "HtsC22x02MeisaiData"
						Return mHtsC22x02MeisaiData
					' "HtsYoteiDofukenData" comes from its field, while the two "Sono2" keys just
					' below go through properties. Each of the three keys selects its own object.
					Case "HtsYoteiDofukenData"
						Return mHtsYoteiDofukenData
					Case "HtsYoteiDofukenSono2Data"
						Return HtsYoteiDofukenSono2ResultData
					Case "HtsYoteiDofukenSono2JiyoData"
						Return HtsYoteiDofukenSono2JiyoResultData
					Case "HtsC20x03Data"
						Return mHtsC20x03Data
					Case "HtsC20x03MeisaiData"
						Return mHtsC20x03MeisaiData
					' "HtsC20x04MeisaiData" has no "HtsC20x04Data" partner, while
					' "HtsC20x04x02Data" does have one. Only the keys listed here return a
					' dataset.
					Case "HtsC20x04MeisaiData"
						Return mHtsC20x04MeisaiData
					Case "HtsC20x04x02Data"
						Return mHtsC20x04x02Data
					Case "HtsC20x04x02MeisaiData"
						Return mHtsC20x04x02MeisaiData
					Case "HtsIryoHojinKeisanshoData"
						Return HtsIryoHojinKeisanshoResultData
					' This key starts with "HtsY", not "HtsC". "HtsY06x04x03Data" and
					' "HtsC06x04x03Data" are separate keys with separate fields.
					Case "HtsY06x04x03Data"
						Return mHtsY06x04x03Data
					' Keys starting "HtsWC" are read through properties, like the "HtsWB" keys
					' above.
					Case "HtsWC07x03Data"
						Return HtsWC07x03ResultData
					Case "HtsWC20x05Data"
						Return HtsWC20x05ResultData
					' The three list forms each have a header key and a "MeisaiData" key, all read
					' from m-prefixed fields. Each of the six strings selects a separate object.
					Case "HtsNoufuListData"
						Return mHtsNoufuListData
					Case "HtsNoufuListMeisaiData"
						Return mHtsNoufuListMeisaiData
					Case "HtsJigyoListData"
						Return mHtsJigyoListData
					Case "HtsJigyoListMeisaiData"
						Return mHtsJigyoListMeisaiData
					Case "HtsShityoListData"
						Return mHtsShityoListData
					Case "HtsShityoListMeisaiData"
						Return mHtsShityoListMeisaiData
					' These "HtsZeiritsu" keys are separate from the "CmmZeiritsu" keys near the
					' end. They return fields typed in this namespace, while the Cmm ones are
					' typed from the Common2 namespace.
					Case "HtsZeiritsuShiChosonData"
						Return mHtsZeiritsuShiChosonData
					Case "HtsZeiritsuTodofukenData"
						Return mHtsZeiritsuTodofukenData
					Case "HtsZeiritsuJigyoData"
						Return mHtsZeiritsuJigyoData
					' "HtsZeiritsuJigyoGHData" and "HtsZeiritsuJigyoData" differ by "GH", and each
					' reaches its own field. Under the Binary setting the capitals in "GH" must
					' match as well.
					Case "HtsZeiritsuJigyoGHData"
						Return mHtsZeiritsuJigyoGHData
					' Here the key is also the property name, because the property
					' HtsTekiyogakuMeisaiKyotsuData has the same name as its type. For most other
					' keys the property name differs from the key.
					Case "HtsTekiyogakuMeisaiKyotsuData"
						Return mHtsTekiyogakuMeisaiKyotsuData
					Case "HtsTekiyogakuMeisaiMeisaiData"
						Return mHtsTekiyogakuMeisaiMeisaiData
					Case "CmmZeiritsuShiHojinData"
						' These keys return the datasets typed from the Common2 data namespace.
						' The key text carries no namespace.
						Return m_CmmZeiritsuShiHojinData
					' Each Common2 key is also the name of the property that exposes the same
					' object, as with CmmZeiritsuShiKintoData. Passing that property name as a key
					' works here, unlike for most keys above.
					Case "CmmZeiritsuShiKintoData"
						Return m_CmmZeiritsuShiKintoData
					Case "CmmZeiritsuKenHojinData"
						Return m_CmmZeiritsuKenHojinData
					Case "CmmZeiritsuKenKintoData"
						Return m_CmmZeiritsuKenKintoData
					Case "CmmZeiritsuTokubetsukuKintoData"
						Return m_CmmZeiritsuTokubetsukuKintoData
					' "CmmZeiritsuGaikeiGaiData" and "CmmZeiritsuGaikeiData" differ by the
					' trailing "Gai", and each selects its own field. A key that drops it returns
					' the other dataset.
					Case "CmmZeiritsuGaikeiGaiData"
						Return m_CmmZeiritsuGaikeiGaiData
					Case "CmmZeiritsuGaikeiData"
						Return m_CmmZeiritsuGaikeiData
					Case "CmmKintoGuideInfoData"
						Return m_CmmKintoGuideInfoData
					' "HtsFukinitsuTaishoInfoData" uses an m_ field like the Common2 datasets, but
					' its type is written without Global., so it resolves through the usual lookup
					' from this namespace.
					Case "HtsFukinitsuTaishoInfoData"
						Return m_HtsFukinitsuTaishoInfoData
					' This is the last key before Case Else. Select Case has compared the argument
					' with every Case above before it reaches this one, so keys near the end take
					' the most comparisons.
					Case "HtsWordProcessorOutputInfoData"
						Return HtsWordProcessorOutputInfoResultData
					' A caller that casts the result with DirectCast or CType gets
					' NullReferenceException on first use when the key was wrong. TryCast also
					' yields Nothing, so either way the caller must test the result before using
					' it.
					Case Else
						' An unknown or misspelt key returns Nothing instead of throwing. The
						' mistake only shows up later, where the caller first uses the result, so
						' callers must test for Nothing.
						Return Nothing
				End Select
			End Function
			'********************************************************************************
			'　機能：保有するデータセットを開放する
			'　引数：なし
			'　戻値：なし
			'　備考：
			'********************************************************************************
			Public Sub Dispose()
				' Each dataset is disposed in place. No field is set to Nothing or replaced, so
				' afterwards FindDataset and every property still return the disposed instances.
				' No call is guarded. A field set to Nothing through its property raises
				' NullReferenceException on its line, and every dataset listed after it stays
				' undisposed. The same happens when any single Dispose throws. Whatever a caller
				' stored through a setter is disposed here too, even if that caller still holds
				' and uses it. This list, the Case list in FindDataset and the properties below
				' must name the same set of datasets. A dataset added in one place but not the
				' others is either unreachable by key or never disposed.
				mCmmBankData.Dispose()
				' The calls follow the order of the Case list in FindDataset, so the two lists can
				' be compared line by line when a dataset is added or removed. Each call acts on
				' one object, and none depends on the result of an earlier call.
				mCmmCommonVersionCheckListData.Dispose()
				mCmmHomukyokuData.Dispose()
				mCmmJimushoInfoData.Dispose()
				mCmmKomokuGuideData.Dispose()
				mCmmKomonsakiBankData.Dispose()
				mCmmKomonsakiBumonInfoData.Dispose()
				mCmmKomonsakiEigyoSeisekiData.Dispose()
				mCmmKomonsakiHenkoInfoData.Dispose()
				mCmmKomonsakiInfoData.Dispose()
				mCmmKomonsakiJigyoshoInfoData.Dispose()
				mCmmKomonsakiKabunushiDozokuData.Dispose()
				mCmmKomonsakiKeiriTantoshaData.Dispose()
				mCmmKomonsakiNozeishaKazokuData.Dispose()
				mCmmKomonsakiShohizeiTodokeInfoData.Dispose()
				mCmmKomonsakiShoriKbnData.Dispose()
				mCmmKomonsakiSoshikizuInfoData.Dispose()
				mCmmKomonsakiYakuinInfoData.Dispose()
				mCmmKomonsakiZeimuDairiData.Dispose()
				mCmmKomonsakiZeiShinkokuInfoData.Dispose()
				mCmmKoshoninYakubaData.Dispose()
				' Worked example: if a caller has set CmmMylinkResultData to Nothing, this line
				' throws NullReferenceException. The remaining Cmm entries, all Hts entries and
				' all Common2 entries below then stay undisposed, and the exception reaches the
				' caller of Dispose.
				mCmmMylinkData.Dispose()
				mCmmMylinkDefaultInfoData.Dispose()
				mCmmShakaihokenJimushoData.Dispose()
				mCmmShikuchosonCodeData.Dispose()
				mCmmShikuchosonYakubaData.Dispose()
				mCmmShokuinInfoData.Dispose()
				mCmmTodofukenCodeData.Dispose()
				mCmmTodofukenZeiJimushoData.Dispose()
				mCmmZaimuInyoKomonsakiData.Dispose()
				mCmmZeimushoData.Dispose()
				mCmmZeirishiInfoData.Dispose()
				mCmmZipCodeData.Dispose()
				' A caller that took a dataset from FindDataset or a property and still holds it
				' after this method runs is holding a disposed object. Dispose does not check who
				' else refers to an instance.
				mHtsBasicInfoData.Dispose()
				mHtsInyoKamokuData.Dispose()
				mHtsBeppyoRelationData.Dispose()
				mHtsBeppyoAutoTenkiData.Dispose()
				mHtsJigyoshoInfoData.Dispose()
				mHtsKomokuGuideData.Dispose()
				mHtsB010CommonData.Dispose()
				' This is disposed through the property, which returns the field
				' _HtsB01ResultData. A Nothing stored there throws here like any other entry.
				HtsB01ResultData.Dispose()
				mHtsB02Data.Dispose()
				mHtsB02MeisaiData.Dispose()
				mHtsB03x01Data.Dispose()
				mHtsB04Data.Dispose()
				mHtsB04KasanMeisaiData.Dispose()
				mHtsB04GenzanMeisaiData.Dispose()
				mHtsB05x01Data.Dispose()
				mHtsB05x01MeisaiData.Dispose()
				mHtsB05x01fData.Dispose()
				mHtsB05x01fMeisaiData.Dispose()
				mHtsB05x02Data.Dispose()
				mHtsB06x01Data.Dispose()
				mHtsB06x01KobetsuMeisaiData.Dispose()
				mHtsB06x01KambenMeisaiData.Dispose()
				mHtsB06x01OtherMeisaiData.Dispose()
				mHtsB06x02Data.Dispose()
				mHtsB06x02KasanMeisaiData.Dispose()
				mHtsB06x02GenzanMeisaiData.Dispose()
				mHtsB06x02x02Data.Dispose()
				mHtsB06x03Data.Dispose()
				mHtsB06x03MeisaiData.Dispose()
				mHtsB06x03fx01Data.Dispose()
				mHtsB06x03fx01MeisaiData.Dispose()
				mHtsB06x04Data.Dispose()
				mHtsB06x04MeisaiData.Dispose()
				' The following B06 entries call Dispose through their property getters. Each
				' getter returns its field, so this disposes the same object that FindDataset
				' returns for "HtsB06x07Data".
				HtsB06x07ResultData.Dispose()
				HtsB06x09ResultData.Dispose()
				HtsB06x10ResultData.Dispose()
				HtsB06x11ResultData.Dispose()
				HtsB06x11xUriageMeisaiResultData.Dispose()
				HtsB06x11xShikenMeisaiResultData.Dispose()
				HtsB06x12ResultData.Dispose()
				HtsB06x12Meisai2ResultData.Dispose()
				HtsB06x15ResultData.Dispose()
				HtsB06x15MeisaiResultData.Dispose()
				HtsB06x23ResultData.Dispose()
				HtsB06x23MeisaiResultData.Dispose()
				HtsB06x24ResultData.Dispose()
				HtsB06x24f1ResultData.Dispose()
				HtsB06x24f1MeisaiResultData.Dispose()
				' These two entries have no form number but are disposed inside the B06 block,
				' matching their position in FindDataset.
				HtsTokubetsuKojoMeisaiResultData.Dispose()
				HtsChokaKoseigakuMeisaiResultData.Dispose()
				mHtsB07x01Data.Dispose()
				mHtsB07x01MeisaiData.Dispose()
				HtsB07x03ResultData.Dispose()
				HtsB07x03MeisaiResultData.Dispose()
				HtsB07x04ResultData.Dispose()
				HtsB07x04MeisaiResultData.Dispose()
				' The B08x01 header and its four detail datasets are disposed one after another.
				' If any of them has been set to Nothing, the detail entries after it are skipped.
				mHtsB08x01Data.Dispose()
				mHtsB08x01RenketsuMeisaiData.Dispose()
				mHtsB08x01KankeiMeisaiData.Dispose()
				mHtsB08x01OtherMeisaiData.Dispose()
				mHtsB08x01HishihaiMeisaiData.Dispose()
				mHtsB10x08Data.Dispose()
				mHtsB10x08MeisaiData.Dispose()
				mHtsB11x01Data.Dispose()
				mHtsB11x01MeisaiData.Dispose()
				mHtsB11x01x02Data.Dispose()
				mHtsB11x01x02MeisaiData.Dispose()
				mHtsB11x02Data.Dispose()
				mHtsB14x02Data.Dispose()
				mHtsB14x02MeisaiData.Dispose()
				HtsB14x06ResultData.Dispose()
				HtsB14x06MeisaiResultData.Dispose()
				HtsB14x09ResultData.Dispose()
				mHtsB15Data.Dispose()
				mHtsB15MeisaiData.Dispose()
				mHtsB16x01Data.Dispose()
				mHtsB16x01MeisaiData.Dispose()
				mHtsB16x02Data.Dispose()
				mHtsB16x02MeisaiData.Dispose()
				mHtsB16x04Data.Dispose()
				mHtsB16x04MeisaiData.Dispose()
				mHtsB16x06Data.Dispose()
				mHtsB16x06KintoMeisaiData.Dispose()
				mHtsB16x06IchijiMeisaiData.Dispose()
				mHtsB16x07Data.Dispose()
				mHtsB16x07MeisaiData.Dispose()
				mHtsB16x08Data.Dispose()
				mHtsB16x10Data.Dispose()
				mHtsB16x10MeisaiData.Dispose()
				' The Saigai datasets are disposed through their properties, in the same order as
				' their Cases.
				HtsSaigaiSonshitsuResultData.Dispose()
				HtsSaigaiSonshitsuMeisaiResultData.Dispose()
				HtsSaigaiSonkinResultData.Dispose()
				HtsSaigaiSonkinMeisaiResultData.Dispose()
				HtsSaigaiEkikinResultData.Dispose()
				HtsSaigaiEkikinMeisaiResultData.Dispose()
				' HtsKampuSeikyusho is disposed from its field, between the property-based Saigai
				' entries. Changing its property updates the field, so this line always reaches
				' what the property last stored.
				mHtsKampuSeikyushoData.Dispose()
				HtsSaigaiKampuSeikyuCommonResultData.Dispose()
				HtsSaigaiKampuSeikyuResultData.Dispose()
				HtsSaigaiKessonResultData.Dispose()
				' The WB datasets are disposed here in FindDataset order, which differs from their
				' declaration order among the properties below.
				HtsWB06x05x02ResultData.Dispose()
				HtsWB06x22ResultData.Dispose()
				HtsWB08x02ResultData.Dispose()
				HtsWB09x01ResultData.Dispose()
				HtsWB09x02ResultData.Dispose()
				HtsWB10x06ResultData.Dispose()
				HtsWB12x13ResultData.Dispose()
				HtsWB13x01ResultData.Dispose()
				HtsWB13x02ResultData.Dispose()
				HtsWB13x03ResultData.Dispose()
				HtsWB13x04ResultData.Dispose()
				HtsWB13x05ResultData.Dispose()
				HtsWB16x09ResultData.Dispose()
				HtsWB17x04ResultData.Dispose()
				mHtsChihoBasicInfoData.Dispose()
				mHtsC06Data.Dispose()
				HtsC06Sono2ResultData.Dispose()
				HtsC06x02x05ResultData.Dispose()
				HtsC06x02x05MeisaiResultData.Dispose()
				mHtsC06x04x03Data.Dispose()
				mHtsC06x05Data.Dispose()
				mHtsC06x05x02Data.Dispose()
				mHtsC06x05x02x02Data.Dispose()
				mHtsC06x05x02x03Data.Dispose()
				mHtsC06x05x02x04Data.Dispose()
				mHtsC06x05x02x04ZenkiMeisaiData.Dispose()
				mHtsC06x05x02x04ToukiMeisaiData.Dispose()
				mHtsC06x05x03Data.Dispose()
				mHtsC06x05x03MeisaiData.Dispose()
				mHtsC06x05x03x02Data.Dispose()
				mHtsC06x05x03x02HihakenMeisaiData.Dispose()
				mHtsC06x05x03x02HakenMeisaiData.Dispose()
				mHtsC06x05x04Data.Dispose()
				mHtsC06x05x04ShiharaiMeisaiData.Dispose()
				mHtsC06x05x04UketoriMeisaiData.Dispose()
				mHtsC06x05x05Data.Dispose()
				mHtsC06x05x05UketoriMeisaiData.Dispose()
				mHtsC06x05x05ShiharaiMeisaiData.Dispose()
				HtsC06x05x06x03ResultData.Dispose()
				HtsC06x06ResultData.Dispose()
				HtsC06x06ShunyuMeisaiResultData.Dispose()
				HtsC06x06KojoMeisaiResultData.Dispose()
				mHtsC06x09Data.Dispose()
				mHtsC06x09MeisaiData.Dispose()
				HtsC06x11ResultData.Dispose()
				HtsC06x11MeisaiResultData.Dispose()
				mHtsC06x14Data.Dispose()
				mHtsC07x02Data.Dispose()
				mHtsC07x02MeisaiData.Dispose()
				mHtsC07x02Sono1MeisaiData.Dispose()
				mHtsC07x02Sono2MeisaiData.Dispose()
				mHtsC07x02x01Data.Dispose()
				mHtsC07x02x01MeisaiData.Dispose()
				mHtsC07x02x02Data.Dispose()
				mHtsC07x02x02MeisaiData.Dispose()
				mHtsC10Data.Dispose()
				' The field names drop the "x" of the keys "HtsC10xSeizoData" and
				' "HtsC10xHiSeizoData". Search for the field names, not the keys, when checking
				' that these two are disposed.
				mHtsC10SeizoData.Dispose()
				mHtsC10HiseizoData.Dispose()
				mHtsC20MeisaiData.Dispose()
				mHtsC20JigyoshoMeisaiData.Dispose()
				mHtsC22x02Data.Dispose()
				mHtsC22x02MeisaiData.Dispose()
				mHtsYoteiDofukenData.Dispose()
				HtsYoteiDofukenSono2ResultData.Dispose()
				HtsYoteiDofukenSono2JiyoResultData.Dispose()
				mHtsC20x03Data.Dispose()
				mHtsC20x03MeisaiData.Dispose()
				mHtsC20x04MeisaiData.Dispose()
				mHtsC20x04x02Data.Dispose()
				mHtsC20x04x02MeisaiData.Dispose()
				' HtsIryoHojinKeisanshoResultData is disposed through its property, while the
				' neighbouring C20x04x02 and Y06x04x03 entries use their fields. Both forms reach
				' the object last stored.
				HtsIryoHojinKeisanshoResultData.Dispose()
				mHtsY06x04x03Data.Dispose()
				HtsWC07x03ResultData.Dispose()
				HtsWC20x05ResultData.Dispose()
				mHtsNoufuListData.Dispose()
				mHtsNoufuListMeisaiData.Dispose()
				mHtsJigyoListData.Dispose()
				mHtsJigyoListMeisaiData.Dispose()
				mHtsShityoListData.Dispose()
				mHtsShityoListMeisaiData.Dispose()
				mHtsZeiritsuShiChosonData.Dispose()
				mHtsZeiritsuTodofukenData.Dispose()
				mHtsZeiritsuJigyoData.Dispose()
				mHtsZeiritsuJigyoGHData.Dispose()
				mHtsTekiyogakuMeisaiKyotsuData.Dispose()
				mHtsTekiyogakuMeisaiMeisaiData.Dispose()
				' The Common2-typed datasets are disposed here as well, so this holder releases
				' them even when they were assigned from elsewhere.
				m_CmmZeiritsuShiHojinData.Dispose()
				m_CmmZeiritsuShiKintoData.Dispose()
				m_CmmZeiritsuKenHojinData.Dispose()
				m_CmmZeiritsuKenKintoData.Dispose()
				m_CmmZeiritsuTokubetsukuKintoData.Dispose()
				m_CmmZeiritsuGaikeiGaiData.Dispose()
				m_CmmZeiritsuGaikeiData.Dispose()
				m_CmmKintoGuideInfoData.Dispose()
				' HtsFukinitsuTaishoInfoData is disposed through its m_ field, like the Common2
				' entries above it.
				m_HtsFukinitsuTaishoInfoData.Dispose()
				' This is the last call. The Sub then returns without clearing any field, so a
				' second call to Dispose calls Dispose on the same instances again.
				HtsWordProcessorOutputInfoResultData.Dispose()
			End Sub

			''' <summary>
			''' Every property below follows this pattern. The field starts with a fresh, empty
			''' instance, so the getter never returns Nothing unless a setter stored Nothing. The
			''' setter only swaps the reference and does not dispose the replaced instance. Once
			''' swapped out, that instance is no longer reached by Dispose, so the code that
			''' replaced it must dispose it. The new value becomes one of the datasets Dispose
			''' releases. The getter returns the live instance, not a copy, so changes made by one
			''' caller are seen by FindDataset and by every other caller.
			''' </summary>
			Private mCmmBankData As New CmmBankData
			''' <summary>
			''' The property returns the typed CmmBankData, while FindDataset returns the same
			''' object widened to System.Data.DataSet. Code that knows the type can use the property
			''' without a cast; code that has only a key string uses FindDataset and must cast to
			''' reach typed members.
			''' </summary>
			Public Property CmmBankResultData() As CmmBankData
				Get
					' The getter creates nothing on demand. If a setter stored Nothing, this
					' returns Nothing until another value is assigned.
					Return mCmmBankData
				End Get
				Set(ByVal Value As CmmBankData)
					' Assigning the instance already held changes nothing. Assigning one instance
					' to two holders makes both holders dispose it when each holder's Dispose
					' runs.
					mCmmBankData = Value
				End Set
			End Property
			''' <summary>
			''' Each field initializer runs once for every new HtsPrintResultData, so building one
			''' holder creates every dataset declared in this class, including those a report never
			''' reads.
			''' </summary>
			Private mCmmCommonVersionCheckListData As New CmmCommonVersionCheckListData
			Public Property CmmCommonVersionCheckListResultData() As CmmCommonVersionCheckListData
				Get
					Return mCmmCommonVersionCheckListData
				End Get
				Set(ByVal Value As CmmCommonVersionCheckListData)
					mCmmCommonVersionCheckListData = Value
				End Set
			End Property
			Private mCmmHomukyokuData As New CmmHomukyokuData
			Public Property CmmHomukyokuResultData() As CmmHomukyokuData
				Get
					Return mCmmHomukyokuData
				End Get
				Set(ByVal Value As CmmHomukyokuData)
					mCmmHomukyokuData = Value
				End Set
			End Property
			Private mCmmJimushoInfoData As New CmmJimushoInfoData
			Public Property CmmJimushoInfoResultData() As CmmJimushoInfoData
				Get
					Return mCmmJimushoInfoData
				End Get
				Set(ByVal Value As CmmJimushoInfoData)
					mCmmJimushoInfoData = Value
				End Set
			End Property
			Private mCmmKomokuGuideData As New CmmKomokuGuideData
			Public Property CmmKomokuGuideResultData() As CmmKomokuGuideData
				Get
					Return mCmmKomokuGuideData
				End Get
				Set(ByVal Value As CmmKomokuGuideData)
					mCmmKomokuGuideData = Value
				End Set
			End Property
			Private mCmmKomonsakiBankData As New CmmKomonsakiBankData
			Public Property CmmKomonsakiBankResultData() As CmmKomonsakiBankData
				Get
					Return mCmmKomonsakiBankData
				End Get
				Set(ByVal Value As CmmKomonsakiBankData)
					mCmmKomonsakiBankData = Value
				End Set
			End Property
			Private mCmmKomonsakiBumonInfoData As New CmmKomonsakiBumonInfoData
			Public Property CmmKomonsakiBumonInfoResultData() As CmmKomonsakiBumonInfoData
				Get
					Return mCmmKomonsakiBumonInfoData
				End Get
				Set(ByVal Value As CmmKomonsakiBumonInfoData)
					mCmmKomonsakiBumonInfoData = Value
				End Set
			End Property
			Private mCmmKomonsakiEigyoSeisekiData As New CmmKomonsakiEigyoSeisekiData
			Public Property CmmKomonsakiEigyoSeisekiResultData() As CmmKomonsakiEigyoSeisekiData
				Get
					Return mCmmKomonsakiEigyoSeisekiData
				End Get
				Set(ByVal Value As CmmKomonsakiEigyoSeisekiData)
					mCmmKomonsakiEigyoSeisekiData = Value
				End Set
			End Property
			Private mCmmKomonsakiHenkoInfoData As New CmmKomonsakiHenkoInfoData
			Public Property CmmKomonsakiHenkoInfoResultData() As CmmKomonsakiHenkoInfoData
				Get
					Return mCmmKomonsakiHenkoInfoData
				End Get
				Set(ByVal Value As CmmKomonsakiHenkoInfoData)
					mCmmKomonsakiHenkoInfoData = Value
				End Set
			End Property
			''' <summary>
			''' The key "CmmKomonsakiInfoData" in FindDataset is a fixed string. Renaming this field
			''' or property leaves the key working, because the Case returns whatever field name is
			''' written there; renaming the type does not update the key.
			''' </summary>
			Private mCmmKomonsakiInfoData As New CmmKomonsakiInfoData
			Public Property CmmKomonsakiInfoResultData() As CmmKomonsakiInfoData
				Get
					Return mCmmKomonsakiInfoData
				End Get
				Set(ByVal Value As CmmKomonsakiInfoData)
					mCmmKomonsakiInfoData = Value
				End Set
			End Property
			Private mCmmKomonsakiJigyoshoInfoData As New CmmKomonsakiJigyoshoInfoData
			Public Property CmmKomonsakiJigyoshoInfoResultData() As CmmKomonsakiJigyoshoInfoData
				Get
					Return mCmmKomonsakiJigyoshoInfoData
				End Get
				Set(ByVal Value As CmmKomonsakiJigyoshoInfoData)
					mCmmKomonsakiJigyoshoInfoData = Value
				End Set
			End Property
			Private mCmmKomonsakiKabunushiDozokuData As New CmmKomonsakiKabunushiDozokuData
			Public Property CmmKomonsakiKabunushiDozokuResultData() As CmmKomonsakiKabunushiDozokuData
				Get
					Return mCmmKomonsakiKabunushiDozokuData
				End Get
				Set(ByVal Value As CmmKomonsakiKabunushiDozokuData)
					mCmmKomonsakiKabunushiDozokuData = Value
				End Set
			End Property
			Private mCmmKomonsakiKeiriTantoshaData As New CmmKomonsakiKeiriTantoshaData
			Public Property CmmKomonsakiKeiriTantoshaResultData() As CmmKomonsakiKeiriTantoshaData
				Get
					Return mCmmKomonsakiKeiriTantoshaData
				End Get
				Set(ByVal Value As CmmKomonsakiKeiriTantoshaData)
					mCmmKomonsakiKeiriTantoshaData = Value
				End Set
			End Property
			Private mCmmKomonsakiNozeishaKazokuData As New CmmKomonsakiNozeishaKazokuData
			Public Property CmmKomonsakiNozeishaKazokuResultData() As CmmKomonsakiNozeishaKazokuData
				Get
					Return mCmmKomonsakiNozeishaKazokuData
				End Get
				Set(ByVal Value As CmmKomonsakiNozeishaKazokuData)
					mCmmKomonsakiNozeishaKazokuData = Value
				End Set
			End Property
			Private mCmmKomonsakiShohizeiTodokeInfoData As New CmmKomonsakiShohizeiTodokeInfoData
			Public Property CmmKomonsakiShohizeiTodokeInfoResultData() As CmmKomonsakiShohizeiTodokeInfoData
				Get
					Return mCmmKomonsakiShohizeiTodokeInfoData
				End Get
				Set(ByVal Value As CmmKomonsakiShohizeiTodokeInfoData)
					mCmmKomonsakiShohizeiTodokeInfoData = Value
				End Set
			End Property
			Private mCmmKomonsakiShoriKbnData As New CmmKomonsakiShoriKbnData
			Public Property CmmKomonsakiShoriKbnResultData() As CmmKomonsakiShoriKbnData
				Get
					Return mCmmKomonsakiShoriKbnData
				End Get
				Set(ByVal Value As CmmKomonsakiShoriKbnData)
					mCmmKomonsakiShoriKbnData = Value
				End Set
			End Property
			Private mCmmKomonsakiSoshikizuInfoData As New CmmKomonsakiSoshikizuInfoData
			Public Property CmmKomonsakiSoshikizuInfoResultData() As CmmKomonsakiSoshikizuInfoData
				Get
					Return mCmmKomonsakiSoshikizuInfoData
				End Get
				Set(ByVal Value As CmmKomonsakiSoshikizuInfoData)
					mCmmKomonsakiSoshikizuInfoData = Value
				End Set
			End Property
			Private mCmmKomonsakiYakuinInfoData As New CmmKomonsakiYakuinInfoData
			Public Property CmmKomonsakiYakuinInfoResultData() As CmmKomonsakiYakuinInfoData
				Get
					Return mCmmKomonsakiYakuinInfoData
				End Get
				Set(ByVal Value As CmmKomonsakiYakuinInfoData)
					mCmmKomonsakiYakuinInfoData = Value
				End Set
			End Property
			Private mCmmKomonsakiZeimuDairiData As New CmmKomonsakiZeimuDairiData
			Public Property CmmKomonsakiZeimuDairiResultData() As CmmKomonsakiZeimuDairiData
				Get
					Return mCmmKomonsakiZeimuDairiData
				End Get
				Set(ByVal Value As CmmKomonsakiZeimuDairiData)
					mCmmKomonsakiZeimuDairiData = Value
				End Set
			End Property
			Private mCmmKomonsakiZeiShinkokuInfoData As New CmmKomonsakiZeiShinkokuInfoData
			Public Property CmmKomonsakiZeiShinkokuInfoResultData() As CmmKomonsakiZeiShinkokuInfoData
				Get
					Return mCmmKomonsakiZeiShinkokuInfoData
				End Get
				Set(ByVal Value As CmmKomonsakiZeiShinkokuInfoData)
					mCmmKomonsakiZeiShinkokuInfoData = Value
				End Set
			End Property
			Private mCmmKoshoninYakubaData As New CmmKoshoninYakubaData
			Public Property CmmKoshoninYakubaResultData() As CmmKoshoninYakubaData
				Get
					Return mCmmKoshoninYakubaData
				End Get
				Set(ByVal Value As CmmKoshoninYakubaData)
					mCmmKoshoninYakubaData = Value
				End Set
			End Property
			Private mCmmMylinkData As New CmmMylinkData
			Public Property CmmMylinkResultData() As CmmMylinkData
				Get
					Return mCmmMylinkData
				End Get
				Set(ByVal Value As CmmMylinkData)
					mCmmMylinkData = Value
				End Set
			End Property
			Private mCmmMylinkDefaultInfoData As New CmmMylinkDefaultInfoData
			Public Property CmmMylinkDefaultInfoResultData() As CmmMylinkDefaultInfoData
				Get
					Return mCmmMylinkDefaultInfoData
				End Get
				Set(ByVal Value As CmmMylinkDefaultInfoData)
					mCmmMylinkDefaultInfoData = Value
				End Set
			End Property
			Private mCmmShakaihokenJimushoData As New CmmShakaihokenJimushoData
			Public Property CmmShakaihokenJimushoResultData() As CmmShakaihokenJimushoData
				Get
					Return mCmmShakaihokenJimushoData
				End Get
				Set(ByVal Value As CmmShakaihokenJimushoData)
					mCmmShakaihokenJimushoData = Value
				End Set
			End Property
			Private mCmmShikuchosonCodeData As New CmmShikuchosonCodeData
			Public Property CmmShikuchosonCodeResultData() As CmmShikuchosonCodeData
				Get
					Return mCmmShikuchosonCodeData
				End Get
				Set(ByVal Value As CmmShikuchosonCodeData)
					mCmmShikuchosonCodeData = Value
				End Set
			End Property
			Private mCmmShikuchosonYakubaData As New CmmShikuchosonYakubaData
			Public Property CmmShikuchosonYakubaResultData() As CmmShikuchosonYakubaData
				Get
					Return mCmmShikuchosonYakubaData
				End Get
				Set(ByVal Value As CmmShikuchosonYakubaData)
					mCmmShikuchosonYakubaData = Value
				End Set
			End Property
			Private mCmmShokuinInfoData As New CmmShokuinInfoData
			Public Property CmmShokuinInfoResultData() As CmmShokuinInfoData
				Get
					Return mCmmShokuinInfoData
				End Get
				Set(ByVal Value As CmmShokuinInfoData)
					mCmmShokuinInfoData = Value
				End Set
			End Property
			Private mCmmTodofukenCodeData As New CmmTodofukenCodeData
			Public Property CmmTodofukenCodeResultData() As CmmTodofukenCodeData
				Get
					Return mCmmTodofukenCodeData
				End Get
				Set(ByVal Value As CmmTodofukenCodeData)
					mCmmTodofukenCodeData = Value
				End Set
			End Property
			Private mCmmTodofukenZeiJimushoData As New CmmTodofukenZeiJimushoData
			Public Property CmmTodofukenZeiJimushoResultData() As CmmTodofukenZeiJimushoData
				Get
					Return mCmmTodofukenZeiJimushoData
				End Get
				Set(ByVal Value As CmmTodofukenZeiJimushoData)
					mCmmTodofukenZeiJimushoData = Value
				End Set
			End Property
			Private mCmmZaimuInyoKomonsakiData As New CmmZaimuInyoKomonsakiData
			Public Property CmmZaimuInyoKomonsakiResultData() As CmmZaimuInyoKomonsakiData
				Get
					Return mCmmZaimuInyoKomonsakiData
				End Get
				Set(ByVal Value As CmmZaimuInyoKomonsakiData)
					mCmmZaimuInyoKomonsakiData = Value
				End Set
			End Property
			Private mCmmZeimushoData As New CmmZeimushoData
			Public Property CmmZeimushoResultData() As CmmZeimushoData
				Get
					Return mCmmZeimushoData
				End Get
				Set(ByVal Value As CmmZeimushoData)
					mCmmZeimushoData = Value
				End Set
			End Property
			Private mCmmZeirishiInfoData As New CmmZeirishiInfoData
			Public Property CmmZeirishiInfoResultData() As CmmZeirishiInfoData
				Get
					Return mCmmZeirishiInfoData
				End Get
				Set(ByVal Value As CmmZeirishiInfoData)
					mCmmZeirishiInfoData = Value
				End Set
			End Property
			Private mCmmZipCodeData As New CmmZipCodeData
			Public Property CmmZipCodeResultData() As CmmZipCodeData
				Get
					Return mCmmZipCodeData
				End Get
				Set(ByVal Value As CmmZipCodeData)
					mCmmZipCodeData = Value
				End Set
			End Property
			''' <summary>
			''' HtsBasicInfoResultData and HtsChihoBasicInfoResultData further down hold different
			''' objects. Setting one never changes the other.
			''' </summary>
			Private mHtsBasicInfoData As New HtsBasicInfoData
			Public Property HtsBasicInfoResultData() As HtsBasicInfoData
				Get
					Return mHtsBasicInfoData
				End Get
				Set(ByVal Value As HtsBasicInfoData)
					mHtsBasicInfoData = Value
				End Set
			End Property
			Private mHtsInyoKamokuData As New HtsInyoKamokuData
			Public Property HtsInyoKamokuResultData() As HtsInyoKamokuData
				Get
					Return mHtsInyoKamokuData
				End Get
				Set(ByVal Value As HtsInyoKamokuData)
					mHtsInyoKamokuData = Value
				End Set
			End Property
			Private mHtsBeppyoRelationData As New HtsBeppyoRelationData
			Public Property HtsBeppyoRelationResultData() As HtsBeppyoRelationData
				Get
					Return mHtsBeppyoRelationData
				End Get
				Set(ByVal Value As HtsBeppyoRelationData)
					mHtsBeppyoRelationData = Value
				End Set
			End Property
			Private mHtsBeppyoAutoTenkiData As New HtsBeppyoAutoTenkiData
			Public Property HtsBeppyoAutoTenkiResultData() As HtsBeppyoAutoTenkiData
				Get
					Return mHtsBeppyoAutoTenkiData
				End Get
				Set(ByVal Value As HtsBeppyoAutoTenkiData)
					mHtsBeppyoAutoTenkiData = Value
				End Set
			End Property
			Private mHtsJigyoshoInfoData As New HtsJigyoshoInfoData
			Public Property HtsJigyoshoInfoResultData() As HtsJigyoshoInfoData
				Get
					Return mHtsJigyoshoInfoData
				End Get
				Set(ByVal Value As HtsJigyoshoInfoData)
					mHtsJigyoshoInfoData = Value
				End Set
			End Property
			''' <summary>
			''' This field backs the property HtsKomokuGuide and the key "HtsKomokuGuideData". It is
			''' disposed in Dispose through the field name.
			''' </summary>
			Private mHtsKomokuGuideData As New HtsKomokuGuideData
			''' <summary>
			''' This property lacks the ResultData suffix the others carry. Its lookup key is still
			''' "HtsKomokuGuideData".
			''' </summary>
			Public Property HtsKomokuGuide() As HtsKomokuGuideData
				Get
					Return mHtsKomokuGuideData
				End Get
				Set(ByVal Value As HtsKomokuGuideData)
					mHtsKomokuGuideData = Value
				End Set
			End Property
			Private mHtsB010CommonData As New HtsB010CommonData
			Public Property HtsB010CommonResultData() As HtsB010CommonData
				Get
					Return mHtsB010CommonData
				End Get
				Set(ByVal Value As HtsB010CommonData)
					mHtsB010CommonData = Value
				End Set
			End Property
			''' <summary>
			''' The underscore prefix and the empty parentheses after the type name change nothing.
			''' This property works exactly like the m-prefixed ones above.
			''' </summary>
			Private _HtsB01ResultData As New HtsB01Data()
			''' <summary>
			''' FindDataset and Dispose both use this property by name rather than its field. Any
			''' change to the getter therefore also changes what those two methods return and
			''' dispose.
			''' </summary>
			Public Property HtsB01ResultData() As HtsB01Data
				Get
					Return _HtsB01ResultData
				End Get
				Set(ByVal Value As HtsB01Data)
					_HtsB01ResultData = Value
				End Set
			End Property
			''' <summary>
			''' Both field styles in this class, m-prefixed and underscore-prefixed, start with a
			''' new instance and are read and written only through their own property, FindDataset
			''' and Dispose.
			''' </summary>
			Private mHtsB02Data As New HtsB02Data
			Public Property HtsB02ResultData() As HtsB02Data
				Get
					Return mHtsB02Data
				End Get
				Set(ByVal Value As HtsB02Data)
					mHtsB02Data = Value
				End Set
			End Property
			Private mHtsB02MeisaiData As New HtsB02MeisaiData
			Public Property HtsB02MeisaiResultData() As HtsB02MeisaiData
				Get
					Return mHtsB02MeisaiData
				End Get
				Set(ByVal Value As HtsB02MeisaiData)
					mHtsB02MeisaiData = Value
				End Set
			End Property
			Private mHtsB03x01Data As New HtsB03x01Data
			Public Property HtsB03x01ResultData() As HtsB03x01Data
				Get
					Return mHtsB03x01Data
				End Get
				Set(ByVal Value As HtsB03x01Data)
					mHtsB03x01Data = Value
				End Set
			End Property
			Private mHtsB04Data As New HtsB04Data
			Public Property HtsB04ResultData() As HtsB04Data
				Get
					Return mHtsB04Data
				End Get
				Set(ByVal Value As HtsB04Data)
					mHtsB04Data = Value
				End Set
			End Property
			Private mHtsB04KasanMeisaiData As New HtsB04KasanMeisaiData
			Public Property HtsB04KasanMeisaiResultData() As HtsB04KasanMeisaiData
				Get
					Return mHtsB04KasanMeisaiData
				End Get
				Set(ByVal Value As HtsB04KasanMeisaiData)
					mHtsB04KasanMeisaiData = Value
				End Set
			End Property
			Private mHtsB04GenzanMeisaiData As New HtsB04GenzanMeisaiData
			Public Property HtsB04GenzanMeisaiResultData() As HtsB04GenzanMeisaiData
				Get
					Return mHtsB04GenzanMeisaiData
				End Get
				Set(ByVal Value As HtsB04GenzanMeisaiData)
					mHtsB04GenzanMeisaiData = Value
				End Set
			End Property
			Private mHtsB05x01Data As New HtsB05x01Data
			Public Property HtsB05x01ResultData() As HtsB05x01Data
				Get
					Return mHtsB05x01Data
				End Get
				Set(ByVal Value As HtsB05x01Data)
					mHtsB05x01Data = Value
				End Set
			End Property
			Private mHtsB05x01MeisaiData As New HtsB05x01MeisaiData
			Public Property HtsB05x01MeisaiResultData() As HtsB05x01MeisaiData
				Get
					Return mHtsB05x01MeisaiData
				End Get
				Set(ByVal Value As HtsB05x01MeisaiData)
					mHtsB05x01MeisaiData = Value
				End Set
			End Property
			''' <summary>
			''' The property name keeps the "f" of the type HtsB05x01fData, and the key
			''' "HtsB05x01fData" matches the type.
			''' </summary>
			Private mHtsB05x01fData As New HtsB05x01fData
			Public Property HtsB05x01fResultData() As HtsB05x01fData
				Get
					Return mHtsB05x01fData
				End Get
				Set(ByVal Value As HtsB05x01fData)
					mHtsB05x01fData = Value
				End Set
			End Property
			Private mHtsB05x01fMeisaiData As New HtsB05x01fMeisaiData
			Public Property HtsB05x01fMeisaiResultData() As HtsB05x01fMeisaiData
				Get
					Return mHtsB05x01fMeisaiData
				End Get
				Set(ByVal Value As HtsB05x01fMeisaiData)
					mHtsB05x01fMeisaiData = Value
				End Set
			End Property
			Private mHtsB05x02Data As New HtsB05x02Data
			Public Property HtsB05x02ResultData() As HtsB05x02Data
				Get
					Return mHtsB05x02Data
				End Get
				Set(ByVal Value As HtsB05x02Data)
					mHtsB05x02Data = Value
				End Set
			End Property
			Private mHtsB06x01Data As New HtsB06x01Data
			Public Property HtsB06x01ResultData() As HtsB06x01Data
				Get
					Return mHtsB06x01Data
				End Get
				Set(ByVal Value As HtsB06x01Data)
					mHtsB06x01Data = Value
				End Set
			End Property
			Private mHtsB06x01KobetsuMeisaiData As New HtsB06x01KobetsuMeisaiData
			Public Property HtsB06x01KobetsuMeisaiResultData() As HtsB06x01KobetsuMeisaiData
				Get
					Return mHtsB06x01KobetsuMeisaiData
				End Get
				Set(ByVal Value As HtsB06x01KobetsuMeisaiData)
					mHtsB06x01KobetsuMeisaiData = Value
				End Set
			End Property
			Private mHtsB06x01KambenMeisaiData As New HtsB06x01KambenMeisaiData
			Public Property HtsB06x01KambenMeisaiResultData() As HtsB06x01KambenMeisaiData
				Get
					Return mHtsB06x01KambenMeisaiData
				End Get
				Set(ByVal Value As HtsB06x01KambenMeisaiData)
					mHtsB06x01KambenMeisaiData = Value
				End Set
			End Property
			Private mHtsB06x01OtherMeisaiData As New HtsB06x01OtherMeisaiData
			Public Property HtsB06x01OtherMeisaiResultData() As HtsB06x01OtherMeisaiData
				Get
					Return mHtsB06x01OtherMeisaiData
				End Get
				Set(ByVal Value As HtsB06x01OtherMeisaiData)
					mHtsB06x01OtherMeisaiData = Value
				End Set
			End Property
			Private mHtsB06x02Data As New HtsB06x02Data
			Public Property HtsB06x02ResultData() As HtsB06x02Data
				Get
					Return mHtsB06x02Data
				End Get
				Set(ByVal Value As HtsB06x02Data)
					mHtsB06x02Data = Value
				End Set
			End Property
			Private mHtsB06x02KasanMeisaiData As New HtsB06x02KasanMeisaiData
			Public Property HtsB06x02KasanMeisaiResultData() As HtsB06x02KasanMeisaiData
				Get
					Return mHtsB06x02KasanMeisaiData
				End Get
				Set(ByVal Value As HtsB06x02KasanMeisaiData)
					mHtsB06x02KasanMeisaiData = Value
				End Set
			End Property
			Private mHtsB06x02GenzanMeisaiData As New HtsB06x02GenzanMeisaiData
			Public Property HtsB06x02GenzanMeisaiResultData() As HtsB06x02GenzanMeisaiData
				Get
					Return mHtsB06x02GenzanMeisaiData
				End Get
				Set(ByVal Value As HtsB06x02GenzanMeisaiData)
					mHtsB06x02GenzanMeisaiData = Value
				End Set
			End Property
			Private mHtsB06x02x02Data As New HtsB06x02x02Data
			Public Property HtsB06x02x02ResultData() As HtsB06x02x02Data
				Get
					Return mHtsB06x02x02Data
				End Get
				Set(ByVal Value As HtsB06x02x02Data)
					mHtsB06x02x02Data = Value
				End Set
			End Property
			Private mHtsB06x03Data As New HtsB06x03Data
			Public Property HtsB06x03ResultData() As HtsB06x03Data
				Get
					Return mHtsB06x03Data
				End Get
				Set(ByVal Value As HtsB06x03Data)
					mHtsB06x03Data = Value
				End Set
			End Property
			Private mHtsB06x03MeisaiData As New HtsB06x03MeisaiData
			Public Property HtsB06x03MeisaiResultData() As HtsB06x03MeisaiData
				Get
					Return mHtsB06x03MeisaiData
				End Get
				Set(ByVal Value As HtsB06x03MeisaiData)
					mHtsB06x03MeisaiData = Value
				End Set
			End Property
			Private mHtsB06x03fx01Data As New HtsB06x03fx01Data
			Public Property HtsB06x03fx01ResultData() As HtsB06x03fx01Data
				Get
					Return mHtsB06x03fx01Data
				End Get
				Set(ByVal Value As HtsB06x03fx01Data)
					mHtsB06x03fx01Data = Value
				End Set
			End Property
			Private mHtsB06x03fx01MeisaiData As New HtsB06x03fx01MeisaiData
			Public Property HtsB06x03fx01MeisaiResultData() As HtsB06x03fx01MeisaiData
				Get
					Return mHtsB06x03fx01MeisaiData
				End Get
				Set(ByVal Value As HtsB06x03fx01MeisaiData)
					mHtsB06x03fx01MeisaiData = Value
				End Set
			End Property
			Private mHtsB06x04Data As New HtsB06x04Data
			Public Property HtsB06x04ResultData() As HtsB06x04Data
				Get
					Return mHtsB06x04Data
				End Get
				Set(ByVal Value As HtsB06x04Data)
					mHtsB06x04Data = Value
				End Set
			End Property
			Private mHtsB06x04MeisaiData As New HtsB06x04MeisaiData
			Public Property HtsB06x04MeisaiResultData() As HtsB06x04MeisaiData
				Get
					Return mHtsB06x04MeisaiData
				End Get
				Set(ByVal Value As HtsB06x04MeisaiData)
					mHtsB06x04MeisaiData = Value
				End Set
			End Property
			''' <summary>
			''' From here the B06 datasets use underscore fields. Their properties are named like
			''' the m-style ones, with "ResultData" in place of "Data".
			''' </summary>
			Private _HtsB06x07ResultData As New HtsB06x07Data()
			Public Property HtsB06x07ResultData() As HtsB06x07Data
				Get
					Return _HtsB06x07ResultData
				End Get
				Set(ByVal Value As HtsB06x07Data)
					_HtsB06x07ResultData = Value
				End Set
			End Property
			Private _HtsB06x09ResultData As New HtsB06x09Data()
			Public Property HtsB06x09ResultData() As HtsB06x09Data
				Get
					Return _HtsB06x09ResultData
				End Get
				Set(ByVal Value As HtsB06x09Data)
					_HtsB06x09ResultData = Value
				End Set
			End Property
			Private _HtsB06x10ResultData As New HtsB06x10Data()
			Public Property HtsB06x10ResultData() As HtsB06x10Data
				Get
					Return _HtsB06x10ResultData
				End Get
				Set(ByVal Value As HtsB06x10Data)
					_HtsB06x10ResultData = Value
				End Set
			End Property
			Private _HtsB06x11ResultData As New HtsB06x11Data()
			Public Property HtsB06x11ResultData() As HtsB06x11Data
				Get
					Return _HtsB06x11ResultData
				End Get
				Set(ByVal Value As HtsB06x11Data)
					_HtsB06x11ResultData = Value
				End Set
			End Property
			''' <summary>
			''' The property keeps the "x" before "Uriage", matching the key
			''' "HtsB06x11xUriageMeisaiData".
			''' </summary>
			Private _HtsB06x11xUriageMeisaiResultData As New HtsB06x11xUriageMeisaiData()
			Public Property HtsB06x11xUriageMeisaiResultData() As HtsB06x11xUriageMeisaiData
				Get
					Return _HtsB06x11xUriageMeisaiResultData
				End Get
				Set(ByVal Value As HtsB06x11xUriageMeisaiData)
					_HtsB06x11xUriageMeisaiResultData = Value
				End Set
			End Property
			Private _HtsB06x11xShikenMeisaiResultData As New HtsB06x11xShikenMeisaiData()
			Public Property HtsB06x11xShikenMeisaiResultData() As HtsB06x11xShikenMeisaiData
				Get
					Return _HtsB06x11xShikenMeisaiResultData
				End Get
				Set(ByVal Value As HtsB06x11xShikenMeisaiData)
					_HtsB06x11xShikenMeisaiResultData = Value
				End Set
			End Property
			Private _HtsB06x12ResultData As New HtsB06x12Data()
			Public Property HtsB06x12ResultData() As HtsB06x12Data
				Get
					Return _HtsB06x12ResultData
				End Get
				Set(ByVal Value As HtsB06x12Data)
					_HtsB06x12ResultData = Value
				End Set
			End Property
			''' <summary>
			''' The "2" in Meisai2 is part of the type, property and key names alike. No dataset
			''' named without the digit exists in this class.
			''' </summary>
			Private _HtsB06x12Meisai2ResultData As New HtsB06x12Meisai2Data()
			Public Property HtsB06x12Meisai2ResultData() As HtsB06x12Meisai2Data
				Get
					Return _HtsB06x12Meisai2ResultData
				End Get
				Set(ByVal Value As HtsB06x12Meisai2Data)
					_HtsB06x12Meisai2ResultData = Value
				End Set
			End Property
			Private _HtsB06x15ResultData As New HtsB06x15Data()
			Public Property HtsB06x15ResultData() As HtsB06x15Data
				Get
					Return _HtsB06x15ResultData
				End Get
				Set(ByVal Value As HtsB06x15Data)
					_HtsB06x15ResultData = Value
				End Set
			End Property
			Private _HtsB06x15MeisaiResultData As New HtsB06x15MeisaiData()
			Public Property HtsB06x15MeisaiResultData() As HtsB06x15MeisaiData
				Get
					Return _HtsB06x15MeisaiResultData
				End Get
				Set(ByVal Value As HtsB06x15MeisaiData)
					_HtsB06x15MeisaiResultData = Value
				End Set
			End Property
			Private _HtsB06x23ResultData As New HtsB06x23Data()
			Public Property HtsB06x23ResultData() As HtsB06x23Data
				Get
					Return _HtsB06x23ResultData
				End Get
				Set(ByVal Value As HtsB06x23Data)
					_HtsB06x23ResultData = Value
				End Set
			End Property
			Private _HtsB06x23MeisaiResultData As New HtsB06x23MeisaiData()
			Public Property HtsB06x23MeisaiResultData() As HtsB06x23MeisaiData
				Get
					Return _HtsB06x23MeisaiResultData
				End Get
				Set(ByVal Value As HtsB06x23MeisaiData)
					_HtsB06x23MeisaiResultData = Value
				End Set
			End Property
			Private _HtsB06x24ResultData As New HtsB06x24Data()
			Public Property HtsB06x24ResultData() As HtsB06x24Data
				Get
					Return _HtsB06x24ResultData
				End Get
				Set(ByVal Value As HtsB06x24Data)
					_HtsB06x24ResultData = Value
				End Set
			End Property
			Private _HtsB06x24f1ResultData As New HtsB06x24f1Data()
			Public Property HtsB06x24f1ResultData() As HtsB06x24f1Data
				Get
					Return _HtsB06x24f1ResultData
				End Get
				Set(ByVal Value As HtsB06x24f1Data)
					_HtsB06x24f1ResultData = Value
				End Set
			End Property
			Private _HtsB06x24f1MeisaiResultData As New HtsB06x24f1MeisaiData()
			Public Property HtsB06x24f1MeisaiResultData() As HtsB06x24f1MeisaiData
				Get
					Return _HtsB06x24f1MeisaiResultData
				End Get
				Set(ByVal Value As HtsB06x24f1MeisaiData)
					_HtsB06x24f1MeisaiResultData = Value
				End Set
			End Property
			''' <summary>
			''' Neither this field nor the next carries a form number, yet both are declared among
			''' the B06 datasets, matching their place in FindDataset and Dispose.
			''' </summary>
			Private _HtsTokubetsuKojoMeisaiResultData As New HtsTokubetsuKojoMeisaiData()
			Public Property HtsTokubetsuKojoMeisaiResultData() As HtsTokubetsuKojoMeisaiData
				Get
					Return _HtsTokubetsuKojoMeisaiResultData
				End Get
				Set(ByVal Value As HtsTokubetsuKojoMeisaiData)
					_HtsTokubetsuKojoMeisaiResultData = Value
				End Set
			End Property
			Private _HtsChokaKoseigakuMeisaiResultData As New HtsChokaKoseigakuMeisaiData()
			Public Property HtsChokaKoseigakuMeisaiResultData() As HtsChokaKoseigakuMeisaiData
				Get
					Return _HtsChokaKoseigakuMeisaiResultData
				End Get
				Set(ByVal Value As HtsChokaKoseigakuMeisaiData)
					_HtsChokaKoseigakuMeisaiResultData = Value
				End Set
			End Property
			Private mHtsB07x01Data As New HtsB07x01Data
			Public Property HtsB07x01ResultData() As HtsB07x01Data
				Get
					Return mHtsB07x01Data
				End Get
				Set(ByVal Value As HtsB07x01Data)
					mHtsB07x01Data = Value
				End Set
			End Property
			Private mHtsB07x01MeisaiData As New HtsB07x01MeisaiData
			Public Property HtsB07x01MeisaiResultData() As HtsB07x01MeisaiData
				Get
					Return mHtsB07x01MeisaiData
				End Get
				Set(ByVal Value As HtsB07x01MeisaiData)
					mHtsB07x01MeisaiData = Value
				End Set
			End Property
			Private _HtsB07x03ResultData As New HtsB07x03Data()
			Public Property HtsB07x03ResultData() As HtsB07x03Data
				Get
					Return _HtsB07x03ResultData
				End Get
				Set(ByVal Value As HtsB07x03Data)
					_HtsB07x03ResultData = Value
				End Set
			End Property
			Private _HtsB07x03MeisaiResultData As New HtsB07x03MeisaiData()
			Public Property HtsB07x03MeisaiResultData() As HtsB07x03MeisaiData
				Get
					Return _HtsB07x03MeisaiResultData
				End Get
				Set(ByVal Value As HtsB07x03MeisaiData)
					_HtsB07x03MeisaiResultData = Value
				End Set
			End Property
			Private _HtsB07x04ResultData As New HtsB07x04Data()
			Public Property HtsB07x04ResultData() As HtsB07x04Data
				Get
					Return _HtsB07x04ResultData
				End Get
				Set(ByVal Value As HtsB07x04Data)
					_HtsB07x04ResultData = Value
				End Set
			End Property
			Private _HtsB07x04MeisaiResultData As New HtsB07x04MeisaiData()
			Public Property HtsB07x04MeisaiResultData() As HtsB07x04MeisaiData
				Get
					Return _HtsB07x04MeisaiResultData
				End Get
				Set(ByVal Value As HtsB07x04MeisaiData)
					_HtsB07x04MeisaiResultData = Value
				End Set
			End Property
			Private mHtsB08x01Data As New HtsB08x01Data
			Public Property HtsB08x01ResultData() As HtsB08x01Data
				Get
					Return mHtsB08x01Data
				End Get
				Set(ByVal Value As HtsB08x01Data)
					mHtsB08x01Data = Value
				End Set
			End Property
			Private mHtsB08x01RenketsuMeisaiData As New HtsB08x01RenketsuMeisaiData
			Public Property HtsB08x01RenketsuMeisaiResultData() As HtsB08x01RenketsuMeisaiData
				Get
					Return mHtsB08x01RenketsuMeisaiData
				End Get
				Set(ByVal Value As HtsB08x01RenketsuMeisaiData)
					mHtsB08x01RenketsuMeisaiData = Value
				End Set
			End Property
			Private mHtsB08x01KankeiMeisaiData As New HtsB08x01KankeiMeisaiData
			Public Property HtsB08x01KankeiMeisaiResultData() As HtsB08x01KankeiMeisaiData
				Get
					Return mHtsB08x01KankeiMeisaiData
				End Get
				Set(ByVal Value As HtsB08x01KankeiMeisaiData)
					mHtsB08x01KankeiMeisaiData = Value
				End Set
			End Property
			Private mHtsB08x01OtherMeisaiData As New HtsB08x01OtherMeisaiData
			Public Property HtsB08x01OtherMeisaiResultData() As HtsB08x01OtherMeisaiData
				Get
					Return mHtsB08x01OtherMeisaiData
				End Get
				Set(ByVal Value As HtsB08x01OtherMeisaiData)
					mHtsB08x01OtherMeisaiData = Value
				End Set
			End Property
			Private mHtsB08x01HishihaiMeisaiData As New HtsB08x01HishihaiMeisaiData
			''' <summary>
			''' The property is spelled HiShihai, while the field and the lookup key use Hishihai.
			''' VB identifiers ignore case, so code reaches this property under either spelling. The
			''' string key in FindDataset and the Case must still match exactly.
			''' </summary>
			Public Property HtsB08x01HiShihaiMeisaiResultData() As HtsB08x01HishihaiMeisaiData
				Get
					' The getter returns the field spelled "Hishihai", which is also the field
					' FindDataset returns for the key "HtsB08x01HishihaiMeisaiData".
					Return mHtsB08x01HishihaiMeisaiData
				End Get
				Set(ByVal Value As HtsB08x01HishihaiMeisaiData)
					mHtsB08x01HishihaiMeisaiData = Value
				End Set
			End Property
			Private mHtsB10x08Data As New HtsB10x08Data
			Public Property HtsB10x08ResultData() As HtsB10x08Data
				Get
					Return mHtsB10x08Data
				End Get
				Set(ByVal Value As HtsB10x08Data)
					mHtsB10x08Data = Value
				End Set
			End Property
			Private mHtsB10x08MeisaiData As New HtsB10x08MeisaiData
			Public Property HtsB10x08MeisaiResultData() As HtsB10x08MeisaiData
				Get
					Return mHtsB10x08MeisaiData
				End Get
				Set(ByVal Value As HtsB10x08MeisaiData)
					mHtsB10x08MeisaiData = Value
				End Set
			End Property
			Private mHtsB11x01Data As New HtsB11x01Data
			Public Property HtsB11x01ResultData() As HtsB11x01Data
				Get
					Return mHtsB11x01Data
				End Get
				Set(ByVal Value As HtsB11x01Data)
					mHtsB11x01Data = Value
				End Set
			End Property
			Private mHtsB11x01MeisaiData As New HtsB11x01MeisaiData
			Public Property HtsB11x01MeisaiResultData() As HtsB11x01MeisaiData
				Get
					Return mHtsB11x01MeisaiData
				End Get
				Set(ByVal Value As HtsB11x01MeisaiData)
					mHtsB11x01MeisaiData = Value
				End Set
			End Property
			Private mHtsB11x01x02Data As New HtsB11x01x02Data
			Public Property HtsB11x01x02ResultData() As HtsB11x01x02Data
				Get
					Return mHtsB11x01x02Data
				End Get
				Set(ByVal Value As HtsB11x01x02Data)
					mHtsB11x01x02Data = Value
				End Set
			End Property
			Private mHtsB11x01x02MeisaiData As New HtsB11x01x02MeisaiData
			Public Property HtsB11x01x02MeisaiResultData() As HtsB11x01x02MeisaiData
				Get
					Return mHtsB11x01x02MeisaiData
				End Get
				Set(ByVal Value As HtsB11x01x02MeisaiData)
					mHtsB11x01x02MeisaiData = Value
				End Set
			End Property
			Private mHtsB11x02Data As New HtsB11x02Data
			Public Property HtsB11x02ResultData() As HtsB11x02Data
				Get
					Return mHtsB11x02Data
				End Get
				Set(ByVal Value As HtsB11x02Data)
					mHtsB11x02Data = Value
				End Set
			End Property
			Private mHtsB14x02Data As New HtsB14x02Data
			Public Property HtsB14x02ResultData() As HtsB14x02Data
				Get
					Return mHtsB14x02Data
				End Get
				Set(ByVal Value As HtsB14x02Data)
					mHtsB14x02Data = Value
				End Set
			End Property
			Private mHtsB14x02MeisaiData As New HtsB14x02MeisaiData
			Public Property HtsB14x02MeisaiResultData() As HtsB14x02MeisaiData
				Get
					Return mHtsB14x02MeisaiData
				End Get
				Set(ByVal Value As HtsB14x02MeisaiData)
					mHtsB14x02MeisaiData = Value
				End Set
			End Property
			Private _HtsB14x06ResultData As New HtsB14x06Data()
			Public Property HtsB14x06ResultData() As HtsB14x06Data
				Get
					Return _HtsB14x06ResultData
				End Get
				Set(ByVal Value As HtsB14x06Data)
					_HtsB14x06ResultData = Value
				End Set
			End Property
			Private _HtsB14x06MeisaiResultData As New HtsB14x06MeisaiData()
			Public Property HtsB14x06MeisaiResultData() As HtsB14x06MeisaiData
				Get
					Return _HtsB14x06MeisaiResultData
				End Get
				Set(ByVal Value As HtsB14x06MeisaiData)
					_HtsB14x06MeisaiResultData = Value
				End Set
			End Property
			''' <summary>
			''' Unlike the B14x06 pair just above, B14x09 has only this dataset, with no detail
			''' partner.
			''' </summary>
			Private _HtsB14x09ResultData As New HtsB14x09Data()
			Public Property HtsB14x09ResultData() As HtsB14x09Data
				Get
					Return _HtsB14x09ResultData
				End Get
				Set(ByVal Value As HtsB14x09Data)
					_HtsB14x09ResultData = Value
				End Set
			End Property
			Private mHtsB15Data As New HtsB15Data
			Public Property HtsB15ResultData() As HtsB15Data
				Get
					Return mHtsB15Data
				End Get
				Set(ByVal Value As HtsB15Data)
					mHtsB15Data = Value
				End Set
			End Property
			Private mHtsB15MeisaiData As New HtsB15MeisaiData
			Public Property HtsB15MeisaiResultData() As HtsB15MeisaiData
				Get
					Return mHtsB15MeisaiData
				End Get
				Set(ByVal Value As HtsB15MeisaiData)
					mHtsB15MeisaiData = Value
				End Set
			End Property
			Private mHtsB16x01Data As New HtsB16x01Data
			Public Property HtsB16x01ResultData() As HtsB16x01Data
				Get
					Return mHtsB16x01Data
				End Get
				Set(ByVal Value As HtsB16x01Data)
					mHtsB16x01Data = Value
				End Set
			End Property
			Private mHtsB16x01MeisaiData As New HtsB16x01MeisaiData
			Public Property HtsB16x01MeisaiResultData() As HtsB16x01MeisaiData
				Get
					Return mHtsB16x01MeisaiData
				End Get
				Set(ByVal Value As HtsB16x01MeisaiData)
					mHtsB16x01MeisaiData = Value
				End Set
			End Property
			Private mHtsB16x02Data As New HtsB16x02Data
			Public Property HtsB16x02ResultData() As HtsB16x02Data
				Get
					Return mHtsB16x02Data
				End Get
				Set(ByVal Value As HtsB16x02Data)
					mHtsB16x02Data = Value
				End Set
			End Property
			Private mHtsB16x02MeisaiData As New HtsB16x02MeisaiData
			Public Property HtsB16x02MeisaiResultData() As HtsB16x02MeisaiData
				Get
					Return mHtsB16x02MeisaiData
				End Get
				Set(ByVal Value As HtsB16x02MeisaiData)
					mHtsB16x02MeisaiData = Value
				End Set
			End Property
			Private mHtsB16x04Data As New HtsB16x04Data
			Public Property HtsB16x04ResultData() As HtsB16x04Data
				Get
					Return mHtsB16x04Data
				End Get
				Set(ByVal Value As HtsB16x04Data)
					mHtsB16x04Data = Value
				End Set
			End Property
			Private mHtsB16x04MeisaiData As New HtsB16x04MeisaiData
			Public Property HtsB16x04MeisaiResultData() As HtsB16x04MeisaiData
				Get
					Return mHtsB16x04MeisaiData
				End Get
				Set(ByVal Value As HtsB16x04MeisaiData)
					mHtsB16x04MeisaiData = Value
				End Set
			End Property
			Private mHtsB16x06Data As New HtsB16x06Data
			Public Property HtsB16x06ResultData() As HtsB16x06Data
				Get
					Return mHtsB16x06Data
				End Get
				Set(ByVal Value As HtsB16x06Data)
					mHtsB16x06Data = Value
				End Set
			End Property
			Private mHtsB16x06KintoMeisaiData As New HtsB16x06KintoMeisaiData
			Public Property HtsB16x06KintoMeisaiResultData() As HtsB16x06KintoMeisaiData
				Get
					Return mHtsB16x06KintoMeisaiData
				End Get
				Set(ByVal Value As HtsB16x06KintoMeisaiData)
					mHtsB16x06KintoMeisaiData = Value
				End Set
			End Property
			Private mHtsB16x06IchijiMeisaiData As New HtsB16x06IchijiMeisaiData
			Public Property HtsB16x06IchijiMeisaiResultData() As HtsB16x06IchijiMeisaiData
				Get
					Return mHtsB16x06IchijiMeisaiData
				End Get
				Set(ByVal Value As HtsB16x06IchijiMeisaiData)
					mHtsB16x06IchijiMeisaiData = Value
				End Set
			End Property
			Private mHtsB16x07Data As New HtsB16x07Data
			Public Property HtsB16x07ResultData() As HtsB16x07Data
				Get
					Return mHtsB16x07Data
				End Get
				Set(ByVal Value As HtsB16x07Data)
					mHtsB16x07Data = Value
				End Set
			End Property
			Private mHtsB16x07MeisaiData As New HtsB16x07MeisaiData
			Public Property HtsB16x07MeisaiResultData() As HtsB16x07MeisaiData
				Get
					Return mHtsB16x07MeisaiData
				End Get
				Set(ByVal Value As HtsB16x07MeisaiData)
					mHtsB16x07MeisaiData = Value
				End Set
			End Property
			''' <summary>
			''' HtsB16x08 is held as a single dataset with no detail partner, matching the single
			''' key in FindDataset.
			''' </summary>
			Private mHtsB16x08Data As New HtsB16x08Data
			Public Property HtsB16x08ResultData() As HtsB16x08Data
				Get
					Return mHtsB16x08Data
				End Get
				Set(ByVal Value As HtsB16x08Data)
					mHtsB16x08Data = Value
				End Set
			End Property
			Private mHtsB16x10Data As New HtsB16x10Data
			Public Property HtsB16x10ResultData() As HtsB16x10Data
				Get
					Return mHtsB16x10Data
				End Get
				Set(ByVal Value As HtsB16x10Data)
					mHtsB16x10Data = Value
				End Set
			End Property
			Private mHtsB16x10MeisaiData As New HtsB16x10MeisaiData
			Public Property HtsB16x10MeisaiResultData() As HtsB16x10MeisaiData
				Get
					Return mHtsB16x10MeisaiData
				End Get
				Set(ByVal Value As HtsB16x10MeisaiData)
					mHtsB16x10MeisaiData = Value
				End Set
			End Property
			''' <summary>
			''' Declaration order here differs from the order in FindDataset and Dispose.
			''' Declaration order has no effect, because each dataset is reached only by its own key
			''' and its own Dispose line.
			''' </summary>
			Private _HtsWB08x02ResultData As New HtsWB08x02Data()
			Public Property HtsWB08x02ResultData() As HtsWB08x02Data
				Get
					Return _HtsWB08x02ResultData
				End Get
				Set(ByVal Value As HtsWB08x02Data)
					_HtsWB08x02ResultData = Value
				End Set
			End Property
			''' <summary>
			''' The WB fields are declared in the order 08x02, 10x06, 06x05x02 and so on, while
			''' FindDataset and Dispose list them by number. Adding a WB dataset requires all three
			''' places, whatever order is used.
			''' </summary>
			Private _HtsWB10x06ResultData As New HtsWB10x06Data()
			Public Property HtsWB10x06ResultData() As HtsWB10x06Data
				Get
					Return _HtsWB10x06ResultData
				End Get
				Set(ByVal Value As HtsWB10x06Data)
					_HtsWB10x06ResultData = Value
				End Set
			End Property
			Private _HtsWB06x05x02ResultData As New HtsWB06x05x02Data()
			Public Property HtsWB06x05x02ResultData() As HtsWB06x05x02Data
				Get
					Return _HtsWB06x05x02ResultData
				End Get
				Set(ByVal Value As HtsWB06x05x02Data)
					_HtsWB06x05x02ResultData = Value
				End Set
			End Property
			Private _HtsWB06x22ResultData As New HtsWB06x22Data()
			Public Property HtsWB06x22ResultData() As HtsWB06x22Data
				Get
					Return _HtsWB06x22ResultData
				End Get
				Set(ByVal Value As HtsWB06x22Data)
					_HtsWB06x22ResultData = Value
				End Set
			End Property
			Private _HtsWB09x01ResultData As New HtsWB09x01Data()
			Public Property HtsWB09x01ResultData() As HtsWB09x01Data
				Get
					Return _HtsWB09x01ResultData
				End Get
				Set(ByVal Value As HtsWB09x01Data)
					_HtsWB09x01ResultData = Value
				End Set
			End Property
			Private _HtsWB09x02ResultData As New HtsWB09x02Data()
			Public Property HtsWB09x02ResultData() As HtsWB09x02Data
				Get
					Return _HtsWB09x02ResultData
				End Get
				Set(ByVal Value As HtsWB09x02Data)
					_HtsWB09x02ResultData = Value
				End Set
			End Property
			Private _HtsWB12x13ResultData As New HtsWB12x13Data()
			Public Property HtsWB12x13ResultData() As HtsWB12x13Data
				Get
					Return _HtsWB12x13ResultData
				End Get
				Set(ByVal Value As HtsWB12x13Data)
					_HtsWB12x13ResultData = Value
				End Set
			End Property
			Private _HtsWB13x01ResultData As New HtsWB13x01Data()
			Public Property HtsWB13x01ResultData() As HtsWB13x01Data
				Get
					Return _HtsWB13x01ResultData
				End Get
				Set(ByVal Value As HtsWB13x01Data)
					_HtsWB13x01ResultData = Value
				End Set
			End Property
			Private _HtsWB13x02ResultData As New HtsWB13x02Data()
			Public Property HtsWB13x02ResultData() As HtsWB13x02Data
				Get
					Return _HtsWB13x02ResultData
				End Get
				Set(ByVal Value As HtsWB13x02Data)
					_HtsWB13x02ResultData = Value
				End Set
			End Property
			Private _HtsWB13x03ResultData As New HtsWB13x03Data()
			Public Property HtsWB13x03ResultData() As HtsWB13x03Data
				Get
					Return _HtsWB13x03ResultData
				End Get
				Set(ByVal Value As HtsWB13x03Data)
					_HtsWB13x03ResultData = Value
				End Set
			End Property
			Private _HtsWB13x04ResultData As New HtsWB13x04Data()
			Public Property HtsWB13x04ResultData() As HtsWB13x04Data
				Get
					Return _HtsWB13x04ResultData
				End Get
				Set(ByVal Value As HtsWB13x04Data)
					_HtsWB13x04ResultData = Value
				End Set
			End Property
			Private _HtsWB13x05ResultData As New HtsWB13x05Data()
			Public Property HtsWB13x05ResultData() As HtsWB13x05Data
				Get
					Return _HtsWB13x05ResultData
				End Get
				Set(ByVal Value As HtsWB13x05Data)
					_HtsWB13x05ResultData = Value
				End Set
			End Property
			Private _HtsWB16x09ResultData As New HtsWB16x09Data()
			Public Property HtsWB16x09ResultData() As HtsWB16x09Data
				Get
					Return _HtsWB16x09ResultData
				End Get
				Set(ByVal Value As HtsWB16x09Data)
					_HtsWB16x09ResultData = Value
				End Set
			End Property
			Private _HtsWB17x04ResultData As New HtsWB17x04Data()
			Public Property HtsWB17x04ResultData() As HtsWB17x04Data
				Get
					Return _HtsWB17x04ResultData
				End Get
				Set(ByVal Value As HtsWB17x04Data)
					_HtsWB17x04ResultData = Value
				End Set
			End Property
			''' <summary>
			''' The Saigai datasets are declared as header and detail pairs, each behind its own
			''' underscore field.
			''' </summary>
			Private _HtsSaigaiSonshitsuResultData As New HtsSaigaiSonshitsuData()
			Public Property HtsSaigaiSonshitsuResultData() As HtsSaigaiSonshitsuData
				Get
					Return _HtsSaigaiSonshitsuResultData
				End Get
				Set(ByVal Value As HtsSaigaiSonshitsuData)
					_HtsSaigaiSonshitsuResultData = Value
				End Set
			End Property
			Private _HtsSaigaiSonshitsuMeisaiResultData As New HtsSaigaiSonshitsuMeisaiData()
			Public Property HtsSaigaiSonshitsuMeisaiResultData() As HtsSaigaiSonshitsuMeisaiData
				Get
					Return _HtsSaigaiSonshitsuMeisaiResultData
				End Get
				Set(ByVal Value As HtsSaigaiSonshitsuMeisaiData)
					_HtsSaigaiSonshitsuMeisaiResultData = Value
				End Set
			End Property
			Private _HtsSaigaiSonkinResultData As New HtsSaigaiSonkinData()
			Public Property HtsSaigaiSonkinResultData() As HtsSaigaiSonkinData
				Get
					Return _HtsSaigaiSonkinResultData
				End Get
				Set(ByVal Value As HtsSaigaiSonkinData)
					_HtsSaigaiSonkinResultData = Value
				End Set
			End Property
			Private _HtsSaigaiSonkinMeisaiResultData As New HtsSaigaiSonkinMeisaiData()
			Public Property HtsSaigaiSonkinMeisaiResultData() As HtsSaigaiSonkinMeisaiData
				Get
					Return _HtsSaigaiSonkinMeisaiResultData
				End Get
				Set(ByVal Value As HtsSaigaiSonkinMeisaiData)
					_HtsSaigaiSonkinMeisaiResultData = Value
				End Set
			End Property
			Private _HtsSaigaiEkikinResultData As New HtsSaigaiEkikinData()
			Public Property HtsSaigaiEkikinResultData() As HtsSaigaiEkikinData
				Get
					Return _HtsSaigaiEkikinResultData
				End Get
				Set(ByVal Value As HtsSaigaiEkikinData)
					_HtsSaigaiEkikinResultData = Value
				End Set
			End Property
			Private _HtsSaigaiEkikinMeisaiResultData As New HtsSaigaiEkikinMeisaiData()
			Public Property HtsSaigaiEkikinMeisaiResultData() As HtsSaigaiEkikinMeisaiData
				Get
					Return _HtsSaigaiEkikinMeisaiResultData
				End Get
				Set(ByVal Value As HtsSaigaiEkikinMeisaiData)
					_HtsSaigaiEkikinMeisaiResultData = Value
				End Set
			End Property
			''' <summary>
			''' This m-prefixed field sits between underscore fields of the Saigai group. Its key
			''' "HtsKampuSeikyushoData" has no "Saigai" in it.
			''' </summary>
			Private mHtsKampuSeikyushoData As New HtsKampuSeikyushoData
			Public Property HtsKampuSeikyushoResultData() As HtsKampuSeikyushoData
				Get
					Return mHtsKampuSeikyushoData
				End Get
				Set(ByVal Value As HtsKampuSeikyushoData)
					mHtsKampuSeikyushoData = Value
				End Set
			End Property
			Private _HtsSaigaiKampuSeikyuCommonResultData As New HtsSaigaiKampuSeikyuCommonData()
			Public Property HtsSaigaiKampuSeikyuCommonResultData() As HtsSaigaiKampuSeikyuCommonData
				Get
					Return _HtsSaigaiKampuSeikyuCommonResultData
				End Get
				Set(ByVal Value As HtsSaigaiKampuSeikyuCommonData)
					_HtsSaigaiKampuSeikyuCommonResultData = Value
				End Set
			End Property
			Private _HtsSaigaiKampuSeikyuResultData As New HtsSaigaiKampuSeikyuData()
			Public Property HtsSaigaiKampuSeikyuResultData() As HtsSaigaiKampuSeikyuData
				Get
					Return _HtsSaigaiKampuSeikyuResultData
				End Get
				Set(ByVal Value As HtsSaigaiKampuSeikyuData)
					_HtsSaigaiKampuSeikyuResultData = Value
				End Set
			End Property
			Private _HtsSaigaiKessonResultData As New HtsSaigaiKessonData()
			Public Property HtsSaigaiKessonResultData() As HtsSaigaiKessonData
				Get
					Return _HtsSaigaiKessonResultData
				End Get
				Set(ByVal Value As HtsSaigaiKessonData)
					_HtsSaigaiKessonResultData = Value
				End Set
			End Property
			''' <summary>
			''' The Chiho basic info dataset starts the C group of fields. Its key is
			''' "HtsChihoBasicInfoData".
			''' </summary>
			Private mHtsChihoBasicInfoData As New HtsChihoBasicInfoData
			Public Property HtsChihoBasicInfoResultData() As HtsChihoBasicInfoData
				Get
					Return mHtsChihoBasicInfoData
				End Get
				Set(ByVal Value As HtsChihoBasicInfoData)
					mHtsChihoBasicInfoData = Value
				End Set
			End Property
			Private mHtsC06Data As New HtsC06Data
			Public Property HtsC06ResultData() As HtsC06Data
				Get
					Return mHtsC06Data
				End Get
				Set(ByVal Value As HtsC06Data)
					mHtsC06Data = Value
				End Set
			End Property
			''' <summary>
			''' C06Sono2 is reached through an underscore field, while HtsC06 just above uses an
			''' m-prefixed one. They are separate objects with separate keys.
			''' </summary>
			Private _HtsC06Sono2ResultData As New HtsC06Sono2Data()
			Public Property HtsC06Sono2ResultData() As HtsC06Sono2Data
				Get
					Return _HtsC06Sono2ResultData
				End Get
				Set(ByVal Value As HtsC06Sono2Data)
					_HtsC06Sono2ResultData = Value
				End Set
			End Property
			Private _HtsC06x02x05ResultData As New HtsC06x02x05Data()
			Public Property HtsC06x02x05ResultData() As HtsC06x02x05Data
				Get
					Return _HtsC06x02x05ResultData
				End Get
				Set(ByVal Value As HtsC06x02x05Data)
					_HtsC06x02x05ResultData = Value
				End Set
			End Property
			Private _HtsC06x02x05MeisaiResultData As New HtsC06x02x05MeisaiData()
			Public Property HtsC06x02x05MeisaiResultData() As HtsC06x02x05MeisaiData
				Get
					Return _HtsC06x02x05MeisaiResultData
				End Get
				Set(ByVal Value As HtsC06x02x05MeisaiData)
					_HtsC06x02x05MeisaiResultData = Value
				End Set
			End Property
			Private mHtsC06x04x03Data As New HtsC06x04x03Data
			Public Property HtsC06x04x03ResultData() As HtsC06x04x03Data
				Get
					Return mHtsC06x04x03Data
				End Get
				Set(ByVal Value As HtsC06x04x03Data)
					mHtsC06x04x03Data = Value
				End Set
			End Property
			Private mHtsC06x05Data As New HtsC06x05Data
			Public Property HtsC06x05ResultData() As HtsC06x05Data
				Get
					Return mHtsC06x05Data
				End Get
				Set(ByVal Value As HtsC06x05Data)
					mHtsC06x05Data = Value
				End Set
			End Property
			Private mHtsC06x05x02Data As New HtsC06x05x02Data
			Public Property HtsC06x05x02ResultData() As HtsC06x05x02Data
				Get
					Return mHtsC06x05x02Data
				End Get
				Set(ByVal Value As HtsC06x05x02Data)
					mHtsC06x05x02Data = Value
				End Set
			End Property
			Private mHtsC06x05x02x02Data As New HtsC06x05x02x02Data
			Public Property HtsC06x05x02x02ResultData() As HtsC06x05x02x02Data
				Get
					Return mHtsC06x05x02x02Data
				End Get
				Set(ByVal Value As HtsC06x05x02x02Data)
					mHtsC06x05x02x02Data = Value
				End Set
			End Property
			Private mHtsC06x05x02x03Data As New HtsC06x05x02x03Data
			Public Property HtsC06x05x02x03ResultData() As HtsC06x05x02x03Data
				Get
					Return mHtsC06x05x02x03Data
				End Get
				Set(ByVal Value As HtsC06x05x02x03Data)
					mHtsC06x05x02x03Data = Value
				End Set
			End Property
			Private mHtsC06x05x02x04Data As New HtsC06x05x02x04Data
			Public Property HtsC06x05x02x04ResultData() As HtsC06x05x02x04Data
				Get
					Return mHtsC06x05x02x04Data
				End Get
				Set(ByVal Value As HtsC06x05x02x04Data)
					mHtsC06x05x02x04Data = Value
				End Set
			End Property
			''' <summary>
			''' The Zenki and Touki detail datasets hang off the C06x05x02x04 form, each with its
			''' own field, key and Dispose line.
			''' </summary>
			Private mHtsC06x05x02x04ZenkiMeisaiData As New HtsC06x05x02x04ZenkiMeisaiData
			Public Property HtsC06x05x02x04ZenkiMeisaiResultData() As HtsC06x05x02x04ZenkiMeisaiData
				Get
					Return mHtsC06x05x02x04ZenkiMeisaiData
				End Get
				Set(ByVal Value As HtsC06x05x02x04ZenkiMeisaiData)
					mHtsC06x05x02x04ZenkiMeisaiData = Value
				End Set
			End Property
			Private mHtsC06x05x02x04ToukiMeisaiData As New HtsC06x05x02x04ToukiMeisaiData
			Public Property HtsC06x05x02x04ToukiMeisaiResultData() As HtsC06x05x02x04ToukiMeisaiData
				Get
					Return mHtsC06x05x02x04ToukiMeisaiData
				End Get
				Set(ByVal Value As HtsC06x05x02x04ToukiMeisaiData)
					mHtsC06x05x02x04ToukiMeisaiData = Value
				End Set
			End Property
			Private mHtsC06x05x03Data As New HtsC06x05x03Data
			Public Property HtsC06x05x03ResultData() As HtsC06x05x03Data
				Get
					Return mHtsC06x05x03Data
				End Get
				Set(ByVal Value As HtsC06x05x03Data)
					mHtsC06x05x03Data = Value
				End Set
			End Property
			Private mHtsC06x05x03MeisaiData As New HtsC06x05x03MeisaiData
			Public Property HtsC06x05x03MeisaiResultData() As HtsC06x05x03MeisaiData
				Get
					Return mHtsC06x05x03MeisaiData
				End Get
				Set(ByVal Value As HtsC06x05x03MeisaiData)
					mHtsC06x05x03MeisaiData = Value
				End Set
			End Property
			Private mHtsC06x05x03x02Data As New HtsC06x05x03x02Data
			Public Property HtsC06x05x03x02ResultData() As HtsC06x05x03x02Data
				Get
					Return mHtsC06x05x03x02Data
				End Get
				Set(ByVal Value As HtsC06x05x03x02Data)
					mHtsC06x05x03x02Data = Value
				End Set
			End Property
			Private mHtsC06x05x03x02HihakenMeisaiData As New HtsC06x05x03x02HihakenMeisaiData
			Public Property HtsC06x05x03x02HihakenMeisaiResultData() As HtsC06x05x03x02HihakenMeisaiData
				Get
					Return mHtsC06x05x03x02HihakenMeisaiData
				End Get
				Set(ByVal Value As HtsC06x05x03x02HihakenMeisaiData)
					mHtsC06x05x03x02HihakenMeisaiData = Value
				End Set
			End Property
			Private mHtsC06x05x03x02HakenMeisaiData As New HtsC06x05x03x02HakenMeisaiData
			Public Property HtsC06x05x03x02HakenMeisaiResultData() As HtsC06x05x03x02HakenMeisaiData
				Get
					Return mHtsC06x05x03x02HakenMeisaiData
				End Get
				Set(ByVal Value As HtsC06x05x03x02HakenMeisaiData)
					mHtsC06x05x03x02HakenMeisaiData = Value
				End Set
			End Property
			Private mHtsC06x05x04Data As New HtsC06x05x04Data
			Public Property HtsC06x05x04ResultData() As HtsC06x05x04Data
				Get
					Return mHtsC06x05x04Data
				End Get
				Set(ByVal Value As HtsC06x05x04Data)
					mHtsC06x05x04Data = Value
				End Set
			End Property
			Private mHtsC06x05x04ShiharaiMeisaiData As New HtsC06x05x04ShiharaiMeisaiData
			Public Property HtsC06x05x04ShiharaiMeisaiResultData() As HtsC06x05x04ShiharaiMeisaiData
				Get
					Return mHtsC06x05x04ShiharaiMeisaiData
				End Get
				Set(ByVal Value As HtsC06x05x04ShiharaiMeisaiData)
					mHtsC06x05x04ShiharaiMeisaiData = Value
				End Set
			End Property
			Private mHtsC06x05x04UketoriMeisaiData As New HtsC06x05x04UketoriMeisaiData
			Public Property HtsC06x05x04UketoriMeisaiResultData() As HtsC06x05x04UketoriMeisaiData
				Get
					Return mHtsC06x05x04UketoriMeisaiData
				End Get
				Set(ByVal Value As HtsC06x05x04UketoriMeisaiData)
					mHtsC06x05x04UketoriMeisaiData = Value
				End Set
			End Property
			Private mHtsC06x05x05Data As New HtsC06x05x05Data
			Public Property HtsC06x05x05ResultData() As HtsC06x05x05Data
				Get
					Return mHtsC06x05x05Data
				End Get
				Set(ByVal Value As HtsC06x05x05Data)
					mHtsC06x05x05Data = Value
				End Set
			End Property
			Private mHtsC06x05x05UketoriMeisaiData As New HtsC06x05x05UketoriMeisaiData
			Public Property HtsC06x05x05UketoriMeisaiResultData() As HtsC06x05x05UketoriMeisaiData
				Get
					Return mHtsC06x05x05UketoriMeisaiData
				End Get
				Set(ByVal Value As HtsC06x05x05UketoriMeisaiData)
					mHtsC06x05x05UketoriMeisaiData = Value
				End Set
			End Property
			Private mHtsC06x05x05ShiharaiMeisaiData As New HtsC06x05x05ShiharaiMeisaiData
			Public Property HtsC06x05x05ShiharaiMeisaiResultData() As HtsC06x05x05ShiharaiMeisaiData
				Get
					Return mHtsC06x05x05ShiharaiMeisaiData
				End Get
				Set(ByVal Value As HtsC06x05x05ShiharaiMeisaiData)
					mHtsC06x05x05ShiharaiMeisaiData = Value
				End Set
			End Property
			''' <summary>
			''' C06x05x06x03 uses an underscore field, unlike the m-prefixed C06x05 fields before
			''' it. FindDataset and Dispose both reach it through the property.
			''' </summary>
			Private _HtsC06x05x06x03ResultData As New HtsC06x05x06x03Data()
			Public Property HtsC06x05x06x03ResultData() As HtsC06x05x06x03Data
				Get
					Return _HtsC06x05x06x03ResultData
				End Get
				Set(ByVal Value As HtsC06x05x06x03Data)
					_HtsC06x05x06x03ResultData = Value
				End Set
			End Property
			Private _HtsC06x06ResultData As New HtsC06x06Data()
			Public Property HtsC06x06ResultData() As HtsC06x06Data
				Get
					Return _HtsC06x06ResultData
				End Get
				Set(ByVal Value As HtsC06x06Data)
					_HtsC06x06ResultData = Value
				End Set
			End Property
			Private _HtsC06x06ShunyuMeisaiResultData As New HtsC06x06ShunyuMeisaiData()
			Public Property HtsC06x06ShunyuMeisaiResultData() As HtsC06x06ShunyuMeisaiData
				Get
					Return _HtsC06x06ShunyuMeisaiResultData
				End Get
				Set(ByVal Value As HtsC06x06ShunyuMeisaiData)
					_HtsC06x06ShunyuMeisaiResultData = Value
				End Set
			End Property
			Private _HtsC06x06KojoMeisaiResultData As New HtsC06x06KojoMeisaiData()
			Public Property HtsC06x06KojoMeisaiResultData() As HtsC06x06KojoMeisaiData
				Get
					Return _HtsC06x06KojoMeisaiResultData
				End Get
				Set(ByVal Value As HtsC06x06KojoMeisaiData)
					_HtsC06x06KojoMeisaiResultData = Value
				End Set
			End Property
			Private mHtsC06x09Data As New HtsC06x09Data
			Public Property HtsC06x09ResultData() As HtsC06x09Data
				Get
					Return mHtsC06x09Data
				End Get
				Set(ByVal Value As HtsC06x09Data)
					mHtsC06x09Data = Value
				End Set
			End Property
			Private mHtsC06x09MeisaiData As New HtsC06x09MeisaiData
			Public Property HtsC06x09MeisaiResultData() As HtsC06x09MeisaiData
				Get
					Return mHtsC06x09MeisaiData
				End Get
				Set(ByVal Value As HtsC06x09MeisaiData)
					mHtsC06x09MeisaiData = Value
				End Set
			End Property
			Private _HtsC06x11ResultData As New HtsC06x11Data()
			Public Property HtsC06x11ResultData() As HtsC06x11Data
				Get
					Return _HtsC06x11ResultData
				End Get
				Set(ByVal Value As HtsC06x11Data)
					_HtsC06x11ResultData = Value
				End Set
			End Property
			Private _HtsC06x11MeisaiResultData As New HtsC06x11MeisaiData()
			Public Property HtsC06x11MeisaiResultData() As HtsC06x11MeisaiData
				Get
					Return _HtsC06x11MeisaiResultData
				End Get
				Set(ByVal Value As HtsC06x11MeisaiData)
					_HtsC06x11MeisaiResultData = Value
				End Set
			End Property
			Private mHtsC06x14Data As New HtsC06x14Data
			Public Property HtsC06x14ResultData() As HtsC06x14Data
				Get
					Return mHtsC06x14Data
				End Get
				Set(ByVal Value As HtsC06x14Data)
					mHtsC06x14Data = Value
				End Set
			End Property
			Private mHtsC07x02Data As New HtsC07x02Data
			Public Property HtsC07x02ResultData() As HtsC07x02Data
				Get
					Return mHtsC07x02Data
				End Get
				Set(ByVal Value As HtsC07x02Data)
					mHtsC07x02Data = Value
				End Set
			End Property
			Private mHtsC07x02MeisaiData As New HtsC07x02MeisaiData
			Public Property HtsC07x02MeisaiResultData() As HtsC07x02MeisaiData
				Get
					Return mHtsC07x02MeisaiData
				End Get
				Set(ByVal Value As HtsC07x02MeisaiData)
					mHtsC07x02MeisaiData = Value
				End Set
			End Property
			Private mHtsC07x02Sono1MeisaiData As New HtsC07x02Sono1MeisaiData
			Public Property HtsC07x02Sono1MeisaiResultData() As HtsC07x02Sono1MeisaiData
				Get
					Return mHtsC07x02Sono1MeisaiData
				End Get
				Set(ByVal Value As HtsC07x02Sono1MeisaiData)
					mHtsC07x02Sono1MeisaiData = Value
				End Set
			End Property
			Private mHtsC07x02Sono2MeisaiData As New HtsC07x02Sono2MeisaiData
			Public Property HtsC07x02Sono2MeisaiResultData() As HtsC07x02Sono2MeisaiData
				Get
					Return mHtsC07x02Sono2MeisaiData
				End Get
				Set(ByVal Value As HtsC07x02Sono2MeisaiData)
					mHtsC07x02Sono2MeisaiData = Value
				End Set
			End Property
			Private mHtsC07x02x01Data As New HtsC07x02x01Data
			Public Property HtsC07x02x01ResultData() As HtsC07x02x01Data
				Get
					Return mHtsC07x02x01Data
				End Get
				Set(ByVal Value As HtsC07x02x01Data)
					mHtsC07x02x01Data = Value
				End Set
			End Property
			Private mHtsC07x02x01MeisaiData As New HtsC07x02x01MeisaiData
			Public Property HtsC07x02x01MeisaiResultData() As HtsC07x02x01MeisaiData
				Get
					Return mHtsC07x02x01MeisaiData
				End Get
				Set(ByVal Value As HtsC07x02x01MeisaiData)
					mHtsC07x02x01MeisaiData = Value
				End Set
			End Property
			Private mHtsC07x02x02Data As New HtsC07x02x02Data
			Public Property HtsC07x02x02ResultData() As HtsC07x02x02Data
				Get
					Return mHtsC07x02x02Data
				End Get
				Set(ByVal Value As HtsC07x02x02Data)
					mHtsC07x02x02Data = Value
				End Set
			End Property
			Private mHtsC07x02x02MeisaiData As New HtsC07x02x02MeisaiData
			Public Property HtsC07x02x02MeisaiResultData() As HtsC07x02x02MeisaiData
				Get
					Return mHtsC07x02x02MeisaiData
				End Get
				Set(ByVal Value As HtsC07x02x02MeisaiData)
					mHtsC07x02x02MeisaiData = Value
				End Set
			End Property
			''' <summary>
			''' HtsC10ResultData holds the C10 header dataset. The two C10 datasets below use type
			''' names with an "x" that their fields and properties leave out.
			''' </summary>
			Private mHtsC10Data As New HtsC10Data
			Public Property HtsC10ResultData() As HtsC10Data
				Get
					Return mHtsC10Data
				End Get
				Set(ByVal Value As HtsC10Data)
					mHtsC10Data = Value
				End Set
			End Property
			''' <summary>
			''' The field drops the "x" found in the type name. The lookup key follows the type, as
			''' "HtsC10xSeizoData".
			''' </summary>
			Private mHtsC10SeizoData As New HtsC10xSeizoData
			''' <summary>
			''' The property name drops the "x" as well, so code that builds a property name from
			''' the key "HtsC10xSeizoData" by swapping "Data" for "ResultData" will not find this
			''' property.
			''' </summary>
			Public Property HtsC10SeizoResultData() As HtsC10xSeizoData
				Get
					Return mHtsC10SeizoData
				End Get
				Set(ByVal Value As HtsC10xSeizoData)
					mHtsC10SeizoData = Value
				End Set
			End Property
			''' <summary>
			''' Field "Hiseizo", property "HiSeizo" and type "HiSeizo" differ only in case, which VB
			''' ignores for identifiers. The key "HtsC10xHiSeizoData" in FindDataset must match
			''' exactly.
			''' </summary>
			Private mHtsC10HiseizoData As New HtsC10xHiSeizoData
			''' <summary>
			''' The property is written "HiSeizo" and the field "Hiseizo"; since VB identifiers
			''' ignore case, both names refer to members declared here without conflict.
			''' </summary>
			Public Property HtsC10HiSeizoResultData() As HtsC10xHiSeizoData
				Get
					Return mHtsC10HiseizoData
				End Get
				Set(ByVal Value As HtsC10xHiSeizoData)
					mHtsC10HiseizoData = Value
				End Set
			End Property
			''' <summary>
			''' No C20 header dataset is declared, only the two C20 detail datasets, matching the
			''' keys in FindDataset.
			''' </summary>
			Private mHtsC20MeisaiData As New HtsC20MeisaiData
			Public Property HtsC20MeisaiResultData() As HtsC20MeisaiData
				Get
					Return mHtsC20MeisaiData
				End Get
				Set(ByVal Value As HtsC20MeisaiData)
					mHtsC20MeisaiData = Value
				End Set
			End Property
			Private mHtsC20JigyoshoMeisaiData As New HtsC20JigyoshoMeisaiData
			Public Property HtsC20JigyoshoMeisaiResultData() As HtsC20JigyoshoMeisaiData
				Get
					Return mHtsC20JigyoshoMeisaiData
				End Get
				Set(ByVal Value As HtsC20JigyoshoMeisaiData)
					mHtsC20JigyoshoMeisaiData = Value
				End Set
			End Property
			Private mHtsC22x02Data As New HtsC22x02Data
			Public Property HtsC22x02ResultData() As HtsC22x02Data
				Get
					Return mHtsC22x02Data
				End Get
				Set(ByVal Value As HtsC22x02Data)
					mHtsC22x02Data = Value
				End Set
			End Property
			Private mHtsC22x02MeisaiData As New HtsC22x02MeisaiData
			Public Property HtsC22x02MeisaiResultData() As HtsC22x02MeisaiData
				Get
					Return mHtsC22x02MeisaiData
				End Get
				Set(ByVal Value As HtsC22x02MeisaiData)
					mHtsC22x02MeisaiData = Value
				End Set
			End Property
			Private mHtsYoteiDofukenData As New HtsYoteiDofukenData
			Public Property HtsYoteiDofukenResultData() As HtsYoteiDofukenData
				Get
					Return mHtsYoteiDofukenData
				End Get
				Set(ByVal Value As HtsYoteiDofukenData)
					mHtsYoteiDofukenData = Value
				End Set
			End Property
			''' <summary>
			''' Both YoteiDofuken Sono2 datasets use underscore fields and are reached through their
			''' properties in FindDataset and Dispose.
			''' </summary>
			Private _HtsYoteiDofukenSono2ResultData As New HtsYoteiDofukenSono2Data()
			Public Property HtsYoteiDofukenSono2ResultData() As HtsYoteiDofukenSono2Data
				Get
					Return _HtsYoteiDofukenSono2ResultData
				End Get
				Set(ByVal Value As HtsYoteiDofukenSono2Data)
					_HtsYoteiDofukenSono2ResultData = Value
				End Set
			End Property
			Private _HtsYoteiDofukenSono2JiyoResultData As New HtsYoteiDofukenSono2JiyoData()
			Public Property HtsYoteiDofukenSono2JiyoResultData() As HtsYoteiDofukenSono2JiyoData
				Get
					Return _HtsYoteiDofukenSono2JiyoResultData
				End Get
				Set(ByVal Value As HtsYoteiDofukenSono2JiyoData)
					_HtsYoteiDofukenSono2JiyoResultData = Value
				End Set
			End Property
			Private mHtsC20x03Data As New HtsC20x03Data
			Public Property HtsC20x03ResultData() As HtsC20x03Data
				Get
					Return mHtsC20x03Data
				End Get
				Set(ByVal Value As HtsC20x03Data)
					mHtsC20x03Data = Value
				End Set
			End Property
			Private mHtsC20x03MeisaiData As New HtsC20x03MeisaiData
			Public Property HtsC20x03MeisaiResultData() As HtsC20x03MeisaiData
				Get
					Return mHtsC20x03MeisaiData
				End Get
				Set(ByVal Value As HtsC20x03MeisaiData)
					mHtsC20x03MeisaiData = Value
				End Set
			End Property
			Private mHtsC20x04MeisaiData As New HtsC20x04MeisaiData
			Public Property HtsC20x04MeisaiResultData() As HtsC20x04MeisaiData
				Get
					Return mHtsC20x04MeisaiData
				End Get
				Set(ByVal Value As HtsC20x04MeisaiData)
					mHtsC20x04MeisaiData = Value
				End Set
			End Property
			Private mHtsC20x04x02Data As New HtsC20x04x02Data
			Public Property HtsC20x04x02ResultData() As HtsC20x04x02Data
				Get
					Return mHtsC20x04x02Data
				End Get
				Set(ByVal Value As HtsC20x04x02Data)
					mHtsC20x04x02Data = Value
				End Set
			End Property
			Private mHtsC20x04x02MeisaiData As New HtsC20x04x02MeisaiData
			Public Property HtsC20x04x02MeisaiResultData() As HtsC20x04x02MeisaiData
				Get
					Return mHtsC20x04x02MeisaiData
				End Get
				Set(ByVal Value As HtsC20x04x02MeisaiData)
					mHtsC20x04x02MeisaiData = Value
				End Set
			End Property
			''' <summary>
			''' HtsIryoHojinKeisanshoResultData is a single dataset with no detail partner, read
			''' through its property by the key "HtsIryoHojinKeisanshoData".
			''' </summary>
			Private _HtsIryoHojinKeisanshoResultData As New HtsIryoHojinKeisanshoData()
			Public Property HtsIryoHojinKeisanshoResultData() As HtsIryoHojinKeisanshoData
				Get
					Return _HtsIryoHojinKeisanshoResultData
				End Get
				Set(ByVal Value As HtsIryoHojinKeisanshoData)
					_HtsIryoHojinKeisanshoResultData = Value
				End Set
			End Property
			''' <summary>
			''' The Y06x04x03 dataset has an m-prefixed field and is returned by the key
			''' "HtsY06x04x03Data", separate from the C06x04x03 dataset above.
			''' </summary>
			Private mHtsY06x04x03Data As New HtsY06x04x03Data
			Public Property HtsY06x04x03ResultData() As HtsY06x04x03Data
				Get
					Return mHtsY06x04x03Data
				End Get
				Set(ByVal Value As HtsY06x04x03Data)
					mHtsY06x04x03Data = Value
				End Set
			End Property

			''' <summary>
			''' The two WC datasets use underscore fields and are reached through their properties,
			''' like the WB datasets.
			''' </summary>
			Private _HtsWC07x03ResultData As New HtsWC07x03Data()
			Public Property HtsWC07x03ResultData() As HtsWC07x03Data
				Get
					Return _HtsWC07x03ResultData
				End Get
				Set(ByVal Value As HtsWC07x03Data)
					_HtsWC07x03ResultData = Value
				End Set
			End Property

			Private _HtsWC20x05ResultData As New HtsWC20x05Data()
			Public Property HtsWC20x05ResultData() As HtsWC20x05Data
				Get
					Return _HtsWC20x05ResultData
				End Get
				Set(ByVal Value As HtsWC20x05Data)
					_HtsWC20x05ResultData = Value
				End Set
			End Property

			''' <summary>
			''' The Noufu, Jigyo and Shityo list datasets each come as a header and a detail
			''' dataset, all held in m-prefixed fields.
			''' </summary>
			Private mHtsNoufuListData As New HtsNoufuListData
			Public Property HtsNoufuListResultData() As HtsNoufuListData
				Get
					Return mHtsNoufuListData
				End Get
				Set(ByVal Value As HtsNoufuListData)
					mHtsNoufuListData = Value
				End Set
			End Property
			Private mHtsNoufuListMeisaiData As New HtsNoufuListMeisaiData
			Public Property HtsNoufuListMeisaiResultData() As HtsNoufuListMeisaiData
				Get
					Return mHtsNoufuListMeisaiData
				End Get
				Set(ByVal Value As HtsNoufuListMeisaiData)
					mHtsNoufuListMeisaiData = Value
				End Set
			End Property
			Private mHtsJigyoListData As New HtsJigyoListData
			Public Property HtsJigyoListResultData() As HtsJigyoListData
				Get
					Return mHtsJigyoListData
				End Get
				Set(ByVal Value As HtsJigyoListData)
					mHtsJigyoListData = Value
				End Set
			End Property
			Private mHtsJigyoListMeisaiData As New HtsJigyoListMeisaiData
			Public Property HtsJigyoListMeisaiResultData() As HtsJigyoListMeisaiData
				Get
					Return mHtsJigyoListMeisaiData
				End Get
				Set(ByVal Value As HtsJigyoListMeisaiData)
					mHtsJigyoListMeisaiData = Value
				End Set
			End Property
			Private mHtsShityoListData As New HtsShityoListData
			Public Property HtsShityoListResultData() As HtsShityoListData
				Get
					Return mHtsShityoListData
				End Get
				Set(ByVal Value As HtsShityoListData)
					mHtsShityoListData = Value
				End Set
			End Property
			Private mHtsShityoListMeisaiData As New HtsShityoListMeisaiData
			Public Property HtsShityoListMeisaiResultData() As HtsShityoListMeisaiData
				Get
					Return mHtsShityoListMeisaiData
				End Get
				Set(ByVal Value As HtsShityoListMeisaiData)
					mHtsShityoListMeisaiData = Value
				End Set
			End Property
			''' <summary>
			''' These Hts Zeiritsu datasets are typed in this namespace and are separate from the
			''' Common2 Zeiritsu datasets declared at the end of the class.
			''' </summary>
			Private mHtsZeiritsuShiChosonData As New HtsZeiritsuShiChosonData
			Public Property HtsZeiritsuShiChosonResultData() As HtsZeiritsuShiChosonData
				Get
					Return mHtsZeiritsuShiChosonData
				End Get
				Set(ByVal Value As HtsZeiritsuShiChosonData)
					mHtsZeiritsuShiChosonData = Value
				End Set
			End Property
			Private mHtsZeiritsuTodofukenData As New HtsZeiritsuTodofukenData
			Public Property HtsZeiritsuTodofukenResultData() As HtsZeiritsuTodofukenData
				Get
					Return mHtsZeiritsuTodofukenData
				End Get
				Set(ByVal Value As HtsZeiritsuTodofukenData)
					mHtsZeiritsuTodofukenData = Value
				End Set
			End Property
			Private mHtsZeiritsuJigyoData As New HtsZeiritsuJigyoData
			Public Property HtsZeiritsuJigyoResultData() As HtsZeiritsuJigyoData
				Get
					Return mHtsZeiritsuJigyoData
				End Get
				Set(ByVal Value As HtsZeiritsuJigyoData)
					mHtsZeiritsuJigyoData = Value
				End Set
			End Property
			Private mHtsZeiritsuJigyoGHData As New HtsZeiritsuJigyoGHData
			Public Property HtsZeiritsuJigyoGHResultData() As HtsZeiritsuJigyoGHData
				Get
					Return mHtsZeiritsuJigyoGHData
				End Get
				Set(ByVal Value As HtsZeiritsuJigyoGHData)
					mHtsZeiritsuJigyoGHData = Value
				End Set
			End Property
			Private mHtsTekiyogakuMeisaiKyotsuData As New HtsTekiyogakuMeisaiKyotsuData
			''' <summary>
			''' The property has the same name as its type, and the lookup key is that same text.
			''' </summary>
			Public Property HtsTekiyogakuMeisaiKyotsuData() As HtsTekiyogakuMeisaiKyotsuData
				Get
					' The getter returns the field for the property that shares its type's name;
					' the key "HtsTekiyogakuMeisaiKyotsuData" reaches the same field.
					Return mHtsTekiyogakuMeisaiKyotsuData
				End Get
				Set(ByVal Value As HtsTekiyogakuMeisaiKyotsuData)
					mHtsTekiyogakuMeisaiKyotsuData = Value
				End Set
			End Property
			Private mHtsTekiyogakuMeisaiMeisaiData As New HtsTekiyogakuMeisaiMeisaiData
			''' <summary>
			''' The property has the same name as its type, and the lookup key is that same text.
			''' </summary>
			Public Property HtsTekiyogakuMeisaiMeisaiData() As HtsTekiyogakuMeisaiMeisaiData
				Get
					Return mHtsTekiyogakuMeisaiMeisaiData
				End Get
				Set(ByVal Value As HtsTekiyogakuMeisaiMeisaiData)
					mHtsTekiyogakuMeisaiMeisaiData = Value
				End Set
			End Property

			''' <summary>
			''' HtsWordProcessorOutputInfoResultData is the last dataset in FindDataset and in
			''' Dispose, though its field is declared before the Common2 fields.
			''' </summary>
			Private _HtsWordProcessorOutputInfoResultData As New HtsWordProcessorOutputInfoData()
			Public Property HtsWordProcessorOutputInfoResultData() As HtsWordProcessorOutputInfoData
				Get
					Return _HtsWordProcessorOutputInfoResultData
				End Get
				Set(ByVal Value As HtsWordProcessorOutputInfoData)
					_HtsWordProcessorOutputInfoResultData = Value
				End Set
			End Property

			''' <summary>
			''' Global. makes name resolution start at the root namespace. This stops a same-named
			''' type nearer to Jalnorex.Pap05.Hts.Data2025 from being picked in place of the Common2
			''' type.
			''' </summary>
			Private m_CmmZeiritsuShiHojinData As New Global.Jalnorex.Pap05.Common2.Data.CmmZeiritsuShiHojinData()
			''' <summary>
			''' The property type is written with Global. too, so the setter accepts only the
			''' Common2 type or a type derived from it. A same-named type from another namespace
			''' does not convert to it.
			''' </summary>
			Public Property CmmZeiritsuShiHojinData() As Global.Jalnorex.Pap05.Common2.Data.CmmZeiritsuShiHojinData
				Get
					Return m_CmmZeiritsuShiHojinData
				End Get
				Set(ByVal Value As Global.Jalnorex.Pap05.Common2.Data.CmmZeiritsuShiHojinData)
					m_CmmZeiritsuShiHojinData = Value
				End Set
			End Property
			''' <summary>
			''' Each Common2 field follows the same pattern: an m_ field, a Global.-qualified type
			''' and a property whose name equals the type name and the FindDataset key.
			''' </summary>
			Private m_CmmZeiritsuShiKintoData As New Global.Jalnorex.Pap05.Common2.Data.CmmZeiritsuShiKintoData()
			Public Property CmmZeiritsuShiKintoData() As Global.Jalnorex.Pap05.Common2.Data.CmmZeiritsuShiKintoData
				Get
					Return m_CmmZeiritsuShiKintoData
				End Get
				Set(ByVal Value As Global.Jalnorex.Pap05.Common2.Data.CmmZeiritsuShiKintoData)
					m_CmmZeiritsuShiKintoData = Value
				End Set
			End Property
			Private m_CmmZeiritsuKenHojinData As New Global.Jalnorex.Pap05.Common2.Data.CmmZeiritsuKenHojinData()
			Public Property CmmZeiritsuKenHojinData() As Global.Jalnorex.Pap05.Common2.Data.CmmZeiritsuKenHojinData
				Get
					Return m_CmmZeiritsuKenHojinData
				End Get
				Set(ByVal Value As Global.Jalnorex.Pap05.Common2.Data.CmmZeiritsuKenHojinData)
					m_CmmZeiritsuKenHojinData = Value
				End Set
			End Property
			Private m_CmmZeiritsuKenKintoData As New Global.Jalnorex.Pap05.Common2.Data.CmmZeiritsuKenKintoData()
			Public Property CmmZeiritsuKenKintoData() As Global.Jalnorex.Pap05.Common2.Data.CmmZeiritsuKenKintoData
				Get
					Return m_CmmZeiritsuKenKintoData
				End Get
				Set(ByVal Value As Global.Jalnorex.Pap05.Common2.Data.CmmZeiritsuKenKintoData)
					m_CmmZeiritsuKenKintoData = Value
				End Set
			End Property
			Private m_CmmZeiritsuTokubetsukuKintoData As New Global.Jalnorex.Pap05.Common2.Data.CmmZeiritsuTokubetsukuKintoData()
			Public Property CmmZeiritsuTokubetsukuKintoData() As Global.Jalnorex.Pap05.Common2.Data.CmmZeiritsuTokubetsukuKintoData
				Get
					Return m_CmmZeiritsuTokubetsukuKintoData
				End Get
				Set(ByVal Value As Global.Jalnorex.Pap05.Common2.Data.CmmZeiritsuTokubetsukuKintoData)
					m_CmmZeiritsuTokubetsukuKintoData = Value
				End Set
			End Property
			Private m_CmmZeiritsuGaikeiGaiData As New Global.Jalnorex.Pap05.Common2.Data.CmmZeiritsuGaikeiGaiData()
			Public Property CmmZeiritsuGaikeiGaiData() As Global.Jalnorex.Pap05.Common2.Data.CmmZeiritsuGaikeiGaiData
				Get
					Return m_CmmZeiritsuGaikeiGaiData
				End Get
				Set(ByVal Value As Global.Jalnorex.Pap05.Common2.Data.CmmZeiritsuGaikeiGaiData)
					m_CmmZeiritsuGaikeiGaiData = Value
				End Set
			End Property
			Private m_CmmZeiritsuGaikeiData As New Global.Jalnorex.Pap05.Common2.Data.CmmZeiritsuGaikeiData()
			Public Property CmmZeiritsuGaikeiData() As Global.Jalnorex.Pap05.Common2.Data.CmmZeiritsuGaikeiData
				Get
					Return m_CmmZeiritsuGaikeiData
				End Get
				Set(ByVal Value As Global.Jalnorex.Pap05.Common2.Data.CmmZeiritsuGaikeiData)
					m_CmmZeiritsuGaikeiData = Value
				End Set
			End Property
			Private m_CmmKintoGuideInfoData As New Global.Jalnorex.Pap05.Common2.Data.CmmKintoGuideInfoData()
			Public Property CmmKintoGuideInfoData() As Global.Jalnorex.Pap05.Common2.Data.CmmKintoGuideInfoData
				Get
					Return m_CmmKintoGuideInfoData
				End Get
				Set(ByVal Value As Global.Jalnorex.Pap05.Common2.Data.CmmKintoGuideInfoData)
					m_CmmKintoGuideInfoData = Value
				End Set
			End Property
			''' <summary>
			''' This field is declared with the Common2 fields and shares their m_ naming, but its
			''' type has no namespace qualifier and is looked up from this namespace.
			''' </summary>
			Private m_HtsFukinitsuTaishoInfoData As New HtsFukinitsuTaishoInfoData()
			Public Property HtsFukinitsuTaishoInfoData() As HtsFukinitsuTaishoInfoData
				Get
					Return m_HtsFukinitsuTaishoInfoData
				End Get
				Set(ByVal Value As HtsFukinitsuTaishoInfoData)
					m_HtsFukinitsuTaishoInfoData = Value
				End Set
			End Property
		End Class

		'********************************************************************************
		'　機能：印刷データ入力情報の結果を出力するクラス
		'　備考：
		'********************************************************************************
		Public Class HtsPrintEditData

			''' <summary>
			''' All print-input tables share this one DataSet and are told apart only by table name.
			''' Two callers using the same name therefore overwrite each other's table. The set
			''' starts empty, so every name reads as Nothing until written.
			''' </summary>
			Private m_HtsPrintEditData As New System.Data.DataSet
			''' <summary>
			''' This is the Default property, so an instance can be indexed directly, as in
			''' editData("name"), for both reading and writing. The key is a table name within the
			''' one shared DataSet.
			''' </summary>
			Default Public Property HtsPrintEditDataTable(ByVal TypeDataSetId As String) As System.Data.DataTable
				Get
					' Name lookup in DataTableCollection returns Nothing for a table that is not
					' in the set, so a read by a key that was never written gives Nothing. It does
					' not throw.
					Return m_HtsPrintEditData.Tables(TypeDataSetId)
				End Get
				Set(ByVal Value As System.Data.DataTable)
					' The old table is removed before the new one is added because Tables.Add
					' throws DuplicateNameException when the set already holds a table of that
					' name. The Contains check is needed because Remove throws ArgumentException
					' for a name that is not present. Removal uses the key, but Add files Value
					' under its own TableName. The caller must pass a table whose TableName equals
					' TypeDataSetId. If the names differ, the table under the key is dropped, the
					' new one is filed under its own name, and reading back by the key gives
					' Nothing. A table that already exists under Value.TableName also makes Add
					' throw. Because removal runs first, a failed Add leaves nothing under the
					' key. Add fails for a Nothing value or for a table that still belongs to
					' another DataSet. The removed table is only taken out of the set. It is not
					' disposed.
					If (m_HtsPrintEditData.Tables.Contains(TypeDataSetId)) Then
						'　既に存在するテーブルは削除する
						m_HtsPrintEditData.Tables.Remove(TypeDataSetId)
					End If
					'　テーブル入れなおす
					m_HtsPrintEditData.Tables.Add(Value)
				End Set
			End Property
			'********************************************************************************
			'　機能：印刷入力保持用データセット
			'　戻値：データセットの取得と設定
			'********************************************************************************
			Public Property HtsPrintEditDataSet() As System.Data.DataSet
				Get
					' The getter returns the set itself, not a copy, so tables a caller adds or
					' removes on it are the same tables the indexer reads and writes.
					Return m_HtsPrintEditData
				End Get
				Set(ByVal Value As System.Data.DataSet)
					' This replaces the whole set, and tables held in the previous set are not
					' carried over or disposed. Assigning Nothing makes every later indexer read
					' or write fail with NullReferenceException.
					m_HtsPrintEditData = Value
				End Set
			End Property
		End Class

		''' <summary>
		''' Field initializers run before the body of either constructor. Both constructors
		''' therefore start with a fresh HtsPrintResultData holding empty datasets and an
		''' HtsPrintEditData wrapping an empty DataSet. The DataSet constructor then replaces only
		''' the edit set.
		''' </summary>
		Private m_HtsPrintResultData As New HtsPrintResultData
		''' <summary>
		''' This outer field holds a separate HtsPrintEditData wrapper. The DataSet constructor does
		''' not replace this wrapper; it only swaps the DataSet inside it through
		''' HtsPrintEditDataSet.
		''' </summary>
		Private m_HtsPrintEditData As New HtsPrintEditData

		'********************************************************************************
		'　機能：コンストラクタ
		'　引数：なし
		'　備考：
		'********************************************************************************
		Public Sub New()

		End Sub

		'********************************************************************************
		'　機能：コンストラクタ
		'　引数：mHtsPrintEditData - 印刷編集データデータセット
		'　備考：
		'********************************************************************************
		Public Sub New(ByVal mHtsPrintEditData As System.Data.DataSet)
			' Only the reference to the caller's DataSet is stored, not a copy. Tables written
			' through the indexer appear in the caller's DataSet, and tables the caller adds are
			' visible here. The empty DataSet built by the field initializer is discarded. A
			' Nothing argument is stored as it is, and the first indexer read or write then fails
			' with NullReferenceException.
			m_HtsPrintEditData.HtsPrintEditDataSet = mHtsPrintEditData
		End Sub

		'********************************************************************************
		'　機能：印刷結果データ
		'　戻値：印刷結果データの取得と設定
		'　備考：
		'********************************************************************************
		Public Property HtsPrintResultClass() As HtsPrintResultData
			Get
				' This returns the live holder, so FindDataset, Dispose and the dataset properties
				' all act on the instance this object keeps.
				Return m_HtsPrintResultData
			End Get
			Set(ByVal Value As HtsPrintResultData)
				' Replacing the holder does not dispose the previous one. Its datasets are
				' released only if someone calls its Dispose. The new holder's datasets are the
				' ones FindDataset will return afterwards.
				m_HtsPrintResultData = Value
			End Set
		End Property

		'********************************************************************************
		'　機能：印刷入力データ
		'　戻値：印刷入力データの取得と設定
		'　備考：
		'********************************************************************************
		Public Property HtsPrintEditClass() As HtsPrintEditData
			Get
				' This returns the live edit holder, so tables written through its indexer are
				' kept in the DataSet this object holds.
				Return m_HtsPrintEditData
			End Get
			Set(ByVal Value As HtsPrintEditData)
				' Replacing the edit holder drops the reference to the previous one and its
				' DataSet, including one passed to the constructor. Tables written earlier are no
				' longer reached from here.
				m_HtsPrintEditData = Value
			End Set
		End Property

	End Class
End Namespace

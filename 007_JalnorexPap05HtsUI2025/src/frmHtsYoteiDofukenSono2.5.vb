Option Explicit On
Option Strict On
Imports Jalnorex.Pap05.Common2.UI
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Framework.Library

Partial Public Class frmHtsYoteiDofukenSono2
    Inherits frmHtsShinkokushoYoteiInputTreePageBase


#Region "外部参照隠蔽"
    ''' <summary>
    ''' Keeps IsSettingData True for the whole fill, so other code in the class can tell that values
    ''' are being set here. The flag is reset both on the early return and at the end.
    ''' </summary>
    Private Sub SetData()
        IsSettingData = True
        ' A PreIndex of -1 skips the whole fill, and only the flag reset at the end runs.
        If PreIndex <> -1 Then

            ' An empty cboToDoFuKen text stops the fill before any row is read. The flag is
            ' cleared first so it is not left True.
            If cboToDoFuKen.Text.Equals("") Then
                IsSettingData = False
                Return
            End If

            ShowZeimuJimushoGuide()
            ' The chosen row comes from PreIndex, while the basic, komonsaki and chiho tables are
            ' always read at row 0. Each of these tables must hold a row at that index before
            ' SetData is called.
            Dim data As HtsYoteiDofukenSono2Data.M_HtsYoteiDofukenSono2Row = ShinkokushoYoteiInputData.HtsYoteiDofukenSono2Data.M_HtsYoteiDofukenSono2(PreIndex)
            Dim basicRow As HtsBasicInfoData.M_HtsBasicInfoRow = ShinkokushoYoteiInputData.HtsBasicInfoData.M_HtsBasicInfo(0)
            Dim komonsakiRow As CmmKomonsakiInfoData.M_CmmKomonsakiInfoRow = ShinkokushoYoteiInputData.CmmKomonsakiInfoData.M_CmmKomonsakiInfo(0)
            Dim chihoRow As HtsChihoBasicInfoData.M_HtsChihoBasicInfoRow = ShinkokushoYoteiInputData.HtsChihoBasicInfoData.M_HtsChihoBasicInfo(0)

            ' Stores the row's code in a class field so members outside this method can use it
            ' after the fill.
            selectedTodoufukenCode = data.TodofukenCode

            HtsCommon.SetNValue(txtHeadZeiJimusho, data.NTeishutsuKenzeiName)

            '都道府県選択項目
            Dim guideView As New Framework.Data.GuideResultData
            guideView.GuideView = HtsGuideObserver.CreateEltaxTeishutsusakiGuideData(HtsShinkokushoYoteiInputData.DssELtaxNozeishaZeimokuInfo, _
                                                                                     HtsShinkokushoYoteiInputData.DssELtaxZeimuJimushoData, _
                                                                                     ZeimokuKbn, _
                                                                                     data.TodofukenCode)
            ' Clears the stored codes only when RiyoshaID is non-blank after Trim and the guide
            ' has exactly one row. For example, a RiyoshaID of spaces only, or two guide rows,
            ' takes the Else branch.
            If Trim(HtsShinkokushoYoteiInputData.CmmKomonsakiInfoData.M_CmmKomonsakiInfo(0).RiyoshaID) <> "" AndAlso guideView.GuideView.Tables(0).Rows.Count = 1 Then
                selectedTeishutsusaki.chihoKokyoCode = String.Empty
                selectedTeishutsusaki.zeimuJimushoCode = String.Empty
            Else
                ' NullReplace.NStr turns DBNull columns into strings, so the codes can be assigned
                ' to the String fields.
                selectedTeishutsusaki.chihoKokyoCode = NullReplace.NStr(data.NEltaxChihoKokyoCode)
                selectedTeishutsusaki.zeimuJimushoCode = NullReplace.NStr(data.NEltaxZeimuJimushoCode)
            End If
            ' Looks up the display name from the two selected codes. When both were cleared above,
            ' the lookup is made with empty strings.
            Dim name As String = HtsGuideObserver.GetEltaxTeishutsusakiName(HtsShinkokushoYoteiInputData.DssELtaxZeimuJimushoData, _
                                                                            ZeimokuKbn, _
                                                                            selectedTeishutsusaki.chihoKokyoCode, _
                                                                            selectedTeishutsusaki.zeimuJimushoCode)
            ' The name is written straight to Text, while most other boxes go through SetNValue or
            ' SetResultTextData.
            txtEltaxTeishutsusaki.Text = name

            '整理番号
            HtsCommon.SetNValue(txtHeadSeiri, data.NSeiriNumber)

            '事業所税_税事務所
            HtsCommon.SetNValue(txtHeadJimusho, data.NJimushoNumber)

            '法人番号
            HtsCommon.SetNValue(txtHeadHojinNumber, data.NHojinNumber)

            '申告区分
            HtsCommon.SetNValue(txtHeadShinkokuKbn, data.NShinokuKbn)

            '住所１
            SetResultTextData(txtHeadAddress1, data.ShitenAddressKbn)

            ' When the chiho flag is False, the address is the komonsaki Address1 and Address2
            ' joined with +, with no separator. Otherwise the chiho row's own address value is
            ' used.
            If chihoRow.HojinNozeichiAddress2Kbn = False Then
                HtsCommon.SetNValue(txtHojinNozeichiAddress2, komonsakiRow.Address1 + komonsakiRow.Address2)
            Else
                HtsCommon.SetNValue(txtHojinNozeichiAddress2, chihoRow.NHojinNozeichiAddress2)
            End If

            '住所２
            If DateValue("2025/04/01") <= UserContext.Komonsaki.FromJigyoNendo AndAlso cboToDoFuKen.SelectedIndex = 0 Then
                ' Runs only when FromJigyoNendo is on or after the fixed cutoff date and the first
                ' cboToDoFuKen entry is selected. The box ends up disabled but visible, with
                ' DBNull as its value. In every other case, the Else branch makes it active and
                ' fills it from HontenAddressKbn.
                UIUtil.SetEnable(txtHeadAddress2, True, UIUtil.TextState.Visible)
                UIUtil.SetEnable(txtHeadAddress2, False, UIUtil.TextState.Visible)
                txtHeadAddress2.DBValue = DBNull.Value
            Else
                UIUtil.SetEnable(txtHeadAddress2, True, UIUtil.TextState.Active)
                SetResultTextData(txtHeadAddress2, data.HontenAddressKbn)
            End If

            '電話番号
            If DateValue("2025/04/01") <= UserContext.Komonsaki.FromJigyoNendo AndAlso chihoRow.AddressOutputKbn = "0" Then
                ' Under the same date cutoff, an AddressOutputKbn of "0" takes the phone from the
                ' komonsaki or chiho row, chosen by HojinNozeichiTel2Kbn. Any other case falls
                ' back to the row's NozeichiTelKbn.
                If chihoRow.HojinNozeichiTel2Kbn = False Then
                    HtsCommon.SetNValue(txtHeadTel, komonsakiRow.NTel1)
                Else
                    HtsCommon.SetNValue(txtHeadTel, chihoRow.HojinNozeichiTel2)
                End If
            Else
                SetResultTextData(txtHeadTel, data.NozeichiTelKbn)
            End If

            '会社名フリガナ
            SetResultTextData(txtHeadHojinFuri, data.HojinFuriganaKbn)

            '会社名
            SetResultTextData(txtHeadHojin, data.HojinNameKbn)

            '代表者　フリガナ
            SetResultTextData(txtHeadDaiFuri, data.DaihyoshaFuriganaKbn)

            '代表者　氏名
            SetResultTextData(txtHeadDaiName, data.DaihyoshaNameKbn)

            '経理責任者フリガナ
            SetResultTextData(txtKeiriSekininshaFurigana, data.KeiriSekininshaFuriganaKbn)

            '経理責任者氏名
            SetResultTextData(txtHeadKeiriName, data.KeiriSekininshaNameKbn)

            '事業種目
            SetResultTextData(txtHeadShumoku, data.JigyoShumokuKbn)

            '前期末現在資本金額
            HtsCommon.SetNValue(txtHeadZenKimatsuShihonKingaku1, komonsakiRow.NShihonkin)

            '〃 　（計算の基礎となる事業又は所得）
            HtsCommon.SetNValue(txtHeadZenKimatsuShihonKingaku2, basicRow.NZenkiShisanUnder)

            '〃 　（計算の基礎となる事業又は所得）
            HtsCommon.SetNValue(txtHeadZenKimatsuShihonGassan, basicRow.NZenKimatsuShihonGassan)

            ' 前期末 1年間の総資産額
            HtsCommon.SetNValue(txtHeadZenkiShisanTotal, basicRow.NZenkiShisanTotal)

            '期首
            HtsCommon.SetNValue(txtFromDate, UserContext.Komonsaki.FromBasicJigyoNendo)

            '期末
            HtsCommon.SetNValue(txtToDate, UserContext.Komonsaki.ToBasicJigyoNendo)

            '様式６（１）事業の概況及び計算書
            '前期（月数）
            HtsCommon.SetNValue(txtZenTsukisu, data.NZenTsukisu)
            '事業年度（事業税）
            HtsCommon.SetNValue(txtJigyoZeigaku, data.NJigyoZeigaku)
            '５　(1)所得割額　所得割額　D1　前期（月数）
            HtsCommon.SetNValue(txtD1ShotokuWarigakuZenTsukisu, data.NZenTsukisu)
            '所得割額
            SetResultTextData(txtD1ShotokuWarigaku, data.D1ShotokuWarigakuKbn)
            '(2)付加価値割額 付加価値　D1　前期（月数）
            HtsCommon.SetNValue(txtD1FukakachiWarigakuZenTsukisu, data.NZenTsukisu)
            '付加価値割額
            SetResultTextData(txtD1FukakachiWarigaku, data.D1FukakachiWarigakuKbn)
            '(3)資本割額　資本割額　D1　前期（月数）
            HtsCommon.SetNValue(txtD1ShihonWarigakuZenTsukisu, data.NZenTsukisu)
            '資本割額
            SetResultTextData(txtD1ShihonWarigaku, data.D1ShihonWarigakuKbn)
            '(4) 所得　D3　前期（月数）
            HtsCommon.SetNValue(txtD3ShotokuWarigakuZenTsukisu, data.NZenTsukisu)
            '所得
            SetResultTextData(txtD3ShotokuWarigaku, data.D3ShotokuWarigakuKbn)
            '(5)付加価値　前期（月数）
            HtsCommon.SetNValue(txtD3FukakachiWarigakuZenTsukisu, data.NZenTsukisu)
            '付加価値
            SetResultTextData(txtD3FukakachiWarigaku, data.D3FukakachiWarigakuKbn)
            '(6)資本　資本　前期（月数）
            HtsCommon.SetNValue(txtD3ShihonWarigakuZenTsukisu, data.NZenTsukisu)
            '資本
            SetResultTextData(txtD3ShihonWarigaku, data.D3ShihonWarigakuKbn)
            '(7)収入割　収入　前期（月数）
            HtsCommon.SetNValue(txtD3ShunyuWarigakuZenTsukisu, data.NZenTsukisu)
            '収入
            SetResultTextData(txtD3ShunyuWarigaku, data.D3ShunyuWarigakuKbn)
            '特別法人事業税及び地方法人特別税を課する場合の、前年度又は前事業年度分の特別法人事業税額及び地方法人特別税額
            '前年度に納付し課税標準を２分の１とした事業年度分に係るもの
            '特別法人事業税額
            HtsCommon.SetNValue(txtZenJigyonendoChihozeiTokubetsu, data.NZenJigyonendoChihozeiTokubetsu)
            ' 〃　（月数）
            HtsCommon.SetNValue(txtTokubetsuzeigakuZenTsukisu, data.NZenTsukisu)
            ' 〃　（計算式）
            SetResultTextData(txtTokubetsuzeigaku, data.TokubetsuzeigakuKbn)
            '予定申告額（所得割額、付加価値割額)
            HtsCommon.SetNValue(txtYoteiShinkokuZeigaku, data.NYoteiShinkokuZeigaku)
            '修正申告事業税額（所得割額、付加価値額、資本割額のみ）
            HtsCommon.SetNValue(txtShuseiJigyozeigaku, data.NShuseiJigyozeigaku)
            '納付すべき税額
            HtsCommon.SetNValue(txtNoufuJigyozeigaku, data.NNoufuJigyozeigaku)
            '徴収猶予された税額
            HtsCommon.SetNValue(txtChoshuYuyoZeiGaku, data.NChoshuYuyoZeiGaku)
            '均等割額(３)
            HtsCommon.SetNValue(txtTominzeiZennenHojinwari, data.NTominzeiZennenHojinwari)
            '１年分の額（１年未満事業年度の場合は12で除して得た額）
            HtsCommon.SetNValue(txtTominzeiYoteiShinkokuBunbo, data.NZenTsukisu)
            ' Like the month boxes above, the denominator box next to this calculation is filled
            ' from the same NZenTsukisu value. Changing that one column changes every month field
            ' on the page.
            SetResultTextData(txtTominzeiYoteiShinkoku, data.TominzeiYoteiShinkokuKbn)
            '修正の場合それぞれの修正申告の場合における必要な事項の金額若しくは年税額 又は事業年度
            '法人税に関する修正申告等に係るもの(４)
            HtsCommon.SetNValue(txtTominzeiShuseiToukiHojinzei, data.NTominzeiShuseiToukiHojinzei)
            '法人税等により当該年度の納付すべき税額
            HtsCommon.SetNValue(txtTominzeiNoufuHojinzei, data.NTominzeiNoufuHojinzei)
            '均等割の申告納付をべき月数及び算出税額
            HtsCommon.SetNValue(txtTominzeiKintowariTsukisu, data.NTominzeiKintowariTsukisu)
            ' The calculation text comes from a Kbn field, while the month count, amount and
            ' payable total come directly from the row's N columns.
            SetResultTextData(txtTominzeiKintowariCalc, data.TominzeiKintowariCalcKbn)
            HtsCommon.SetNValue(txtTominzeiKintowariKingaku, data.NTominzeiKintowariKingaku)
            HtsCommon.SetNValue(txtTominzeiNoufuGaku, data.NTominzeiNoufuGaku)
            '（参考事項）
            HtsCommon.SetNValue(txtShinkokuFromDate, basicRow.NChukanCalcDateFrom)
            ' These reference dates come from the basic info row, not from the selected row, so
            ' they stay the same whichever row PreIndex picks.
            HtsCommon.SetNValue(txtShinkokuToDate, basicRow.NChukanCalcDateTo)

            '前年度納税額　VARCHAR 
            HtsCommon.SetNValue(txtZennendoFrom, data.NZennendoFrom)
            ' The previous-year from and to values are copied as stored, with no date conversion
            ' here.
            HtsCommon.SetNValue(txtZennendoTo, data.NZennendoTo)
            '摘要
            HtsCommon.SetNValue(txtBikou, data.NBikou)
            '事務所名
            SetResultTextData(txtJimushoName, data.HtsJimushoNameKbn)

            '税理士名
            SetResultTextData(txtZeirishiName, data.KanyoZeirishiNameKbn)

            '税理士　電話番号
            SetResultTextData(txtKanyoZeirishiTel, data.KanyoZeirishiTelKbn)

        End If
        ' Cleared when the fill runs to the end of the method.
        IsSettingData = False
    End Sub
#End Region

End Class

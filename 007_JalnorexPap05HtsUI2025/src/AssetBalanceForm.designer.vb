Partial Class frmHtsB14x09
    Inherits frmHtsTreePageBase

    '''<summary>
    '''LabelCurrentYearAssetBalance2 コントロール
    '''</summary>
    Friend WithEvents LabelCurrentYearAssetBalance2 As Framework.UI.JalnorexLabel

    '''<summary>
    '''lblTitle5 コントロール
    '''</summary>
    Friend WithEvents lblTitle5 As Framework.UI.JalnorexLabel

    '''<summary>
    '''LabelNetAssetAmount3 コントロール
    '''</summary>
    Friend WithEvents LabelNetAssetAmount3 As Framework.UI.JalnorexLabel

    '''<summary>
    '''LabelNetAssetAmount2 コントロール
    '''</summary>
    Friend WithEvents LabelNetAssetAmount2 As Framework.UI.JalnorexLabel

    '''<summary>
    '''lblRuisekiEkikinSanyuGau2_3 コントロール
    '''</summary>
    Friend WithEvents lblRuisekiEkikinSanyuGau2_3 As Framework.UI.JalnorexLabel

    '''<summary>
    '''lblRuisekiEkikinSanyuGau2_2 コントロール
    '''</summary>
    Friend WithEvents lblRuisekiEkikinSanyuGau2_2 As Framework.UI.JalnorexLabel

    '''<summary>
    '''lblRuisekiSonkinSanyuGau2_3 コントロール
    '''</summary>
    Friend WithEvents lblRuisekiSonkinSanyuGau2_3 As Framework.UI.JalnorexLabel

    '''<summary>
    '''lblRuisekiSonkinSanyuGau2_2 コントロール
    '''</summary>
    Friend WithEvents lblRuisekiSonkinSanyuGau2_2 As Framework.UI.JalnorexLabel

    '''<summary>
    '''LabelCurrentYearAdjustedAssetBalance2 コントロール
    '''</summary>
    Friend WithEvents LabelCurrentYearAdjustedAssetBalance2 As Framework.UI.JalnorexLabel

    '''<summary>
    '''LabelAssetBalance3 コントロール
    '''</summary>
    Friend WithEvents LabelAssetBalance3 As Framework.UI.JalnorexLabel

    '''<summary>
    '''LabelAssetBalance2 コントロール
    '''</summary>
    Friend WithEvents LabelAssetBalance2 As Framework.UI.JalnorexLabel

    '''<summary>
    '''LabelCurrentPeriodAdditionAmount1 コントロール
    '''</summary>
    Friend WithEvents LabelCurrentPeriodAdditionAmount1 As Framework.UI.JalnorexLabel

    '''<summary>
    '''LabelActualBusinessIncomeAmount1 コントロール
    '''</summary>
    Friend WithEvents LabelActualBusinessIncomeAmount1 As Framework.UI.JalnorexLabel

    '''<summary>
    '''LabelCurrentPeriodLossInflowAmount1 コントロール
    '''</summary>
    Friend WithEvents LabelCurrentPeriodLossInflowAmount1 As Framework.UI.JalnorexLabel

    '''<summary>
    '''LabelCurrentPeriodProfitInflowAmount1 コントロール
    '''</summary>
    Friend WithEvents LabelCurrentPeriodProfitInflowAmount1 As Framework.UI.JalnorexLabel

    '''<summary>
    '''lblRuisekiEkikinSanyuGau2_1 コントロール
    '''</summary>
    Friend WithEvents lblRuisekiEkikinSanyuGau2_1 As Framework.UI.JalnorexLabel

    '''<summary>
    '''LabelNetAssetAmount1 コントロール
    '''</summary>
    Friend WithEvents LabelNetAssetAmount1 As Framework.UI.JalnorexLabel

    '''<summary>
    '''lblRuisekiSonkinSanyuGau2_1 コントロール
    '''</summary>
    Friend WithEvents lblRuisekiSonkinSanyuGau2_1 As Framework.UI.JalnorexLabel

    '''<summary>
    '''LabelCurrentYearAdjustedAssetBalance1 コントロール
    '''</summary>
    Friend WithEvents LabelCurrentYearAdjustedAssetBalance1 As Framework.UI.JalnorexLabel

    '''<summary>
    '''LabelAssetBalance1 コントロール
    '''</summary>
    Friend WithEvents LabelAssetBalance1 As Framework.UI.JalnorexLabel

    '''<summary>
    '''LabelOwnValuationProfitAmount コントロール
    '''</summary>
    Friend WithEvents LabelOwnValuationProfitAmount As Framework.UI.JalnorexLabel

    '''<summary>
    '''lblJikaHyokasonGaku コントロール
    '''</summary>
    Friend WithEvents lblJikaHyokasonGaku As Framework.UI.JalnorexLabel

    '''<summary>
    '''LabelClosingAssetBalance1 コントロール
    '''</summary>
    Friend WithEvents LabelClosingAssetBalance1 As Framework.UI.JalnorexLabel

    '''<summary>
    '''LabelCurrentPeriodAppointedAmount1 コントロール
    '''</summary>
    Friend WithEvents LabelCurrentPeriodAppointedAmount1 As Framework.UI.JalnorexLabel

    '''<summary>
    '''LabelCurrentPeriodPurposeExpenseAmount1 コントロール
    '''</summary>
    Friend WithEvents LabelCurrentPeriodPurposeExpenseAmount1 As Framework.UI.JalnorexLabel

    '''<summary>
    '''lblTokiJisshiJigyoShunyuGaku コントロール
    '''</summary>
    Friend WithEvents lblTokiJisshiJigyoShunyuGaku As Framework.UI.JalnorexLabel

    '''<summary>
    '''lblTokiShishutsuGaku コントロール
    '''</summary>
    Friend WithEvents lblTokiShishutsuGaku As Framework.UI.JalnorexLabel

    '''<summary>
    '''lblShutokuZaisanZanGaku2 コントロール
    '''</summary>
    Friend WithEvents lblShutokuZaisanZanGaku2 As Framework.UI.JalnorexLabel

    '''<summary>
    '''lblShushiChokaGaku コントロール
    '''</summary>
    Friend WithEvents lblShushiChokaGaku As Framework.UI.JalnorexLabel

    '''<summary>
    '''lblSonkiFusannyuGaku コントロール
    '''</summary>
    Friend WithEvents lblSonkiFusannyuGaku As Framework.UI.JalnorexLabel

    '''<summary>
    '''LabelProfitInflowAmount コントロール
    '''</summary>
    Friend WithEvents LabelProfitInflowAmount As Framework.UI.JalnorexLabel

    '''<summary>
    '''LabelCurrentYearAssetBalance3 コントロール
    '''</summary>
    Friend WithEvents LabelCurrentYearAssetBalance3 As Framework.UI.JalnorexLabel

    '''<summary>
    '''LabelItemNumber11 コントロール
    '''</summary>
    Friend WithEvents LabelItemNumber11 As Framework.UI.JalnorexLabel

    '''<summary>
    '''LabelItemNumber13 コントロール
    '''</summary>
    Friend WithEvents LabelItemNumber13 As Framework.UI.JalnorexLabel

    '''<summary>
    '''LabelItemNumber14 コントロール
    '''</summary>
    Friend WithEvents LabelItemNumber14 As Framework.UI.JalnorexLabel

    '''<summary>
    '''LabelItemNumber10 コントロール
    '''</summary>
    Friend WithEvents LabelItemNumber10 As Framework.UI.JalnorexLabel

    '''<summary>
    '''LabelItemNumber15 コントロール
    '''</summary>
    Friend WithEvents LabelItemNumber15 As Framework.UI.JalnorexLabel

    '''<summary>
    '''LabelItemNumber8 コントロール
    '''</summary>
    Friend WithEvents LabelItemNumber8 As Framework.UI.JalnorexLabel

    '''<summary>
    '''LabelItemNumber7 コントロール
    '''</summary>
    Friend WithEvents LabelItemNumber7 As Framework.UI.JalnorexLabel

    '''<summary>
    '''LabelItemNumber6 コントロール
    '''</summary>
    Friend WithEvents LabelItemNumber6 As Framework.UI.JalnorexLabel

    '''<summary>
    '''LabelItemNumber5 コントロール
    '''</summary>
    Friend WithEvents LabelItemNumber5 As Framework.UI.JalnorexLabel

    '''<summary>
    '''LabelItemNumber4 コントロール
    '''</summary>
    Friend WithEvents LabelItemNumber4 As Framework.UI.JalnorexLabel

    '''<summary>
    '''LabelItemNumber3 コントロール
    '''</summary>
    Friend WithEvents LabelItemNumber3 As Framework.UI.JalnorexLabel

    '''<summary>
    '''LabelItemNumber2 コントロール
    '''</summary>
    Friend WithEvents LabelItemNumber2 As Framework.UI.JalnorexLabel

    '''<summary>
    '''LabelItemNumber1 コントロール
    '''</summary>
    Friend WithEvents LabelItemNumber1 As Framework.UI.JalnorexLabel

    '''<summary>
    '''LabelItemNumber29 コントロール
    '''</summary>
    Friend WithEvents LabelItemNumber29 As Framework.UI.JalnorexLabel

    '''<summary>
    '''LabelItemNumber30 コントロール
    '''</summary>
    Friend WithEvents LabelItemNumber30 As Framework.UI.JalnorexLabel

    '''<summary>
    '''LabelItemNumber31 コントロール
    '''</summary>
    Friend WithEvents LabelItemNumber31 As Framework.UI.JalnorexLabel

    '''<summary>
    '''LabelItemNumber32 コントロール
    '''</summary>
    Friend WithEvents LabelItemNumber32 As Framework.UI.JalnorexLabel

    '''<summary>
    '''LabelItemNumber33 コントロール
    '''</summary>
    Friend WithEvents LabelItemNumber33 As Framework.UI.JalnorexLabel

    '''<summary>
    '''LabelItemNumber34 コントロール
    '''</summary>
    Friend WithEvents LabelItemNumber34 As Framework.UI.JalnorexLabel

    '''<summary>
    '''LabelItemNumber25 コントロール
    '''</summary>
    Friend WithEvents LabelItemNumber25 As Framework.UI.JalnorexLabel

    '''<summary>
    '''LabelItemNumber26 コントロール
    '''</summary>
    Friend WithEvents LabelItemNumber26 As Framework.UI.JalnorexLabel

    '''<summary>
    '''LabelItemNumber27 コントロール
    '''</summary>
    Friend WithEvents LabelItemNumber27 As Framework.UI.JalnorexLabel

    '''<summary>
    '''LabelItemNumber28 コントロール
    '''</summary>
    Friend WithEvents LabelItemNumber28 As Framework.UI.JalnorexLabel

    '''<summary>
    '''LabelItemNumber24 コントロール
    '''</summary>
    Friend WithEvents LabelItemNumber24 As Framework.UI.JalnorexLabel

    '''<summary>
    '''LabelItemNumber23 コントロール
    '''</summary>
    Friend WithEvents LabelItemNumber23 As Framework.UI.JalnorexLabel

    '''<summary>
    '''LabelItemNumber17 コントロール
    '''</summary>
    Friend WithEvents LabelItemNumber17 As Framework.UI.JalnorexLabel

    '''<summary>
    '''LabelItemNumber19 コントロール
    '''</summary>
    Friend WithEvents LabelItemNumber19 As Framework.UI.JalnorexLabel

    '''<summary>
    '''LabelItemNumber20 コントロール
    '''</summary>
    Friend WithEvents LabelItemNumber20 As Framework.UI.JalnorexLabel

    '''<summary>
    '''LabelItemNumber21 コントロール
    '''</summary>
    Friend WithEvents LabelItemNumber21 As Framework.UI.JalnorexLabel

    '''<summary>
    '''LabelItemNumber22 コントロール
    '''</summary>
    Friend WithEvents LabelItemNumber22 As Framework.UI.JalnorexLabel

    '''<summary>
    '''LabelItemNumber35 コントロール
    '''</summary>
    Friend WithEvents LabelItemNumber35 As Framework.UI.JalnorexLabel

    '''<summary>
    '''LabelItemNumber12 コントロール
    '''</summary>
    Friend WithEvents LabelItemNumber12 As Framework.UI.JalnorexLabel

    '''<summary>
    '''LabelItemNumber9 コントロール
    '''</summary>
    Friend WithEvents LabelItemNumber9 As Framework.UI.JalnorexLabel

    '''<summary>
    '''LabelItemNumber16 コントロール
    '''</summary>
    Friend WithEvents LabelItemNumber16 As Framework.UI.JalnorexLabel

    '''<summary>
    '''LabelItemNumber18 コントロール
    '''</summary>
    Friend WithEvents LabelItemNumber18 As Framework.UI.JalnorexLabel

    '''<summary>
    '''txtJisshiJigyoShunyuGaku コントロール
    '''</summary>
    Friend WithEvents txtJisshiJigyoShunyuGaku As Framework.UI.JalnorexNumericEditor

    '''<summary>
    '''txtSashiki コントロール
    '''</summary>
    Friend WithEvents txtSashiki As Framework.UI.JalnorexNumericEditor

    '''<summary>
    '''txtTokiSonkiFusannyuGaku コントロール
    '''</summary>
    Friend WithEvents txtTokiSonkiFusannyuGaku As Framework.UI.JalnorexNumericEditor

    '''<summary>
    '''txtTokiEkikinFusannyuGaku コントロール
    '''</summary>
    Friend WithEvents txtTokiEkikinFusannyuGaku As Framework.UI.JalnorexNumericEditor

    '''<summary>
    '''txtKimatsuZaisanzangaku コントロール
    '''</summary>
    Friend WithEvents txtKimatsuZaisanzangaku As Framework.UI.JalnorexNumericEditor

    '''<summary>
    '''txtEkikiFusannyuGaku コントロール
    '''</summary>
    Friend WithEvents txtEkikiFusannyuGaku As Framework.UI.JalnorexNumericEditor

    '''<summary>
    '''txtTokiKasanGaku コントロール
    '''</summary>
    Friend WithEvents txtTokiKasanGaku As Framework.UI.JalnorexNumericEditor

    '''<summary>
    '''txtTokiJisshiJigyoShunyuGaku コントロール
    '''</summary>
    Friend WithEvents txtTokiJisshiJigyoShunyuGaku As Framework.UI.JalnorexNumericEditor

    '''<summary>
    '''txtTokiMokutekiShishutsuGaku コントロール
    '''</summary>
    Friend WithEvents txtTokiMokutekiShishutsuGaku As Framework.UI.JalnorexNumericEditor

    '''<summary>
    '''txtSonkiFusannyuGaku コントロール
    '''</summary>
    Friend WithEvents txtSonkiFusannyuGaku As Framework.UI.JalnorexNumericEditor

    '''<summary>
    '''txtTokiYoninGaku コントロール
    '''</summary>
    Friend WithEvents txtTokiYoninGaku As Framework.UI.JalnorexNumericEditor

    '''<summary>
    '''txtTokiShishutsuGaku コントロール
    '''</summary>
    Friend WithEvents txtTokiShishutsuGaku As Framework.UI.JalnorexNumericEditor

    '''<summary>
    '''txtZaisanzangaku コントロール
    '''</summary>
    Friend WithEvents txtZaisanzangaku As Framework.UI.JalnorexNumericEditor

    '''<summary>
    '''txtBokaJunshisanGaku コントロール
    '''</summary>
    Friend WithEvents txtBokaJunshisanGaku As Framework.UI.JalnorexNumericEditor

    '''<summary>
    '''txtToshoTyoseiZaisanzangaku コントロール
    '''</summary>
    Friend WithEvents txtToshoTyoseiZaisanzangaku As Framework.UI.JalnorexNumericEditor
End Class

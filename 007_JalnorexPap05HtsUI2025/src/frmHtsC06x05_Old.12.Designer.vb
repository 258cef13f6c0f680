Partial Class frmHtsC06x05_Old
    Inherits frmHtsTreePageBase

#Region " Windows フォーム デザイナで必要です "

    Friend WithEvents txt29KimatsuSoJyugyoinsu As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txt28GaikokuJigyoKimatsuJugyoinsu As Framework.UI.JalnorexNumericEditor
    Friend WithEvents lbl30Yen As Framework.UI.JalnorexLabel
    Friend WithEvents lblNo34 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblNo33 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblNo32 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblNo31 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblNo30 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblNo29 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblNo28 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lbl34KobutsuShotoku4 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lbl34KobutsuShotoku3 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lbl34KobutsuShotoku2 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lbl34KobutsuShotoku5 As Framework.UI.JalnorexLabel
    Friend WithEvents lbl34KobutsuShotoku1 As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine44 As Framework.UI.JalnorexLine
    Friend WithEvents lbl33KosanzeiKobutsuKakaku2 As Framework.UI.JalnorexLabel
    Friend WithEvents lbl33KosanzeiKobutsuKakaku1 As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine42 As Framework.UI.JalnorexLine
    Friend WithEvents lbl32SeisanhinShunyu2 As Framework.UI.JalnorexLabel
    Friend WithEvents lbl32SeisanhinShunyu1 As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine40 As Framework.UI.JalnorexLine
    Friend WithEvents lbl31KobutsuSanteiShotoku2 As Framework.UI.JalnorexLabel
    Friend WithEvents lbl31KobutsuSanteiShotoku1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblKobutsuSaikutsuJigyoShotoku As Framework.UI.JalnorexLabel
    Friend WithEvents lbl30GaikokuJigyoShotoku4 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lbl30GaikokuJigyoShotoku3 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lbl30GaikokuJigyoShotoku2 As Framework.UI.JalnorexLabel
    Friend WithEvents lbl30GaikokuJigyoShotoku1 As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine38 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine37 As Framework.UI.JalnorexLine
    Friend WithEvents lbl28GaikokuJigyoKimatsuJugyoinsu2 As Framework.UI.JalnorexLabel
    Friend WithEvents lbl28GaikokuJigyoKimatsuJugyoinsu1 As Framework.UI.JalnorexLabel
    Friend WithEvents lbl29KimatsuSoJyugyoinsu As Framework.UI.JalnorexLabel
    Friend WithEvents lblGaikokuJigyoKizokuShotoku As Framework.UI.JalnorexLabel
    Friend WithEvents lblNogyoKeieiJumbiKinSonkinsannyuNo As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblShinKoshoTankoSpecialKojoNo As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblNo27 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblNo26 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lbl27ShotokuKingakuSashihikiKei2 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lbl27ShotokuKingakuSashihikiKei3 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lbl27ShotokuKingakuSashihikiKei4 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lbl23ShotokukingakuSashihikiKei As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lbl27ShotokuKingakuSashihikiKei1 As Framework.UI.JalnorexLabel
    Friend WithEvents lbl26SaimuMenjoKessonTokiKojo2 As Framework.UI.JalnorexLabel
    Friend WithEvents lbl26SaimuMenjoKessonTokiKojo1 As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine35 As Framework.UI.JalnorexLine
    Friend WithEvents lbl25KurikoshiSonkinSaigaiSonkinTokiKojo2 As Framework.UI.JalnorexLabel
    Friend WithEvents lbl25KurikoshiSonkinSaigaiSonkinTokiKojo1 As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine34 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine32 As Framework.UI.JalnorexLine
    Friend WithEvents lbl24ShotokuKingakuSashihikiKei1 As Framework.UI.JalnorexLabel
    Friend WithEvents txt22NojiKumiaiHojinShotoku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txt19RingyoShotoku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblNo25 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents JalnorexLine31 As Framework.UI.JalnorexLine
    Friend WithEvents lbl23Shokei As Framework.UI.JalnorexLabel
    Friend WithEvents lblNo24 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblNo23 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents JalnorexLine30 As Framework.UI.JalnorexLine
    Friend WithEvents lbl22NojiKumiaiHojinShotoku As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine29 As Framework.UI.JalnorexLine
    Friend WithEvents lbl21ShakaiHokenIryoShotoku As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine28 As Framework.UI.JalnorexLine
    Friend WithEvents lbl20KobutsuShotoku As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine27 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine26 As Framework.UI.JalnorexLine
    Friend WithEvents lbl19RingyoShotoku As Framework.UI.JalnorexLabel
    Friend WithEvents lblHikazeiShotoku As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine25 As Framework.UI.JalnorexLine
    Friend WithEvents lbl18SaiKariKei1 As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine24 As Framework.UI.JalnorexLine
    Friend WithEvents lbl17GaikokuJigyoKizokuShotoku As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine23 As Framework.UI.JalnorexLine
    Friend WithEvents lbl16KariKei1 As Framework.UI.JalnorexLabel
    Friend WithEvents txt13TokuteiShintakuRiekiSonkinSannyu As Framework.UI.JalnorexNumericEditor
    Friend WithEvents JalnorexLine22 As Framework.UI.JalnorexLine
#End Region


End Class

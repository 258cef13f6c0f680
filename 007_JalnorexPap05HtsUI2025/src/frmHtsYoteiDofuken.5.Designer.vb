Partial Public Class frmHtsYoteiDofuken
    Inherits frmHtsShinkokushoYoteiInputTreePageBase

#Region "コントロール宣言"

    Friend WithEvents txtKazeiGaku25 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtShinkokuFromDate As Framework.UI.JalnorexDateTimeEditor
    Friend WithEvents txtShinkokuToDate As Framework.UI.JalnorexDateTimeEditor
    Friend WithEvents txtKazeiGaku31 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKazeiGaku32 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKazeiGaku33 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKazeiGaku34 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKazeiGaku35 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKazeiGaku36 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKintoMotoKingaku As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtKingaku08a As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKingaku08b As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKingaku09 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKingaku10 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKingaku11 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtZennenMeisaiForeignShotokuKojoGaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKingaku13 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKingaku38 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKingaku39 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtZeiRitsu32 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtZeiRitsu34 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtZeiRitsu36 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtZenJigyoZeiMonth As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtJigyoZeiShunyuMonth As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtJigyoZeiShihonMonth As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtJigyoZeiFukakachiMonth As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtJigyoZeiShotokuMonth As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txt02Bunbo As Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblShomeiOshiin As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine21 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine26 As Framework.UI.JalnorexLine
    Friend WithEvents lblHeadHasshinYMD As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine29 As Framework.UI.JalnorexLine
    Friend WithEvents lblHeadTsushinHidukeIn As Framework.UI.JalnorexLabel
    Friend WithEvents lblHeadKakuninIn As Framework.UI.JalnorexLabel
    Friend WithEvents lblKanyozeirishiTel As Framework.UI.JalnorexLabel
    Friend WithEvents lblTitleDofukenminZei As Framework.UI.JalnorexLabel
    Friend WithEvents ldlToDoFuKenSerect As Framework.UI.JalnorexLabel
    Friend WithEvents pnlHeadOld As Framework.UI.JalnorexPanel
    Friend WithEvents JalnorexLine24 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine25 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine102 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine103 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine108 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine111 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine112 As Framework.UI.JalnorexLine
    Friend WithEvents pnlHeadNew As Framework.UI.JalnorexPanel
    Friend WithEvents JalnorexLine114 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine115 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine116 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine117 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine118 As Framework.UI.JalnorexLine
    Friend WithEvents txtHeadZenKimatsuShihonKingaku2 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtHeadZenKimatsuShihonGassan As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtHeadZenKimatsuShihonKingaku1 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblHeadZenKimatsuShihonKingaku1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblHeadZenKimatsuShihonKingaku2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblHeadZenKimatsuShihonGassan2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblHeadZenKimatsuShihonGassan1 As Framework.UI.JalnorexLabel
    Friend WithEvents pnlKoban33Old As Framework.UI.JalnorexPanel
    Friend WithEvents pnlKoban33New As Framework.UI.JalnorexPanel

#End Region

End Class

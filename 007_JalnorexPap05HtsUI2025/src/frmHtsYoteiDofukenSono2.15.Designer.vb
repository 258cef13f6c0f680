Imports Jalnorex.Pap05.Framework.UI
Imports GrapeCity.Win.BaseGrid
Imports GrapeCity.Win.Input
Imports GrapeCity.Win.MultiRow

Imports GrapeCity.Win.WorkBook

Partial Class frmHtsYoteiDofukenSono2
    Inherits frmHtsShinkokushoYoteiInputTreePageBase

    Friend WithEvents lblTitleDofukenminZei As JalnorexLabel
    Friend WithEvents lblTitleJigyoZei As JalnorexLabel
    Friend WithEvents JalnorexLine184 As JalnorexLine
    Friend WithEvents lblPlate1 As JalnorexLabel
    Friend WithEvents JalnorexLine110 As JalnorexLine
    Friend WithEvents lblTsuki As JalnorexLabel
    Friend WithEvents JalnorexLine109 As JalnorexLine
    Friend WithEvents lblJigyoZeigakuNo As JalnorexTransparentLabel
    Friend WithEvents JalnorexLine107 As JalnorexLine
    Friend WithEvents JalnorexLine106 As JalnorexLine
    Friend WithEvents txtShuseiJigyozeigaku As JalnorexNumericEditor
    Friend WithEvents lblTominzeiKintowariCalc As JalnorexLabel
    Friend WithEvents lblTominzeiKintowariTsukisu As JalnorexLabel
    Friend WithEvents JalnorexLine104 As JalnorexLine
    Friend WithEvents lblKintoWari As JalnorexLabel
    Friend WithEvents lblTominzeiNoufuGakuNo As JalnorexTransparentLabel
    Friend WithEvents lblTominzeiKintowariKingakuNo As JalnorexTransparentLabel
    Friend WithEvents lblTominzeiKintowariTsukisuNo As JalnorexTransparentLabel
    Friend WithEvents lblTominzeiNoufuHojinzeiNo As JalnorexTransparentLabel
    Friend WithEvents lblTominzeiYoteiShinkokuNo As JalnorexTransparentLabel
    Friend WithEvents lblTominzeiNoufuHojinzei1 As JalnorexLabel
    Friend WithEvents lblTominzeiShuseiToukiHojinzei As JalnorexLabel
    Friend WithEvents JalnorexLine72 As JalnorexLine
    Friend WithEvents JalnorexLine63 As JalnorexLine
    Friend WithEvents pnlHtsYoteiDofukenSono2 As JalnorexPanel
    Friend WithEvents lblTominzeiShuseiToukiHojinzeiNo As JalnorexTransparentLabel
    Friend WithEvents JalnorexLine62 As JalnorexLine
    Friend WithEvents lblTominzeiZennenHojinwariNo As JalnorexTransparentLabel
    Friend WithEvents txtTominzeiZennenHojinwari As JalnorexNumericEditor
    Friend WithEvents JalnorexLine50 As JalnorexLine
    Friend WithEvents JalnorexLine49 As JalnorexLine
    Friend WithEvents JalnorexLine48 As JalnorexLine
    Friend WithEvents JalnorexLine42 As JalnorexLine
    Friend WithEvents lblTominzeiZennenHojinwari1 As JalnorexLabel
    Friend WithEvents lblJigyoZeigaku1 As JalnorexLabel
    Friend WithEvents JalnorexLine40 As JalnorexLine
    Friend WithEvents JalnorexLine39 As JalnorexLine
    Friend WithEvents lblFrom As JalnorexLabel
    Friend WithEvents lblConj1 As JalnorexLabel
    Friend WithEvents lblConj2 As JalnorexLabel
    Friend WithEvents lblJigyoNendo As JalnorexLabel
    Friend WithEvents lblJigyoZei As JalnorexLabel
    Friend WithEvents JalnorexLine20 As JalnorexLine
    Friend WithEvents JalnorexLine19 As JalnorexLine
    Friend WithEvents txtHeadKeiriName As JalnorexResultTextEditor
    Friend WithEvents JalnorexLine6 As JalnorexLine
    Friend WithEvents lblHeadKeiriName As JalnorexLabel
    Friend WithEvents txtHeadDaiName As JalnorexResultTextEditor
    Friend WithEvents lblHeadDaiName As JalnorexLabel
    Friend WithEvents txtHeadDaiFuri As JalnorexResultTextEditor
    Friend WithEvents lblHeadDaiFuri As JalnorexLabel
    Friend WithEvents lblHeadHojinFuri As JalnorexLabel
    Friend WithEvents lblHeadHonjiName As JalnorexLabel
    Friend WithEvents txtHeadHojinFuri As JalnorexResultTextEditor
    Friend WithEvents JalnorexLine37 As JalnorexLine
    Friend WithEvents JalnorexLine35 As JalnorexLine
    Friend WithEvents JalnorexLine34 As JalnorexLine
    Friend WithEvents JalnorexLine33 As JalnorexLine
    Friend WithEvents JalnorexLine32 As JalnorexLine
    Friend WithEvents txtHeadShumoku As JalnorexResultTextEditor
    Friend WithEvents lblHeadShumoku As JalnorexLabel
    Friend WithEvents JalnorexLine30 As JalnorexLine
    Friend WithEvents JalnorexLine27 As JalnorexLine
    Friend WithEvents JalnorexLine23 As JalnorexLine
    Friend WithEvents JalnorexLine22 As JalnorexLine
    Friend WithEvents lblHeadYMD2 As JalnorexLabel
    Friend WithEvents JalnorexLine4 As JalnorexLine
    Friend WithEvents lblHeadShinkokuYMD As JalnorexLabel
    Friend WithEvents lblHeadTono As JalnorexLabel
    Friend WithEvents lblHeadShori2 As JalnorexLabel
    Friend WithEvents JalnorexLine12 As JalnorexLine
    Friend WithEvents JalnorexLine10 As JalnorexLine
    Friend WithEvents JalnorexLine7 As JalnorexLine
    Friend WithEvents JalnorexLine5 As JalnorexLine
    Friend WithEvents lblHeadShinkokuKbn As JalnorexLabel
    Friend WithEvents lblHeadHojinNumber As JalnorexLabel

End Class

Option Explicit On
Option Strict On

Imports Jalnorex.Pap05.Framework.UI

Partial Public Class frmHtsB01
    Inherits frmHtsTreePageBase

    Friend WithEvents lblChihoKazeiHojinZei_2 As JalnorexLabel
    Friend WithEvents lblChihoRyuhoHojinZei_1 As JalnorexLabel
    Friend WithEvents JalnorexLine99 As JalnorexLine
    Friend WithEvents lblChihoChihoHojinZei_2 As JalnorexLabel
    Friend WithEvents lblChihoChihoHojinZei_1 As JalnorexLabel
    Friend WithEvents JalnorexLine96 As JalnorexLine
    Friend WithEvents lblChihoRyuhoHojinZei_2 As JalnorexLabel
    Friend WithEvents JalnorexLine103 As JalnorexLine
    Friend WithEvents lblChihoForeignZei_1 As JalnorexLabel
    Friend WithEvents JalnorexLine108 As JalnorexLine
    Friend WithEvents lblChihoShotokuHojinZei_2 As JalnorexLabel
    Friend WithEvents lblChihoShotokuHojinZei_1 As JalnorexLabel
    Friend WithEvents JalnorexLine113 As JalnorexLine
    Friend WithEvents lblChihoSashihikiHojinZei_2 As JalnorexLabel
    Friend WithEvents lblChihoSashihikiHojinZei_1 As JalnorexLabel
    Friend WithEvents JalnorexLine112 As JalnorexLine
    Friend WithEvents lblChihoKakuteiHojinZei_4 As JalnorexLabel
    Friend WithEvents lblChihoChukanHojinZei_1 As JalnorexLabel
    Friend WithEvents lblChihoKakuteiHojinZei_5 As JalnorexLabel
    Friend WithEvents lblChihoKakuteiHojinZei_2 As JalnorexLabel
    Friend WithEvents lblChihoKakuteiHojinZei_1 As JalnorexLabel
    Friend WithEvents lblChihoKakuteiHojinZei_8 As JalnorexLabel
    Friend WithEvents lblChihoKakuteiHojinZei_3 As JalnorexLabel
    Friend WithEvents lblChihoKakuteiHojinZei_7 As JalnorexLabel
    Friend WithEvents lblChihoKakuteiHojinZei_6 As JalnorexLabel
    Friend WithEvents JalnorexLine115 As JalnorexLine
    Friend WithEvents lblChihoKampuZei_2 As JalnorexLabel
    Friend WithEvents lblChihoKampuZei_1 As JalnorexLabel
    Friend WithEvents JalnorexLine114 As JalnorexLine
    Friend WithEvents JalnorexLine120 As JalnorexLine
    Friend WithEvents JalnorexLine121 As JalnorexLine
    Friend WithEvents JalnorexLine122 As JalnorexLine
    Friend WithEvents JalnorexLine131 As JalnorexLine
    Friend WithEvents JalnorexLine61 As JalnorexLine
    Friend WithEvents lblJoyoRiekiHaito_2 As JalnorexLabel
    Friend WithEvents lblJoyoRiekiHaito_1 As JalnorexLabel
    Friend WithEvents lblChihoShuseiNofuZeiTenki_1 As JalnorexLabel
    Friend WithEvents lblChihoShuseiNofuZeiTenki_2 As JalnorexLabel
    Friend WithEvents lblChihoShotokuHojinZei_3 As JalnorexLabel
    Friend WithEvents lblChihoKijunHojinZei_3 As JalnorexLabel
    Friend WithEvents lblChihoKijunRyuhoHojinZei_3 As JalnorexLabel
    Friend WithEvents lblChihoKazeiHojinZei_3 As JalnorexLabel
    Friend WithEvents lblChihoChihoHojinZei_3 As JalnorexLabel
    Friend WithEvents lblChihoRyuhoHojinZei_3 As JalnorexLabel
    Friend WithEvents lblChihoForeignZei_3 As JalnorexLabel
    Friend WithEvents lblChihoSashihikiHojinZei_3 As JalnorexLabel
    Friend WithEvents lblChihoChukanHojinZei_2 As JalnorexLabel
    Friend WithEvents lblChihoKakuteiHojinZei_9 As JalnorexLabel
    Friend WithEvents lblChihoShuseiNofuZeiTenki_3 As JalnorexLabel
    Friend WithEvents lblChihoKampuZei_4 As JalnorexLabel
    Friend WithEvents txtChihoKakuteiHojinZei As JalnorexNumericEditor
    Friend WithEvents txtChihoSashihikiHojinZei As JalnorexNumericEditor
    Friend WithEvents txtChihoShotokuHojinZei As JalnorexNumericEditor
    Friend WithEvents txtChihoRyuhoHojinZei As JalnorexNumericEditor
    Friend WithEvents txtChihoChihoHojinZei As JalnorexNumericEditor
    Friend WithEvents txtChihoKazeiHojinZei As JalnorexNumericEditor
    Friend WithEvents txtChihoKijunRyuhoHojinZei As JalnorexNumericEditor
    Friend WithEvents txtChihoKampuZei As JalnorexNumericEditor
    Friend WithEvents txtChihoShuseiNofuZeiTenki As JalnorexNumericEditor
    Friend WithEvents txtShuseiNofuZeiTenki As JalnorexNumericEditor
    Friend WithEvents lblKessonTokiKojoGaku_1 As JalnorexLabel
    Friend WithEvents lblKakuteiHojinZei_3 As JalnorexLabel
    Friend WithEvents lblKakuteiHojinZei_7 As JalnorexLabel
    Friend WithEvents lblKakuteiHojinZei_6 As JalnorexLabel
    Friend WithEvents lblKakuteiHojinZei_5 As JalnorexLabel
    Friend WithEvents lblKakuteiHojinZei_2 As JalnorexLabel
    Friend WithEvents lblKakuteiHojinZei_1 As JalnorexLabel
    Friend WithEvents lblKakuteiHojinZei_4 As JalnorexLabel
    Friend WithEvents lblKakuteiHojinZei_8 As JalnorexLabel
    Friend WithEvents lblShinkokuKampuGaku As JalnorexTransparentLabel
    Friend WithEvents chkTempuSonekiCalcKbn As JalnorexCheckEditor
    Friend WithEvents JalnorexLine132 As JalnorexLine
    Friend WithEvents JalnorexLine111 As JalnorexLine
    Friend WithEvents JalnorexLine106 As JalnorexLine
    Friend WithEvents JalnorexLine93 As JalnorexLine
    Friend WithEvents JalnorexLine137 As JalnorexLine
    Friend WithEvents lblHojinzeiShinkokusho_1 As JalnorexLabel
    Friend WithEvents lblHojinzeiShinkokusho_2 As JalnorexLabel
    Friend WithEvents txtSeiriCode As JalnorexTextEditor
    Friend WithEvents txtChukanHojinZei As JalnorexNumericEditor
    Friend WithEvents cboChihoHojinzeiShinkokusho As JalnorexResultComboEditor
    Friend WithEvents cboHojinzeiShinkokusho As JalnorexResultComboEditor
    Friend WithEvents txtChihoKampuZeiSoto As JalnorexResultNumericEditor
    Friend WithEvents txtForeignZei As JalnorexResultNumericEditor
    Friend WithEvents txtChihoForeignZei As JalnorexResultNumericEditor

End Class

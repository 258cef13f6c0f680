' Greys out a fixed set of caption labels on this form page. Most are disabled through
' UIUtil.SetEnable with no text state, while each companion number label is only recoloured grey
' by setting its ForeColor directly.
Imports Jalnorex.Pap05.Framework.UI

Partial Public Class frmHtsYoteiDofukenSono2Jiyo
    Inherits frmHtsShinkokushoYoteiInputTreePageBase

    '-----------------------------
    'SetEnabled()
    '-----------------------------
    Private Sub SetEnabled()
        '新規対象外項目
        Call UIUtil.SetEnable(lblTitleD2, False, UIUtil.TextState.None)
        Call UIUtil.SetEnable(lblD2Shunyuwari, False, UIUtil.TextState.None)
        Call UIUtil.SetEnable(lblD2ZennenShunyuwariTotal, False, UIUtil.TextState.None)
        ' The number label is recoloured instead of passed to SetEnable, so its enabled state is
        ' left as it was and only its text turns grey.
        lblD2ZennenShunyuwariTotalNo.ForeColor = Color.Gray
        Call UIUtil.SetEnable(lblD2ZennenShunyuwariKazei, False, UIUtil.TextState.None)
        lblD2ZennenShunyuwariKazeiNo.ForeColor = Color.Gray
        Call UIUtil.SetEnable(lblD2ZennenShunyuwariZeiritsu, False, UIUtil.TextState.None)
        '2.事業税額・都道府県民税の算定方法D-1
        Call UIUtil.SetEnable(lblD1NofuJigyoZeiShunyuGaku, False, UIUtil.TextState.None)
        lblD1NofuJigyoZeiShunyuGakuNo.ForeColor = Color.Gray
        '2.事業税額・都道府県民税の算定方法D-2
        'D-2（2）所得割額の計算に関する項目
        Call UIUtil.SetEnable(lblD2ShotokuwariKazei1, False, UIUtil.TextState.None)
        ' Both caption lines are disabled, so the two-line caption greys out together with its
        ' number label below.
        Call UIUtil.SetEnable(lblD2ShotokuwariKazei2, False, UIUtil.TextState.None)
        lblD2ShotokuwariKazeiNo.ForeColor = Color.Gray
        Call UIUtil.SetEnable(lblD2ShotokuwariZeiritsu, False, UIUtil.TextState.None)
        Call UIUtil.SetEnable(lblZegakuKojoTyokagakuSotogakuKasangaku, False, UIUtil.TextState.None)
        lblZegakuKojoTyokagakuSotogakuKasangakuNo.ForeColor = Color.Gray
    End Sub

End Class

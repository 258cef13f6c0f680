Partial Public Class frmHtsC06Sono2
    Inherits frmHtsTreePageBase

    Friend WithEvents txtD3ShihonZeiRitsu As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtD3FukakachiZeiRitsu As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents lblPct35 As Framework.UI.JalnorexLabel
    Friend WithEvents lblPct37 As Framework.UI.JalnorexLabel
    Friend WithEvents lblPct43 As Framework.UI.JalnorexLabel
    Friend WithEvents lblPct45 As Framework.UI.JalnorexLabel
    Friend WithEvents txtD3NofuJigyoZeiFukakachiGaku As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtD3NofuJigyoZeiShihonGaku As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtD1NofuJigyoZeiShihonGaku As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtD1NofuJigyoZeiFukakachiGaku As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtD3ChukanFukakachiGaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtD3ChukanShihonGaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtD1ChukanFukakachiGaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtD3ShihonZeiGaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtD3FukakachiZeiGaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtChohyoSakuseiKbn As Framework.UI.JalnorexTextEditor
    Friend WithEvents cboChohyoSakuseiAutoHandanKbn As Framework.UI.JalnorexComboEditor
    Friend WithEvents lblChohyoSakuseiAutoHandanKbn As Framework.UI.JalnorexLabel
    Friend WithEvents txtD1ChukanShihonGaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblD3ShotokuwariSogaku1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblD3ShotokuwariSogaku2 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblD1ShotokuwariSogakuKazeiGaku1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblD1ShotokuwariSogakuKazeiGaku2 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblToukiChihohoujin0 As Framework.UI.JalnorexLabel
    Friend WithEvents cboYokuChukan As Framework.UI.JalnorexResultComboEditor
    Friend WithEvents txtHojinNozeichiAddress1 As Framework.UI.JalnorexMultiLineTextBox
    Friend WithEvents btnShozichiTeisei As Framework.UI.JalnorexButton
    Friend WithEvents txtHeadAddress2 As Framework.UI.JalnorexResultMultiLineTextBox
    Friend WithEvents txtHeadAddress1 As Framework.UI.JalnorexResultMultiLineTextBox
    Friend WithEvents txtHeadHojin As Framework.UI.JalnorexResultTextEditor
    Friend WithEvents lblGaikeiKazeiKbn As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine37 As Framework.UI.JalnorexLine
    Friend WithEvents txtGaikeiKazeiKbn As Framework.UI.JalnorexTextEditor
    Friend WithEvents JalnorexLine34 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine28 As Framework.UI.JalnorexLine
    Friend WithEvents txtKaisanShihonShihonJoyokinGassanGaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtShihonShihonJoyokinGassanGaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents JalnorexLine32 As Framework.UI.JalnorexLine
End Class

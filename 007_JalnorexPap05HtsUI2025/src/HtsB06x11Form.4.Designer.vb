Partial Public Class frmHtsB06x11
    Inherits frmHtsTreePageBase

    Friend WithEvents txtTokiShotokuHojinZei As Framework.UI.JalnorexResultNumericEditor

    Public WithEvents txtShikenGaku As Framework.UI.JalnorexNumericEditor

    Friend WithEvents txtUriageJigyoNendo1From As Framework.UI.JalnorexDateTimeEditor3

    Friend WithEvents txtUriageJigyoNendo1To As Framework.UI.JalnorexDateTimeEditor3

    Friend WithEvents txtYokukiJigyoNendo1 As Framework.UI.JalnorexDateTimeEditor3

    Friend WithEvents txtYokukiJigyoNendo2 As Framework.UI.JalnorexDateTimeEditor3

    Friend WithEvents txtYokukiJigyoNendo3 As Framework.UI.JalnorexDateTimeEditor3

    Friend WithEvents txtYokukiJigyoNendo4 As Framework.UI.JalnorexDateTimeEditor3

    Friend WithEvents JalnorexLine1 As Framework.UI.JalnorexLine

    Friend WithEvents JalnorexLine15 As Framework.UI.JalnorexLine

    Friend WithEvents JalnorexLine16 As Framework.UI.JalnorexLine

    Friend WithEvents JalnorexLine18 As Framework.UI.JalnorexLine

    Friend WithEvents JalnorexLine26 As Framework.UI.JalnorexLine

    Friend WithEvents JalnorexLine28 As Framework.UI.JalnorexLine

    Friend WithEvents JalnorexLine32 As Framework.UI.JalnorexLine

    Friend WithEvents JalnorexLine36 As Framework.UI.JalnorexLine

    Friend WithEvents JalnorexLine51 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine116 As Framework.UI.JalnorexLine
    Friend WithEvents lblHeikinUriage2 As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine117 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine118 As Framework.UI.JalnorexLine

    Friend WithEvents JalnorexLine30 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine121 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine122 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine123 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine124 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine125 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine126 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine127 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine128 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine129 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine130 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine131 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine132 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine133 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine134 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine135 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine136 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine137 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine138 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine139 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine140 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine142 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine143 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine144 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine145 As Framework.UI.JalnorexLine
    Friend WithEvents lblTitle As Framework.UI.JalnorexLabel
    Friend WithEvents txtKaiteiUriage1 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblTitle8 As Framework.UI.JalnorexLabel
    Friend WithEvents lblTitle5 As Framework.UI.JalnorexLabel
    Friend WithEvents lblTitle4 As Framework.UI.JalnorexLabel
    Friend WithEvents lblTitle7 As Framework.UI.JalnorexLabel
    Friend WithEvents lblTitle2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblTitle3 As Framework.UI.JalnorexLabel
    Friend WithEvents llblTitle1 As Framework.UI.JalnorexLabel
    Friend WithEvents txtChoseiHikakuShikenGaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtChoseiKaiteiShikenGakuKei As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtChoseiKaiteiShikenGaku6 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtChoseiJigyoNendo6To As Framework.UI.JalnorexDateTimeEditor3
    Friend WithEvents txtChoseiJigyoNendo6From As Framework.UI.JalnorexDateTimeEditor3
    Friend WithEvents txtChoseiTogaiGetsusu6 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtChoseiRenketsuGetsusu6 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtChoseiKin6 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtChoseiKaiteiShikenGaku5 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtChoseiJigyoNendo5To As Framework.UI.JalnorexDateTimeEditor3
    Friend WithEvents txtChoseiJigyoNendo5From As Framework.UI.JalnorexDateTimeEditor3
    Friend WithEvents txtChoseiTogaiGetsusu5 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtChoseiRenketsuGetsusu5 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtChoseiKin5 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtChoseiKaiteiShikenGaku4 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtChoseiJigyoNendo4To As Framework.UI.JalnorexDateTimeEditor3
    Friend WithEvents txtChoseiJigyoNendo4From As Framework.UI.JalnorexDateTimeEditor3
    Friend WithEvents txtChoseiTogaiGetsusu4 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtChoseiRenketsuGetsusu4 As Framework.UI.JalnorexNumericEditor
End Class

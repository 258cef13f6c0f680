Imports Jalnorex.Pap05.Hts.UI2025
Namespace Global.Jalnorex.Pap05.Hts.UI2025
Partial Class frmHtsB06x03
    Inherits frmHtsTreePageBase

    Friend WithEvents JalnorexLine56 As Framework.UI.JalnorexLine
    Friend WithEvents txtTotalYoyugakuYokukiKurikoshigaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblSoto9 As Framework.UI.JalnorexLabel
    Friend WithEvents txtTotalShichosonYoyugakuYokukiKurikoshigaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtTotalDofukenYoyugakuYokukiKurikoshigaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtTotalKokuzeiYoyugakuYokukiKurikoshigaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblShichoson7 As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine53 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine54 As Framework.UI.JalnorexLine
    Friend WithEvents lblDofuken7 As Framework.UI.JalnorexLabel
    Friend WithEvents lblKokuzei7 As Framework.UI.JalnorexLabel
    Friend WithEvents txtJigyoNendoTo6 As Framework.UI.JalnorexDateTimeEditor3
    Friend WithEvents txtJigyoNendoFrom6 As Framework.UI.JalnorexDateTimeEditor3
    Friend WithEvents txtKojoGendogakuOverYokukiKurikoshigaku6 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblSoto8 As Framework.UI.JalnorexLabel
    Friend WithEvents txtKojoGendogakuOverZenkikurikoshigaku6 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtShichosonYoyugakuYokukiKurikoshigaku6 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtDofukenYoyugakuYokukiKurikoshigaku6 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKokuzeiYoyugakuYokukiKurikoshigaku6 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtShichosonYoyugakuZenkikurikoshigaku6 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtDofukenYoyugakuZenkikurikoshigaku6 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKokuzeiYoyugakuZenkikurikoshigaku6 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents JalnorexLine46 As Framework.UI.JalnorexLine
    Friend WithEvents lblShichoson6 As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine47 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine48 As Framework.UI.JalnorexLine
    Friend WithEvents lblDofuken6 As Framework.UI.JalnorexLabel
    Friend WithEvents lblKokuzei6 As Framework.UI.JalnorexLabel
    Friend WithEvents txtJigyoNendoTo5 As Framework.UI.JalnorexDateTimeEditor3
    Friend WithEvents txtJigyoNendoFrom5 As Framework.UI.JalnorexDateTimeEditor3
    Friend WithEvents txtKojoGendogakuOverYokukiKurikoshigaku5 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblSoto7 As Framework.UI.JalnorexLabel
    Friend WithEvents txtKojoGendogakuOverZenkikurikoshigaku5 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtShichosonYoyugakuYokukiKurikoshigaku5 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtDofukenYoyugakuYokukiKurikoshigaku5 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKokuzeiYoyugakuYokukiKurikoshigaku5 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtShichosonYoyugakuZenkikurikoshigaku5 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtDofukenYoyugakuZenkikurikoshigaku5 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKokuzeiYoyugakuZenkikurikoshigaku5 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents JalnorexLine49 As Framework.UI.JalnorexLine
    Friend WithEvents lblShichoson5 As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine50 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine51 As Framework.UI.JalnorexLine
    Friend WithEvents lblDofuken5 As Framework.UI.JalnorexLabel
    Friend WithEvents lblKokuzei5 As Framework.UI.JalnorexLabel
    Friend WithEvents txtJigyoNendoTo4 As Framework.UI.JalnorexDateTimeEditor3
    Friend WithEvents txtJigyoNendoFrom4 As Framework.UI.JalnorexDateTimeEditor3
    Friend WithEvents txtKojoGendogakuOverYokukiKurikoshigaku4 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblSoto6 As Framework.UI.JalnorexLabel
    Friend WithEvents txtKojoGendogakuOverZenkikurikoshigaku4 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtShichosonYoyugakuYokukiKurikoshigaku4 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtDofukenYoyugakuYokukiKurikoshigaku4 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKokuzeiYoyugakuYokukiKurikoshigaku4 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtShichosonYoyugakuZenkikurikoshigaku4 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtDofukenYoyugakuZenkikurikoshigaku4 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKokuzeiYoyugakuZenkikurikoshigaku4 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents JalnorexLine30 As Framework.UI.JalnorexLine
    Friend WithEvents lblShichoson4 As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine44 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine45 As Framework.UI.JalnorexLine
    Friend WithEvents lblDofuken4 As Framework.UI.JalnorexLabel
    Friend WithEvents lblKokuzei4 As Framework.UI.JalnorexLabel
    Friend WithEvents txtJigyoNendoTo3 As Framework.UI.JalnorexDateTimeEditor3
    Friend WithEvents txtJigyoNendoFrom3 As Framework.UI.JalnorexDateTimeEditor3
    Friend WithEvents txtKojoGendogakuOverYokukiKurikoshigaku3 As Framework.UI.JalnorexNumericEditor
End Class
End Namespace

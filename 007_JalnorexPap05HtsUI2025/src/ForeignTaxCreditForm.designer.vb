Partial Class frmHtsC07x02
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.grpKoteiGuide = New Jalnorex.Pap05.Framework.UI.JalnorexGroupBox
        Me.lblKoteiGuide = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
        Me.pnlMain = New Jalnorex.Pap05.Framework.UI.JalnorexPanel
        Me.lblSubTitle1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine34 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine17 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.ItemLabel11 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKojoMisaiForeignZei2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKojoMisaiForeignZei = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblToshoShinkokuZei = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.txtToshoShinkokuZeiGedan = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtToshoShinkokuZeiJodan = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.lblKobanInyo11 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblMeisaiKeiGedan = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblMeisaiKeiJodan = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblHouKojoKingakuNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblHouKojoKingaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblHouKojoKingaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblToshoShinkokuZeiNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblToshoShinkokuZeiJodanGedan = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblToshoShinkokuZeiJodan = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblHouKojoKingakuGedan = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblHouKojoKingakuJodan = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine5 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine4 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine3 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine2 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblTokiHojinzeiWarigakuGedan1x3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lnLeft = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblKobanInyo31 = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
        Me.lblKobanInyo28 = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
        Me.lblTokiHojinzeiWarigakuGedan1x2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine88 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lnRight = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.txtSpecialShichosonHojinzeiWarigaku = New Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor
        Me.JalnorexLine75 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.txtTotalShichosonKojoSubekiForeignZei = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtSpecialShichosonKojoSubekiForeignZei = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtTotalTodofukenKojoSubekiForeignZei = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtTotalShichosonJugyoshaSu = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtTotalTodofukenJugyoshaSu = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtSpecialShichosonJugyoshaSu = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtTotalShichosonHojinzeiWarigaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtTotalShichosonKojoForeignZei = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtKojoMisaiKurikoshigakuShichoson = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtSpecialShichosonKojoForeignZei = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtTotalTodofukenHojinzeiWarigaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtKojoMisaiKurikoshigakuTodofuken = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtTotalTodofukenKojoForeignZei = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine67 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine76 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine72 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine66 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine80 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblKoban34 = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
        Me.lblKojoKurikoshi1_2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKojoKurikoshi1_1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKoban33 = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
        Me.lnMeisaiBottom2 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblKojoKurikoshiShichoson = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKojoKurikoshiTodofuken = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblGokeiShichoson = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblTokubetsukuShichoson = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblGokeiTodofuken = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblGokei = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lnMeisaiBottom1 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine1 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.dgdMeisai = New GrapeCity.Win.ElTabelle.WorkBook
        Me.shtMeisai = New Jalnorex.Pap05.Framework.UI.JalnorexSheetEx
        Me.txtSpecialTodofukenHojinzeiWarigaku = New Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor
        Me.JalnorexLine71 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine77 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine60 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.txtSpecialAddress = New Jalnorex.Pap05.Framework.UI.JalnorexTextEditor
        Me.JalnorexLine61 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.txtSpecialName = New Jalnorex.Pap05.Framework.UI.JalnorexTextEditor
        Me.JalnorexLine62 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine79 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine63 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.txtSpecialgaiShokeiShichosonKojoSubekiForeignZei = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine65 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.txtSpecialTodofukenJugyoshaSu = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine70 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.txtSpecialTodofukenKojoSubekiForeignZei = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.lblColumnHeader6_1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.txtSpecialgaiShokeiTodofukenKojoSubekiForeignZei = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.lblColumnHeader6_2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.txtSpecialgaiShokeiShichosonHojinzeiWarigaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.lblColumnHeader7_1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.txtSpecialgaiShokeiShichosonKojoForeignZei = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.lblColumnHeader7_2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.txtSpecialTodofukenKojoForeignZei = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.lblColumnHeader5_1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.txtSpecialgaiShokeiTodofukenHojinzeiWarigaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.lblColumnHeader5_2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.txtSpecialgaiShokeiTodofukenKojoForeignZei = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.lblColumnHeader4_1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine64 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblColumnHeader4_2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine68 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblColumnHeader4_3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine69 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblColumnHeader4_4 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine73 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblColumnHeader1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lnMeisaiRight = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblShokeiShichoson = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblColumnHeader3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblShokeiTodofuken = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblTokubetsuku = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblTokubetsukuTodofuken = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine82 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblSubiTitle2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lnMiddle = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.txtYokukiKurikoshigakuTokiGedan = New Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor
        Me.txtTokiHojinzeiWarigakuGedan = New Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor
        Me.txtYokukiKurikoshigakuTokiJodan = New Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor
        Me.txtTokiHojinzeiWarigakuJodan = New Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor
        Me.txtYokukiKurikoshigakuYokukiKeiGedan = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtYokukiKurikoshigakuYokukiKeiJodan = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtYokukiKurikoshigakuKeiGedan = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtYokukiKurikoshigakuKeiJodan = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtShichosonYokukiKurikoshigaku6 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtShichosonYokukiKurikoshigaku5 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtShichosonYokukiKurikoshigaku4 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtDofukenYokukiKurikoshigaku6 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtDofukenYokukiKurikoshigaku5 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtKojoMisaiForeignZeiKeiGedan = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtKojoMisaiForeignZeiKeiJodan = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtTokiKojogakuKeiGedan = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtTokiKojogakuKeiJodan = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtShichosonTokiKojogaku6 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtShichosonTokiKojogaku5 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtShichosonTokiKojogaku4 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtDofukenTokiKojogaku6 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtDofukenTokiKojogaku5 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtTokiKojoYoyugakuGedan = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtTokiKojoYoyugakuJodan = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtTokiKojoForeignZeiGedan = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtTokiKojoForeignZeiJodan = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtKojoMisaiForeignZeiGedan = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtTokibunKojoForeignZeiGedan = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtKojoMisaiForeignZeiJodan = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtTokibunKojoForeignZeiJodan = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtTokiKeiGedan = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtTokiKeiJodan = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtTokiShichosonKojoGendogaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtJigyoNendoTo6 = New Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor3
        Me.txtJigyoNendoTo5 = New Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor3
        Me.txtJigyoNendoTo4 = New Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor3
        Me.lblYokukiKurikoshigakuYokukiKei = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblYokukiKurikoshigakuToki = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKei = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine54 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine53 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine52 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine51 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine50 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblTokiShichosonKojoGendogaku1x1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.ItemLabel7 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblTokiKojoYoyugaku1x1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblTokiKei1x1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblTokiKei1x2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.ItemLabel9 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblTokibunKojoForeignZei1x1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.txtShichosonKojoMisaiGaikokuzei6 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.lblKobanRo4 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.txtShichosonKojoMisaiGaikokuzei5 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtDofukenKojoMisaiGaikokuzei6 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtDofukenKojoMisaiGaikokuzei5 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtShichosonKojoMisaiGaikokuzei4 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine45 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine44 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine43 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine42 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine41 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblKobanInyo32 = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
        Me.lblKobanInyo29 = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
        Me.JalnorexLine36 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblTokiKojoForeignZeiJodan1x1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblTokiKojoForeignZeiJodan1x2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.ItemLabel13 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblTokiKojoForeignZeiJodan1x3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblTokiHojinzeiWarigakuGedan1x1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine35 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.ItemLabel12 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKobanI4 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine32 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine33 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblKobanRo3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKobanI3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine30 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine31 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.ItemLabel10 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine28 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine29 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblTokiKei1x3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKobanInyo22 = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
        Me.lblKobanInyo21 = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
        Me.lblKobanRo2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKobanI2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine26 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine27 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblTokiShichosonKojoGendogaku1x2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine25 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine24 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.txtJigyoNendoFrom6 = New Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor3
        Me.txtJigyoNendoFrom5 = New Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor3
        Me.lblTokibunKojoForeignZei1x2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblTokiKojoYoyugaku1x2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.ItemLabel8 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblTokiKojoYoyugaku1x3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.txtShichosonYokukiKurikoshigaku3 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtShichosonYokukiKurikoshigaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtDofukenYokukiKurikoshigaku4 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtDofukenYokukiKurikoshigaku3 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtDofukenYokukiKurikoshigaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtShichosonTokiKojogaku3 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtShichosonTokiKojogaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtDofukenTokiKojogaku4 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtDofukenTokiKojogaku3 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtDofukenTokiKojogaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtShichosonTokiKojogaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtDofukenTokiKojogaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtKojoTaishoTokiKojoForeignZei = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtTokiChokaForeignZeiGedan = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtTokiChokaForeignZeiJodan = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtTokiKokuzeiKojoGendogaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtTokiDofukenKojoGendogaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtKojoTaishoKei = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtKojoTaishoGendoChokaForeignZei = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine6 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.pnlSeireiShichosonTekiyoUmu = New Jalnorex.Pap05.Framework.UI.JalnorexPanel
        Me.optSeireiShichosonTekiyoUmuNashi = New Jalnorex.Pap05.Framework.UI.JalnorexRadioButton
        Me.optSeireiShichosonTekiyoUmuAri = New Jalnorex.Pap05.Framework.UI.JalnorexRadioButton
        Me.pnlSeireiDofukenTekiyoUmu = New Jalnorex.Pap05.Framework.UI.JalnorexPanel
        Me.optSeireiDofukenTekiyoUmuNashi = New Jalnorex.Pap05.Framework.UI.JalnorexRadioButton
        Me.optSeireiDofukenTekiyoUmuAri = New Jalnorex.Pap05.Framework.UI.JalnorexRadioButton
        Me.txtJigyoNendoTo3 = New Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor3
        Me.txtJigyoNendoTo2 = New Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor3
        Me.txtJigyoNendoTo1 = New Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor3
        Me.JalnorexLine49 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine48 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblYen4 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine46 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblKojoTaishoGendoChokaForeignZei1x1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKomoku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKojoTaishoKei1x1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKomoku3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblTokiKokuzeiKojoGendogaku1x1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKomoku4 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblTokiDofukenKojoGendogaku1x1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKomoku6 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.txtDofukenKojoMisaiGaikokuzei4 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtShichosonKojoMisaiGaikokuzei3 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtDofukenKojoMisaiGaikokuzei3 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtShichosonKojoMisaiGaikokuzei2 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtDofukenKojoMisaiGaikokuzei2 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtShichosonKojoMisaiGaikokuzei1 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine40 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine39 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine38 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblSubTitle1_2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblTokiDofukenKojoGendogaku1x2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKobanRo1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKobanI1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine23 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblTokiChokaForeignZei1x1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblTokiChokaForeignZei1x2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine19 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblYen1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKojoTaishoTokiKojoForeignZei1x1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKomoku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblSubTitle1_1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine15 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblYen3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblYen2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblYokukiKurikoshigaku1x1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKomoku16 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblTokiKojogaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKomoku15 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKomoku14 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKojoMisaiGaikokuzei1x2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKojoMisaiGaikokuzei1x1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.txtJigyoNendoFrom4 = New Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor3
        Me.lblJigyoNendoFrom1x2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.txtJigyoNendoFrom3 = New Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor3
        Me.lblJigyoNendoFrom1x1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.txtJigyoNendoFrom2 = New Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor3
        Me.txtJigyoNendoFrom1 = New Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor3
        Me.txtDofukenKojoMisaiGaikokuzei1 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine14 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine13 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine12 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine11 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblSubTitle2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine9 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblSeireiShichosonTekiyoUmu = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblSeireiDofukenTekiyoUmu = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lnSummayMiddole2 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lnSummayMiddole1 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine7 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine8 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine10 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblYokukiKurikoshigaku1x2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine16 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblKojoTaishoTokiKojoForeignZei1x2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine18 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine20 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine21 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine22 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.ItemLabel5 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblTokiChokaForeignZei1x3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblTokiKokuzeiKojoGendogaku1x2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKojoTaishoKei1x2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKojoTaishoGendoChokaForeignZei1x2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lnMainTop = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine47 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine83 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine55 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine57 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblTokubetsukuIgai = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblColumnHeader1Sub1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblColumnHeader1Sub2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblShokei = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine56 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine58 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblKingaku42 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKingaku41 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKingaku02 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblTitle = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        CType(Me.grpKoteiGuide, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpKoteiGuide.SuspendLayout()
        Me.pnlMain.SuspendLayout()
        CType(Me.txtToshoShinkokuZeiGedan, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtToshoShinkokuZeiJodan, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSpecialShichosonHojinzeiWarigaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotalShichosonKojoSubekiForeignZei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSpecialShichosonKojoSubekiForeignZei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotalTodofukenKojoSubekiForeignZei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotalShichosonJugyoshaSu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotalTodofukenJugyoshaSu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSpecialShichosonJugyoshaSu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotalShichosonHojinzeiWarigaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotalShichosonKojoForeignZei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKojoMisaiKurikoshigakuShichoson, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSpecialShichosonKojoForeignZei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotalTodofukenHojinzeiWarigaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKojoMisaiKurikoshigakuTodofuken, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotalTodofukenKojoForeignZei, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.dgdMeisai.SuspendLayout()
        CType(Me.shtMeisai, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSpecialTodofukenHojinzeiWarigaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSpecialAddress, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSpecialName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSpecialgaiShokeiShichosonKojoSubekiForeignZei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSpecialTodofukenJugyoshaSu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSpecialTodofukenKojoSubekiForeignZei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSpecialgaiShokeiTodofukenKojoSubekiForeignZei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSpecialgaiShokeiShichosonHojinzeiWarigaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSpecialgaiShokeiShichosonKojoForeignZei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSpecialTodofukenKojoForeignZei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSpecialgaiShokeiTodofukenHojinzeiWarigaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSpecialgaiShokeiTodofukenKojoForeignZei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtYokukiKurikoshigakuTokiGedan, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTokiHojinzeiWarigakuGedan, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtYokukiKurikoshigakuTokiJodan, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTokiHojinzeiWarigakuJodan, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtYokukiKurikoshigakuYokukiKeiGedan, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtYokukiKurikoshigakuYokukiKeiJodan, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtYokukiKurikoshigakuKeiGedan, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtYokukiKurikoshigakuKeiJodan, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShichosonYokukiKurikoshigaku6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShichosonYokukiKurikoshigaku5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShichosonYokukiKurikoshigaku4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDofukenYokukiKurikoshigaku6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDofukenYokukiKurikoshigaku5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKojoMisaiForeignZeiKeiGedan, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKojoMisaiForeignZeiKeiJodan, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTokiKojogakuKeiGedan, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTokiKojogakuKeiJodan, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShichosonTokiKojogaku6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShichosonTokiKojogaku5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShichosonTokiKojogaku4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDofukenTokiKojogaku6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDofukenTokiKojogaku5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTokiKojoYoyugakuGedan, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTokiKojoYoyugakuJodan, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTokiKojoForeignZeiGedan, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTokiKojoForeignZeiJodan, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKojoMisaiForeignZeiGedan, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTokibunKojoForeignZeiGedan, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKojoMisaiForeignZeiJodan, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTokibunKojoForeignZeiJodan, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTokiKeiGedan, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTokiKeiJodan, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTokiShichosonKojoGendogaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShichosonKojoMisaiGaikokuzei6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShichosonKojoMisaiGaikokuzei5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDofukenKojoMisaiGaikokuzei6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDofukenKojoMisaiGaikokuzei5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShichosonKojoMisaiGaikokuzei4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShichosonYokukiKurikoshigaku3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShichosonYokukiKurikoshigaku2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDofukenYokukiKurikoshigaku4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDofukenYokukiKurikoshigaku3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDofukenYokukiKurikoshigaku2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShichosonTokiKojogaku3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShichosonTokiKojogaku2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDofukenTokiKojogaku4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDofukenTokiKojogaku3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDofukenTokiKojogaku2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShichosonTokiKojogaku1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDofukenTokiKojogaku1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKojoTaishoTokiKojoForeignZei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTokiChokaForeignZeiGedan, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTokiChokaForeignZeiJodan, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTokiKokuzeiKojoGendogaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTokiDofukenKojoGendogaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKojoTaishoKei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKojoTaishoGendoChokaForeignZei, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlSeireiShichosonTekiyoUmu.SuspendLayout()
        Me.pnlSeireiDofukenTekiyoUmu.SuspendLayout()
        CType(Me.txtDofukenKojoMisaiGaikokuzei4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShichosonKojoMisaiGaikokuzei3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDofukenKojoMisaiGaikokuzei3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShichosonKojoMisaiGaikokuzei2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDofukenKojoMisaiGaikokuzei2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShichosonKojoMisaiGaikokuzei1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDofukenKojoMisaiGaikokuzei1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnAffirmation
        '
        Me.btnAffirmation.Location = New System.Drawing.Point(729, 544)
        Me.btnAffirmation.TabIndex = 106
        '
        'grpKoteiGuide
        '
        Me.grpKoteiGuide.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpKoteiGuide.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(182, Byte), Integer))
        Me.grpKoteiGuide.Controls.Add(Me.lblKoteiGuide)
        Appearance1.ForeColor = System.Drawing.Color.Blue
        Me.grpKoteiGuide.HeaderAppearance = Appearance1
        Me.grpKoteiGuide.Location = New System.Drawing.Point(8, 520)
        Me.grpKoteiGuide.Name = "grpKoteiGuide"
        Me.grpKoteiGuide.Size = New System.Drawing.Size(717, 74)
        Me.grpKoteiGuide.TabIndex = 3
        '
        'lblKoteiGuide
        '
        Me.lblKoteiGuide.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblKoteiGuide.BackColor = System.Drawing.SystemColors.Control
        Me.lblKoteiGuide.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoteiGuide.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKoteiGuide.Location = New System.Drawing.Point(3, 2)
        Me.lblKoteiGuide.Name = "lblKoteiGuide"
        Me.lblKoteiGuide.Size = New System.Drawing.Size(717, 74)
        Me.lblKoteiGuide.TabIndex = 0
        Me.lblKoteiGuide.TabStop = False
        Me.lblKoteiGuide.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'pnlMain
        '
        Me.pnlMain.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pnlMain.AutoScroll = True
        Me.pnlMain.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlMain.Controls.Add(Me.lblSubTitle1)
        Me.pnlMain.Controls.Add(Me.JalnorexLine34)
        Me.pnlMain.Controls.Add(Me.JalnorexLine17)
        Me.pnlMain.Controls.Add(Me.ItemLabel11)
        Me.pnlMain.Controls.Add(Me.lblKojoMisaiForeignZei2)
        Me.pnlMain.Controls.Add(Me.lblKojoMisaiForeignZei)
        Me.pnlMain.Controls.Add(Me.lblToshoShinkokuZei)
        Me.pnlMain.Controls.Add(Me.txtToshoShinkokuZeiGedan)
        Me.pnlMain.Controls.Add(Me.txtToshoShinkokuZeiJodan)
        Me.pnlMain.Controls.Add(Me.lblKobanInyo11)
        Me.pnlMain.Controls.Add(Me.lblMeisaiKeiGedan)
        Me.pnlMain.Controls.Add(Me.lblMeisaiKeiJodan)
        Me.pnlMain.Controls.Add(Me.lblHouKojoKingakuNo)
        Me.pnlMain.Controls.Add(Me.lblHouKojoKingaku2)
        Me.pnlMain.Controls.Add(Me.lblHouKojoKingaku1)
        Me.pnlMain.Controls.Add(Me.lblToshoShinkokuZeiNo)
        Me.pnlMain.Controls.Add(Me.lblToshoShinkokuZeiJodanGedan)
        Me.pnlMain.Controls.Add(Me.lblToshoShinkokuZeiJodan)
        Me.pnlMain.Controls.Add(Me.lblHouKojoKingakuGedan)
        Me.pnlMain.Controls.Add(Me.lblHouKojoKingakuJodan)
        Me.pnlMain.Controls.Add(Me.JalnorexLine5)
        Me.pnlMain.Controls.Add(Me.JalnorexLine4)
        Me.pnlMain.Controls.Add(Me.JalnorexLine3)
        Me.pnlMain.Controls.Add(Me.JalnorexLine2)
        Me.pnlMain.Controls.Add(Me.lblTokiHojinzeiWarigakuGedan1x3)
        Me.pnlMain.Controls.Add(Me.lnLeft)
        Me.pnlMain.Controls.Add(Me.lblKobanInyo31)
        Me.pnlMain.Controls.Add(Me.lblKobanInyo28)
        Me.pnlMain.Controls.Add(Me.lblTokiHojinzeiWarigakuGedan1x2)
        Me.pnlMain.Controls.Add(Me.JalnorexLine88)
        Me.pnlMain.Controls.Add(Me.lnRight)
        Me.pnlMain.Controls.Add(Me.txtSpecialShichosonHojinzeiWarigaku)
        Me.pnlMain.Controls.Add(Me.JalnorexLine75)
        Me.pnlMain.Controls.Add(Me.txtTotalShichosonKojoSubekiForeignZei)
        Me.pnlMain.Controls.Add(Me.txtSpecialShichosonKojoSubekiForeignZei)
        Me.pnlMain.Controls.Add(Me.txtTotalTodofukenKojoSubekiForeignZei)
        Me.pnlMain.Controls.Add(Me.txtTotalShichosonJugyoshaSu)
        Me.pnlMain.Controls.Add(Me.txtTotalTodofukenJugyoshaSu)
        Me.pnlMain.Controls.Add(Me.txtSpecialShichosonJugyoshaSu)
        Me.pnlMain.Controls.Add(Me.txtTotalShichosonHojinzeiWarigaku)
        Me.pnlMain.Controls.Add(Me.txtTotalShichosonKojoForeignZei)
        Me.pnlMain.Controls.Add(Me.txtKojoMisaiKurikoshigakuShichoson)
        Me.pnlMain.Controls.Add(Me.txtSpecialShichosonKojoForeignZei)
        Me.pnlMain.Controls.Add(Me.txtTotalTodofukenHojinzeiWarigaku)
        Me.pnlMain.Controls.Add(Me.txtKojoMisaiKurikoshigakuTodofuken)
        Me.pnlMain.Controls.Add(Me.txtTotalTodofukenKojoForeignZei)
        Me.pnlMain.Controls.Add(Me.JalnorexLine67)
        Me.pnlMain.Controls.Add(Me.JalnorexLine76)
        Me.pnlMain.Controls.Add(Me.JalnorexLine72)
        Me.pnlMain.Controls.Add(Me.JalnorexLine66)
        Me.pnlMain.Controls.Add(Me.JalnorexLine80)
        Me.pnlMain.Controls.Add(Me.lblKoban34)
        Me.pnlMain.Controls.Add(Me.lblKojoKurikoshi1_2)
        Me.pnlMain.Controls.Add(Me.lblKojoKurikoshi1_1)
        Me.pnlMain.Controls.Add(Me.lblKoban33)
        Me.pnlMain.Controls.Add(Me.lnMeisaiBottom2)
        Me.pnlMain.Controls.Add(Me.lblKojoKurikoshiShichoson)
        Me.pnlMain.Controls.Add(Me.lblKojoKurikoshiTodofuken)
        Me.pnlMain.Controls.Add(Me.lblGokeiShichoson)
        Me.pnlMain.Controls.Add(Me.lblTokubetsukuShichoson)
        Me.pnlMain.Controls.Add(Me.lblGokeiTodofuken)
        Me.pnlMain.Controls.Add(Me.lblGokei)
        Me.pnlMain.Controls.Add(Me.lnMeisaiBottom1)
        Me.pnlMain.Controls.Add(Me.JalnorexLine1)
        Me.pnlMain.Controls.Add(Me.dgdMeisai)
        Me.pnlMain.Controls.Add(Me.txtSpecialTodofukenHojinzeiWarigaku)
        Me.pnlMain.Controls.Add(Me.JalnorexLine71)
        Me.pnlMain.Controls.Add(Me.JalnorexLine77)
        Me.pnlMain.Controls.Add(Me.JalnorexLine60)
        Me.pnlMain.Controls.Add(Me.txtSpecialAddress)
        Me.pnlMain.Controls.Add(Me.JalnorexLine61)
        Me.pnlMain.Controls.Add(Me.txtSpecialName)
        Me.pnlMain.Controls.Add(Me.JalnorexLine62)
        Me.pnlMain.Controls.Add(Me.JalnorexLine79)
        Me.pnlMain.Controls.Add(Me.JalnorexLine63)
        Me.pnlMain.Controls.Add(Me.txtSpecialgaiShokeiShichosonKojoSubekiForeignZei)
        Me.pnlMain.Controls.Add(Me.JalnorexLine65)
        Me.pnlMain.Controls.Add(Me.txtSpecialTodofukenJugyoshaSu)
        Me.pnlMain.Controls.Add(Me.JalnorexLine70)
        Me.pnlMain.Controls.Add(Me.txtSpecialTodofukenKojoSubekiForeignZei)
        Me.pnlMain.Controls.Add(Me.lblColumnHeader6_1)
        Me.pnlMain.Controls.Add(Me.txtSpecialgaiShokeiTodofukenKojoSubekiForeignZei)
        Me.pnlMain.Controls.Add(Me.lblColumnHeader6_2)
        Me.pnlMain.Controls.Add(Me.txtSpecialgaiShokeiShichosonHojinzeiWarigaku)
        Me.pnlMain.Controls.Add(Me.lblColumnHeader7_1)
        Me.pnlMain.Controls.Add(Me.txtSpecialgaiShokeiShichosonKojoForeignZei)
        Me.pnlMain.Controls.Add(Me.lblColumnHeader7_2)
        Me.pnlMain.Controls.Add(Me.txtSpecialTodofukenKojoForeignZei)
        Me.pnlMain.Controls.Add(Me.lblColumnHeader5_1)
        Me.pnlMain.Controls.Add(Me.txtSpecialgaiShokeiTodofukenHojinzeiWarigaku)
        Me.pnlMain.Controls.Add(Me.lblColumnHeader5_2)
        Me.pnlMain.Controls.Add(Me.txtSpecialgaiShokeiTodofukenKojoForeignZei)
        Me.pnlMain.Controls.Add(Me.lblColumnHeader4_1)
        Me.pnlMain.Controls.Add(Me.JalnorexLine64)
        Me.pnlMain.Controls.Add(Me.lblColumnHeader4_2)
        Me.pnlMain.Controls.Add(Me.JalnorexLine68)
        Me.pnlMain.Controls.Add(Me.lblColumnHeader4_3)
        Me.pnlMain.Controls.Add(Me.JalnorexLine69)
        Me.pnlMain.Controls.Add(Me.lblColumnHeader4_4)
        Me.pnlMain.Controls.Add(Me.JalnorexLine73)
        Me.pnlMain.Controls.Add(Me.lblColumnHeader1)
        Me.pnlMain.Controls.Add(Me.lnMeisaiRight)
        Me.pnlMain.Controls.Add(Me.lblShokeiShichoson)
        Me.pnlMain.Controls.Add(Me.lblColumnHeader3)
        Me.pnlMain.Controls.Add(Me.lblShokeiTodofuken)
        Me.pnlMain.Controls.Add(Me.lblTokubetsuku)
        Me.pnlMain.Controls.Add(Me.lblTokubetsukuTodofuken)
        Me.pnlMain.Controls.Add(Me.JalnorexLine82)
        Me.pnlMain.Controls.Add(Me.lblSubiTitle2)
        Me.pnlMain.Controls.Add(Me.lnMiddle)
        Me.pnlMain.Controls.Add(Me.txtYokukiKurikoshigakuTokiGedan)
        Me.pnlMain.Controls.Add(Me.txtTokiHojinzeiWarigakuGedan)
        Me.pnlMain.Controls.Add(Me.txtYokukiKurikoshigakuTokiJodan)
        Me.pnlMain.Controls.Add(Me.txtTokiHojinzeiWarigakuJodan)
        Me.pnlMain.Controls.Add(Me.txtYokukiKurikoshigakuYokukiKeiGedan)
        Me.pnlMain.Controls.Add(Me.txtYokukiKurikoshigakuYokukiKeiJodan)
        Me.pnlMain.Controls.Add(Me.txtYokukiKurikoshigakuKeiGedan)
        Me.pnlMain.Controls.Add(Me.txtYokukiKurikoshigakuKeiJodan)
        Me.pnlMain.Controls.Add(Me.txtShichosonYokukiKurikoshigaku6)
        Me.pnlMain.Controls.Add(Me.txtShichosonYokukiKurikoshigaku5)
        Me.pnlMain.Controls.Add(Me.txtShichosonYokukiKurikoshigaku4)
        Me.pnlMain.Controls.Add(Me.txtDofukenYokukiKurikoshigaku6)
        Me.pnlMain.Controls.Add(Me.txtDofukenYokukiKurikoshigaku5)
        Me.pnlMain.Controls.Add(Me.txtKojoMisaiForeignZeiKeiGedan)
        Me.pnlMain.Controls.Add(Me.txtKojoMisaiForeignZeiKeiJodan)
        Me.pnlMain.Controls.Add(Me.txtTokiKojogakuKeiGedan)
        Me.pnlMain.Controls.Add(Me.txtTokiKojogakuKeiJodan)
        Me.pnlMain.Controls.Add(Me.txtShichosonTokiKojogaku6)
        Me.pnlMain.Controls.Add(Me.txtShichosonTokiKojogaku5)
        Me.pnlMain.Controls.Add(Me.txtShichosonTokiKojogaku4)
        Me.pnlMain.Controls.Add(Me.txtDofukenTokiKojogaku6)
        Me.pnlMain.Controls.Add(Me.txtDofukenTokiKojogaku5)
        Me.pnlMain.Controls.Add(Me.txtTokiKojoYoyugakuGedan)
        Me.pnlMain.Controls.Add(Me.txtTokiKojoYoyugakuJodan)
        Me.pnlMain.Controls.Add(Me.txtTokiKojoForeignZeiGedan)
        Me.pnlMain.Controls.Add(Me.txtTokiKojoForeignZeiJodan)
        Me.pnlMain.Controls.Add(Me.txtKojoMisaiForeignZeiGedan)
        Me.InitializeComponentPart12()
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
        Me.InitializeComponentPart6()
        Me.InitializeComponentPart7()
        Me.InitializeComponentPart8()
        Me.InitializeComponentPart9()
        Me.InitializeComponentPart10()
        Me.InitializeComponentPart11()
        Me.InitializeComponentPart13()
        Me.InitializeComponentPart14()
    End Sub
End Class

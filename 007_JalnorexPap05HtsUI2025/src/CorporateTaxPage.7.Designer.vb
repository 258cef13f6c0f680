Partial Public Class frmHtsB05x02
    Inherits frmHtsTreePageBase

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblTitle = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.pnlHtsHojinSozeiKoka = New Jalnorex.Pap05.Framework.UI.JalnorexPanel
        Me.txtHojinKakuteiToukiHasseiZeiKampu = New Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor
        Me.txtHojinTyukan2 = New Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor
        Me.lblEn6 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine15 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine17 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine76 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.txtHojinKakuteiKimatsuMinouZeiKampu = New Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor
        Me.txtHojinKakutei6 = New Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor
        Me.txtJigyozei = New Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor
        Me.txtHojinzeigakutou = New Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor
        Me.txtHojinKakutei2 = New Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor
        Me.JalnorexLine64 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine62 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblTorikuzushigaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine51 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine16 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine10 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine8 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine2 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine24 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine63 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine67 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine123 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.txtShityosonNendo1_2Kin1 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtShityosonNendo1_1Kin1 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine3 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine25 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine136 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.txtJigyozeiNendo2_2 = New Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor3
        Me.txtJigyozeiNendo2_1 = New Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor3
        Me.txtJigyozeiNendo1_2 = New Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor3
        Me.txtJigyozeiNendo1_1 = New Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor3
        Me.txtShityosonNendo2_2 = New Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor3
        Me.txtShityosonNendo2_1 = New Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor3
        Me.txtShityosonNendo1_2 = New Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor3
        Me.txtShityosonNendo1_1 = New Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor3
        Me.txtDofukenNendo2_2 = New Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor3
        Me.txtDofukenNendo2_1 = New Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor3
        Me.txtDofukenNendo1_2 = New Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor3
        Me.txtDofukenNendo1_1 = New Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor3
        Me.txtHojinNendo2_2 = New Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor3
        Me.txtHojinNendo2_1 = New Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor3
        Me.txtHojinNendo1_2 = New Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor3
        Me.txtHojinHojinNendo1_1 = New Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor3
        Me.JalnorexLine9 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.txtHojinNendo1_2Kin3 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.lblJigyozeiKeiNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblSonotanomono2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.txtJigyozeiNendo2Kin2 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtJigyozeiNendo1Kin2 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtSonekiFusannyu = New Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor
        Me.txtSonekiSannyu = New Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor
        Me.txtJigyoChukanToukiHasseiZei = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtShichosonKakuteiToukiHasseiNoufuZei = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtShichosonKakuteiToukiHasseiKampuZei = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtShichosonChukanToukiHasseiZei = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtDofukenKakuteiToukiHasseiNoufuZei = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtDofukenKakuteiToukiHasseiKampuZei = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtDofukenChukanToukiHasseiZei = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.lblKuriiregaku = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKishuNozeiJyutokin = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblSonekiSannyu = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKimatsuNozeiJyutokin2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKimatsuNozeiJyutokin1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblJigyozei2_2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblJigyozei2_1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblHojinzeigakutou2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblHojinzeigakutou1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblTorikuzushigaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKei2_2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKei2_1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKei1_2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKei1_1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKaribaraiZeikinKeshiin = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblSonekiFusannyu = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblSannyuNozeiJyutokin = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblSonkinFusannyu = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblSonkinSannyu = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine13 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblJigyozeiKei = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblJigyozeiToukiTyukan = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblJigyozei = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblShityosonKei = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblShityosonKakutei = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblShityosonTyukan = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblShityosonToukibun = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblShityoson = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblDofukenKei = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblDofukenTyukan = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblDofukenKakutei = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblDofukenToukiBun = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblDofukenmin = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblHojinKei = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblHojinToukiBun = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblNo2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblNo1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine68 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine61 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine60 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine59 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine58 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine57 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine56 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine55 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine53 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine47 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine46 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine45 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine44 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine42 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine41 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine40 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine39 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine38 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine37 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine36 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine35 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine33 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine32 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine31 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine30 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine29 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine28 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine27 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine26 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine23 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine22 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine21 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine19 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine18 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine14 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine12 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine11 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine7 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine6 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine4 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.txtKimatsuNozeiJyutokin = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.lblSonekiFusannyuNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblSonekiSannyuNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblJigyozei2No = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.txtKei2 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.lblKimatsuNozeiJyutokinNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.txtKei1 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.lblHojinzeigakutouNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.txtKaribaraiZeikinKeshiin = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtSpace6Kin = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.lblEn8 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.txtSpace5Kin = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtSannyuNozeiJyutokin = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtZenkiSihonShutsushi = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.lblEn7 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKei2No = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.txtSpaceName6 = New Jalnorex.Pap05.Framework.UI.JalnorexTextEditor
        Me.lblKaribaraiZeikinKeshiinNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblSpaceName6No = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.txtSpaceName5 = New Jalnorex.Pap05.Framework.UI.JalnorexTextEditor
        Me.lblKei1No = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblSpaceName5No = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblSannyuNozeiJyutokinNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblsunTitle = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.txtSpace4Kin6 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtSpace4Kin2 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtSpace4Kin1 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtSpace4Kin4 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtSpace4Kin5 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtSpace4Kin3 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtSpace3Kin6 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtSpace3Kin2 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtSpace3Kin1 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtSpace3Kin4 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtSpace3Kin5 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtSpace3Kin3 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtKataizei6 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtKataizei2 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtKataizei1 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtKataizei4 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtKataizei5 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtKataizei3 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtEntaiKin2_6 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtEntaiKin2_2 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtEntaiKin2_1 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtEntaiKin2_4 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtEntaiKin2_5 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtEntaiKin2_3 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtEntaizei6 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtEntaizei2 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtEntaizei1 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtEntaizei4 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtEntaizei5 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtEntaizei3 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtKasan6 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtKasan2 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtKasan1 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtKasan4 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtKasan5 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtKasan3 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtSpace2Kin6 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtSpace1Kin6 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtEntaiKin1_6 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtRishizei6 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtSpace2Kin2 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtSpace2Kin1 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtSpace2Kin4 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtSpace2Kin5 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtSpace2Kin3 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtSpace1Kin2 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtSpace1Kin1 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtSpace1Kin4 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtSpace1Kin5 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtSpace1Kin3 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtEntaiKin1_2 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtEntaiKin1_1 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtEntaiKin1_4 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtEntaiKin1_5 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtEntaiKin1_3 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtRishizei2 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtRishizei1 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtRishizei4 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtRishizei5 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtRishizei3 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.lblKataizei = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblEntaizei = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblSpaceName3No = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKataizeiNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.txtSpaceName4 = New Jalnorex.Pap05.Framework.UI.JalnorexTextEditor
        Me.lblKishuNozeiJyutokinNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.txtSpaceName3 = New Jalnorex.Pap05.Framework.UI.JalnorexTextEditor
        Me.lblSpaceName4No = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblEntaiKin2_2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblEntaiKin2No = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblEntaiKin2_1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblEntaizeiNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKasan = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.txtSpaceName2 = New Jalnorex.Pap05.Framework.UI.JalnorexTextEditor
        Me.lblKasanNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.txtSpaceName1 = New Jalnorex.Pap05.Framework.UI.JalnorexTextEditor
        Me.lblSpaceName2No = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblEntaiKin1_2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblSpaceName1No = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblEntaiKin1_1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblEntaiKin1No = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblRishizei = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblSonota = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.txtJigyozeiKei1 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtJigyozeiKei2 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtJigyozeiKei3 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtJigyozeiKei4 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtJigyozeiKei5 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtJigyozeiKei6 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtJigyozeiToukiTyukan6 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtJigyozeiToukiTyukan4 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtJigyozeiToukiTyukan5 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtJigyozeiToukiTyukan3 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtJigyozeiNendo2Kin6 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtJigyozeiNendo2Kin4 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtJigyozeiNendo2Kin5 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtJigyozeiNendo2Kin3 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtJigyozeiNendo2Kin1 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtJigyozeiNendo1Kin6 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtJigyozeiNendo1Kin4 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtJigyozeiNendo1Kin5 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtJigyozeiNendo1Kin3 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtJigyozeiNendo1Kin1 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.lblRishizeiNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblJigyozeiToukiTyukanNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblJigyozeiNendo2No = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.txtShityosonKei1 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtShityosonKei2 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtShityosonKei3 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtShityosonKei4 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtShityosonKei5 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtShityosonKei6 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtShityosonKakutei2_6 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtShityosonKakutei1_6 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtShityosonTyukan6 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtShityosonTyukan4 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtShityosonTyukan5 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtShityosonTyukan3 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtShityosonNendo2_2Kin6 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtShityosonNendo2_2Kin4 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtShityosonNendo2_2Kin5 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtShityosonNendo2_2Kin3 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtShityosonNendo2_2Kin1 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtShityosonNendo2_1Kin4 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtShityosonNendo2_1Kin5 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtShityosonNendo2_1Kin6 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtShityosonNendo2_1Kin3 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtShityosonNendo2_1Kin1 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtShityosonNendo1_2Kin6 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtShityosonNendo1_2Kin4 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtShityosonNendo1_2Kin5 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtShityosonNendo1_2Kin3 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtShityosonNendo1_1Kin4 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtShityosonNendo1_1Kin5 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtShityosonNendo1_1Kin6 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtShityosonNendo1_1Kin3 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.lblJigyozeiNendo1No = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblShityosonKeiNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblShityosonKakuteiNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblShityosonTyukanNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblShityosonNendo2No = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.txtDofukenKei1 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtDofukenKei2 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtDofukenKei3 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtDofukenKei4 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtDofukenKei5 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtDofukenKei6 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtDofukenKakutei2_ = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtDofukenKakutei1_6 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtDofukenTyukan6 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtDofukenTyukan4 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtDofukenTyukan5 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtDofukenTyukan3 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtDofukenNendo2_2Kin6 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtDofukenNendo2_2Kin4 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtDofukenNendo2_2Kin5 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtDofukenNendo2_2Kin3 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtDofukenNendo2_2Kin1 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtDofukenNendo2_1Kin4 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtDofukenNendo2_1Kin5 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtDofukenNendo2_1Kin6 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtDofukenNendo2_1Kin3 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtDofukenNendo2_1Kin1 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtDofukenNendo1_2Kin6 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtDofukenNendo1_2Kin4 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtDofukenNendo1_2Kin5 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtDofukenNendo1_2Kin3 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtDofukenNendo1_2Kin1 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtDofukenNendo1_1Kin4 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtDofukenNendo1_1Kin5 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtDofukenNendo1_1Kin6 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtDofukenNendo1_1Kin3 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtDofukenNendo1_1Kin1 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.lblDofukenKeiNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblShityosonNendo1No = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblDofukenKakuteiNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblDofukenTyukanNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.Number7Label = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.Number6Label = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.txtHojinKei1 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtHojinKei2 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtHojinKei3 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtHojinKei4 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtHojinKei5 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtHojinKei6 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtHojinTyukan6 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtHojinTyukan3 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtHojinTyukan4 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtHojinTyukan5 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.lblHojinKakutei = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.txtHojinNendo2_2Kin6 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtHojinNendo2_2Kin4 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtHojinNendo2_2Kin5 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtHojinNendo2_2Kin3 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtHojinNendo2_2Kin1 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtHojinNendo2_1Kin4 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtHojinNendo2_1Kin5 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtHojinNendo2_1Kin6 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtHojinNendo2_1Kin3 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtHojinNendo2_1Kin1 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtHojinNendo1_2Kin6 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtHojinNendo1_2Kin4 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtHojinNendo1_2Kin5 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtHojinNendo1_2Kin1 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.lblNo5 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblNo4 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblNo3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.txtHojinNendo1_1Kin4 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtHojinNendo1_1Kin5 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtHojinNendo1_1Kin6 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtHojinNendo1_1Kin3 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.lblEn5 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblEn4 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblEn3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblEn2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblEn1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.txtHojinNendo1_1Kin1 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine1 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine49 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine66 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine34 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine43 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine54 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine52 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine143 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine100 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine108 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine114 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine112 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine110 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine150 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine165 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine158 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine160 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine162 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine197 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine50 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine48 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine86 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine85 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine173 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine210 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblHojinTyukan = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblHojinzei2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine5 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblKimatsuMinofuzei1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblSonkinKeiriNofu1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKaribaraiKeiriNofu1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblJyutoukinTorikuzusiNofu1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblToukiNofuzei = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblTokiHasseizei = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKimatsuMinofuzei3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKimatsuMinofuzei2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKaribaraiKeiriNofu2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblSonkinKeiriNofu2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblJyutoukinTorikuzusiNofu2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblNofu6 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblNofu4 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblNofu5 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblNofu3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblNofu2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKishuMinozei2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKishuMinozei1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblNofu1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKamokuJigyoNendo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.gpbKoteiGuide = New Jalnorex.Pap05.Framework.UI.JalnorexGroupBox
        Me.lblKoteiGuide = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
        Me.JalnorexLine65 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine69 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine122 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine124 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine125 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine126 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine127 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine133 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine134 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine135 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine137 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine141 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexPanel1 = New Jalnorex.Pap05.Framework.UI.JalnorexPanel
        Me.JalnorexLine121 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.btnReCalc = New Jalnorex.Pap05.Framework.UI.JalnorexButton
        Me.pnlHtsHojinSozeiKoka.SuspendLayout()
        CType(Me.txtHojinKakuteiToukiHasseiZeiKampu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHojinTyukan2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHojinKakuteiKimatsuMinouZeiKampu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHojinKakutei6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyozei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHojinzeigakutou, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHojinKakutei2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShityosonNendo1_2Kin1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShityosonNendo1_1Kin1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHojinNendo1_2Kin3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyozeiNendo2Kin2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyozeiNendo1Kin2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSonekiFusannyu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSonekiSannyu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyoChukanToukiHasseiZei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShichosonKakuteiToukiHasseiNoufuZei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShichosonKakuteiToukiHasseiKampuZei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShichosonChukanToukiHasseiZei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDofukenKakuteiToukiHasseiNoufuZei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDofukenKakuteiToukiHasseiKampuZei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDofukenChukanToukiHasseiZei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKimatsuNozeiJyutokin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKei2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKei1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKaribaraiZeikinKeshiin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSpace6Kin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSpace5Kin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSannyuNozeiJyutokin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtZenkiSihonShutsushi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSpaceName6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSpaceName5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSpace4Kin6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSpace4Kin2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSpace4Kin1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSpace4Kin4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSpace4Kin5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSpace4Kin3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSpace3Kin6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSpace3Kin2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSpace3Kin1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSpace3Kin4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSpace3Kin5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSpace3Kin3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKataizei6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKataizei2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKataizei1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKataizei4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKataizei5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKataizei3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEntaiKin2_6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEntaiKin2_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEntaiKin2_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEntaiKin2_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEntaiKin2_5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEntaiKin2_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEntaizei6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEntaizei2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEntaizei1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEntaizei4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEntaizei5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEntaizei3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKasan6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKasan2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKasan1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKasan4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKasan5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKasan3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSpace2Kin6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSpace1Kin6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEntaiKin1_6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRishizei6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSpace2Kin2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSpace2Kin1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSpace2Kin4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSpace2Kin5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSpace2Kin3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSpace1Kin2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSpace1Kin1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSpace1Kin4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSpace1Kin5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSpace1Kin3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEntaiKin1_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEntaiKin1_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEntaiKin1_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEntaiKin1_5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEntaiKin1_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRishizei2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRishizei1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRishizei4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRishizei5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRishizei3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSpaceName4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSpaceName3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSpaceName2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSpaceName1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyozeiKei1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyozeiKei2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyozeiKei3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyozeiKei4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyozeiKei5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyozeiKei6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyozeiToukiTyukan6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyozeiToukiTyukan4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyozeiToukiTyukan5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyozeiToukiTyukan3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyozeiNendo2Kin6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyozeiNendo2Kin4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyozeiNendo2Kin5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyozeiNendo2Kin3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyozeiNendo2Kin1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyozeiNendo1Kin6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyozeiNendo1Kin4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyozeiNendo1Kin5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyozeiNendo1Kin3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyozeiNendo1Kin1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShityosonKei1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShityosonKei2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShityosonKei3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShityosonKei4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShityosonKei5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShityosonKei6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShityosonKakutei2_6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShityosonKakutei1_6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShityosonTyukan6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShityosonTyukan4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShityosonTyukan5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShityosonTyukan3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShityosonNendo2_2Kin6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShityosonNendo2_2Kin4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShityosonNendo2_2Kin5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShityosonNendo2_2Kin3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShityosonNendo2_2Kin1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShityosonNendo2_1Kin4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShityosonNendo2_1Kin5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShityosonNendo2_1Kin6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShityosonNendo2_1Kin3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShityosonNendo2_1Kin1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShityosonNendo1_2Kin6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShityosonNendo1_2Kin4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShityosonNendo1_2Kin5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShityosonNendo1_2Kin3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShityosonNendo1_1Kin4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShityosonNendo1_1Kin5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShityosonNendo1_1Kin6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShityosonNendo1_1Kin3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDofukenKei1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDofukenKei2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDofukenKei3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDofukenKei4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDofukenKei5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDofukenKei6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDofukenKakutei2_, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDofukenKakutei1_6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDofukenTyukan6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDofukenTyukan4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDofukenTyukan5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDofukenTyukan3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDofukenNendo2_2Kin6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDofukenNendo2_2Kin4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDofukenNendo2_2Kin5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDofukenNendo2_2Kin3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDofukenNendo2_2Kin1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDofukenNendo2_1Kin4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDofukenNendo2_1Kin5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDofukenNendo2_1Kin6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDofukenNendo2_1Kin3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDofukenNendo2_1Kin1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDofukenNendo1_2Kin6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDofukenNendo1_2Kin4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDofukenNendo1_2Kin5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDofukenNendo1_2Kin3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDofukenNendo1_2Kin1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDofukenNendo1_1Kin4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDofukenNendo1_1Kin5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDofukenNendo1_1Kin6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDofukenNendo1_1Kin3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDofukenNendo1_1Kin1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHojinKei1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHojinKei2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHojinKei3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHojinKei4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHojinKei5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHojinKei6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHojinTyukan6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHojinTyukan3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHojinTyukan4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHojinTyukan5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHojinNendo2_2Kin6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHojinNendo2_2Kin4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHojinNendo2_2Kin5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHojinNendo2_2Kin3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHojinNendo2_2Kin1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHojinNendo2_1Kin4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHojinNendo2_1Kin5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHojinNendo2_1Kin6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHojinNendo2_1Kin3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHojinNendo2_1Kin1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHojinNendo1_2Kin6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHojinNendo1_2Kin4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHojinNendo1_2Kin5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHojinNendo1_2Kin1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHojinNendo1_1Kin4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHojinNendo1_1Kin5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHojinNendo1_1Kin6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHojinNendo1_1Kin3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHojinNendo1_1Kin1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gpbKoteiGuide, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbKoteiGuide.SuspendLayout()
        Me.JalnorexPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnAffirmation
        '
        Me.btnAffirmation.TabIndex = 2
        '
        'lblTitle
        '
        Me.lblTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Bold)
        Me.lblTitle.Location = New System.Drawing.Point(8, 8)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(360, 16)
        Me.lblTitle.TabIndex = 61
        Me.lblTitle.Text = "別表五(二)　租税公課の納付状況等に関する明細書"
        '
        'pnlHtsHojinSozeiKoka
        '
        Me.pnlHtsHojinSozeiKoka.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pnlHtsHojinSozeiKoka.AutoScroll = True
        Me.pnlHtsHojinSozeiKoka.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlHtsHojinSozeiKoka.Controls.Add(Me.txtHojinKakuteiToukiHasseiZeiKampu)
        Me.pnlHtsHojinSozeiKoka.Controls.Add(Me.txtHojinTyukan2)
        Me.pnlHtsHojinSozeiKoka.Controls.Add(Me.lblEn6)
        Me.pnlHtsHojinSozeiKoka.Controls.Add(Me.JalnorexLine15)
        Me.pnlHtsHojinSozeiKoka.Controls.Add(Me.JalnorexLine17)
        Me.pnlHtsHojinSozeiKoka.Controls.Add(Me.JalnorexLine76)
        Me.pnlHtsHojinSozeiKoka.Controls.Add(Me.txtHojinKakuteiKimatsuMinouZeiKampu)
        Me.pnlHtsHojinSozeiKoka.Controls.Add(Me.txtHojinKakutei6)
        Me.pnlHtsHojinSozeiKoka.Controls.Add(Me.txtJigyozei)
        Me.pnlHtsHojinSozeiKoka.Controls.Add(Me.txtHojinzeigakutou)
        Me.pnlHtsHojinSozeiKoka.Controls.Add(Me.txtHojinKakutei2)
        Me.pnlHtsHojinSozeiKoka.Controls.Add(Me.JalnorexLine64)
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
        InitializeComponentPart7()
        InitializeComponentPart8()
        InitializeComponentPart9()
        InitializeComponentPart10()
        InitializeComponentPart11()
        InitializeComponentPart12()
        InitializeComponentPart13()
        InitializeComponentPart14()
        InitializeComponentPart15()
        InitializeComponentPart16()
        InitializeComponentPart17()
        InitializeComponentPart18()
        InitializeComponentPart19()
        InitializeComponentPart20()
        InitializeComponentPart21()

    End Sub
    Friend WithEvents txtJigyozei As Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtHojinzeigakutou As Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtHojinKakutei2 As Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents JalnorexLine64 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine62 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine16 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine10 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine8 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine63 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine67 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents txtJigyozeiNendo2_2 As Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor3
    Friend WithEvents txtJigyozeiNendo2_1 As Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor3
    Friend WithEvents txtJigyozeiNendo1_2 As Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor3
    Friend WithEvents txtJigyozeiNendo1_1 As Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor3
    Friend WithEvents txtShityosonNendo2_2 As Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor3
    Friend WithEvents txtShityosonNendo2_1 As Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor3
    Friend WithEvents txtShityosonNendo1_2 As Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor3
    Friend WithEvents txtShityosonNendo1_1 As Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor3
    Friend WithEvents txtDofukenNendo2_2 As Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor3
    Friend WithEvents txtDofukenNendo2_1 As Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor3
    Friend WithEvents txtDofukenNendo1_2 As Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor3
    Friend WithEvents txtDofukenNendo1_1 As Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor3
    Friend WithEvents txtHojinNendo2_2 As Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor3
    Friend WithEvents txtHojinNendo2_1 As Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor3
    Friend WithEvents txtHojinNendo1_2 As Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor3
    Friend WithEvents txtHojinHojinNendo1_1 As Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor3
    Friend WithEvents lblSonotanomono2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents txtJigyozeiNendo2Kin2 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtJigyozeiNendo1Kin2 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtSonekiFusannyu As Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtSonekiSannyu As Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtJigyoChukanToukiHasseiZei As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtShichosonKakuteiToukiHasseiNoufuZei As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtShichosonKakuteiToukiHasseiKampuZei As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtShichosonChukanToukiHasseiZei As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtDofukenKakuteiToukiHasseiNoufuZei As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtDofukenKakuteiToukiHasseiKampuZei As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtDofukenChukanToukiHasseiZei As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblSonkinFusannyu As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblSonkinSannyu As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblJigyozeiKei As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblJigyozeiToukiTyukan As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblJigyozei As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine68 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine61 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents lblsunTitle As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents txtSpace4Kin6 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtSpace4Kin2 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtSpace4Kin1 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtSpace4Kin4 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtSpace4Kin5 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtSpace4Kin3 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtSpace3Kin6 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtSpace3Kin2 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtSpace3Kin1 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtSpace3Kin4 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtSpace3Kin5 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtSpace3Kin3 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKataizei6 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtRishizei2 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtRishizei1 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblKataizei As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblEntaizei As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents txtSpaceName4 As Jalnorex.Pap05.Framework.UI.JalnorexTextEditor
    Friend WithEvents txtSpaceName3 As Jalnorex.Pap05.Framework.UI.JalnorexTextEditor
    Friend WithEvents lblSpaceName4No As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblEntaiKin2_2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblEntaiKin2No As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblEntaiKin2_1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblEntaizeiNo As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblKasan As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents txtSpaceName2 As Jalnorex.Pap05.Framework.UI.JalnorexTextEditor
    Friend WithEvents lblKasanNo As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents txtSpaceName1 As Jalnorex.Pap05.Framework.UI.JalnorexTextEditor
    Friend WithEvents lblSpaceName2No As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblEntaiKin1_2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblSpaceName1No As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblEntaiKin1_1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblEntaiKin1No As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblRishizei As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblSonota As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents txtJigyozeiKei1 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtJigyozeiKei2 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtJigyozeiKei3 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtJigyozeiKei4 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtJigyozeiKei5 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtJigyozeiKei6 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtJigyozeiToukiTyukan6 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtJigyozeiToukiTyukan4 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtJigyozeiToukiTyukan5 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtJigyozeiNendo2Kin6 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtJigyozeiNendo2Kin4 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtJigyozeiNendo2Kin5 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtJigyozeiNendo2Kin3 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtJigyozeiNendo2Kin1 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtJigyozeiNendo1Kin6 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtJigyozeiNendo1Kin4 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtJigyozeiNendo1Kin5 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtJigyozeiNendo1Kin3 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtJigyozeiNendo1Kin1 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblRishizeiNo As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblJigyozeiToukiTyukanNo As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblJigyozeiNendo2No As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine66 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine65 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine69 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine122 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine124 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine125 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine126 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine127 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine133 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine134 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine135 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine137 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine141 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexPanel1 As Jalnorex.Pap05.Framework.UI.JalnorexPanel
    Friend WithEvents JalnorexLine121 As Jalnorex.Pap05.Framework.UI.JalnorexLine

End Class

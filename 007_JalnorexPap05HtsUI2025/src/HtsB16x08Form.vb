Partial Public Class frmHtsB16x08
    Inherits frmHtsTreePageBase

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblTitle = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.pnlHtsHojinDozokuRyuho = New Jalnorex.Pap05.Framework.UI.JalnorexPanel()
        Me.JalnorexLine9 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.txtRenketsuJigyoNendo5 = New Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor3()
        Me.txtJigyoNendo5 = New Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor3()
        Me.txtRenketsuJigyoNendo4 = New Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor3()
        Me.txtJigyoNendo4 = New Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor3()
        Me.txtRenketsuJigyoNendo3 = New Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor3()
        Me.txtJigyoNendo3 = New Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor3()
        Me.txtRenketsuJigyoNendo2 = New Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor3()
        Me.txtJigyoNendo2 = New Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor3()
        Me.txtRenketsuJigyoNendo1 = New Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor3()
        Me.txtJigyoNendo1 = New Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor3()
        Me.JalnorexLine2 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblTogetsuTukisu4 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine18 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine21 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblTokibunSonkinSannyuGendoKake = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblTokibunSonkinSannyuGendo4 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblTokibunSonkinSannyuGendo3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblTokibunSonkinSannyuGendo2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblTogetsuTukisu3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblZenkiShokyakuTuki1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblZenkiShokyakuGaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine14 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblSonkinSannyuGendoChokaGaku = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblSashihiki = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblYokuKiKurikoshiGaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblYokuKiKurikoshiGaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblTokiSonkinNinyoGaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblTokiSonkinNinyoGaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblZenkiKurikoshi1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblSonkinSannyuGendoChokaGaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblSonkinSannyuGendoChokaGaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblSonkinSannyuFusokuGak2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblSonkinSannyuFusokuGaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblTokibunSonkinKeiriGaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblTokibunSonkinSannyuGendo1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblTogetsuTukisu2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblTogetsuTukisu1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblShutokuKagakuGokei2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblShutokuKagakuGokei3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblShutokuKagakuGokei1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.txtZenkiShokyakuGaku6 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtZenkiShokyakuGaku5 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtZenkiShokyakuGaku4 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtZenkiShokyakuGaku3 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtZenkiShokyakuGaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtZenkiShokyakuGaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtZenkiShokyakuTuki6 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtZenkiShokyakuTuki5 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtZenkiShokyakuTuki4 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtZenkiShokyakuTuki3 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtZenkiShokyakuTuki2 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtZenkiShokyakuTuki1 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtYokuKiKurikoshiGaku6 = New Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor()
        Me.txtYokuKiKurikoshiGaku5 = New Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor()
        Me.txtYokuKiKurikoshiGaku4 = New Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor()
        Me.txtYokuKiKurikoshiGaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor()
        Me.txtYokuKiKurikoshiGaku3 = New Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor()
        Me.txtYokuKiKurikoshiGaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor()
        Me.txtTokiSonkinNinyoGaku6 = New Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor()
        Me.txtTokiSonkinNinyoGaku5 = New Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor()
        Me.txtTokiSonkinNinyoGaku4 = New Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor()
        Me.txtTokiSonkinNinyoGaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor()
        Me.txtTokiSonkinNinyoGaku3 = New Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor()
        Me.txtTokiSonkinNinyoGaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor()
        Me.txtZenkiKurikoshi6 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtZenkiKurikoshi5 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtZenkiKurikoshi4 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtZenkiKurikoshi3 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtZenkiKurikoshi2 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtZenkiKurikoshi1 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtSonkinSannyuGendoChokaGaku6 = New Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor()
        Me.txtSonkinSannyuGendoChokaGaku5 = New Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor()
        Me.txtSonkinSannyuGendoChokaGaku4 = New Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor()
        Me.txtSonkinSannyuGendoChokaGaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor()
        Me.txtSonkinSannyuGendoChokaGaku3 = New Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor()
        Me.txtSonkinSannyuGendoChokaGaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor()
        Me.txtSonkinSannyuFusokuGaku6 = New Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor()
        Me.txtSonkinSannyuFusokuGaku5 = New Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor()
        Me.txtSonkinSannyuFusokuGaku4 = New Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor()
        Me.txtSonkinSannyuFusokuGaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor()
        Me.txtSonkinSannyuFusokuGaku3 = New Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor()
        Me.txtSonkinSannyuFusokuGaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor()
        Me.txtTokibunSonkinKeiriGaku6 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtTokibunSonkinKeiriGaku5 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtTokibunSonkinKeiriGaku4 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtTokibunSonkinKeiriGaku3 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtTokibunSonkinKeiriGaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtTokibunSonkinKeiriGaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.lblEn4_1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblEn4_6 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblEn4_5 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblEn4_4 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblEn4_2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblEn4_3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.txtTokibunSonkinSannyuGendo6 = New Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor()
        Me.txtTokibunSonkinSannyuGendo5 = New Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor()
        Me.txtTokibunSonkinSannyuGendo4 = New Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor()
        Me.txtTokibunSonkinSannyuGendo2 = New Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor()
        Me.txtTokibunSonkinSannyuGendo3 = New Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor()
        Me.JalnorexLine17 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine16 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine5 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblEn2_2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblEn2_3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblEn2_4 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblEn2_5 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblEn2_6 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblTsuki3_6 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.txtTogetsuTukisu6 = New Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor()
        Me.lblTsuki3_5 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.txtTogetsuTukisu5 = New Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor()
        Me.lblTsuki3_4 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.txtTogetsuTukisu4 = New Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor()
        Me.lblTsuki3_2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.txtTogetsuTukisu2 = New Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor()
        Me.lblTsuki3_3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.txtTogetsuTukisu3 = New Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor()
        Me.lblTsuki3_1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.txtTokibunSonkinSannyuGendo1 = New Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor()
        Me.txtTogetsuTukisu1 = New Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor()
        Me.JalnorexLine15 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine13 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine11 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine10 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine7 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine6 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine4 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblJigyoRenketsuNendo2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblTokiBun = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine3 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.txtShutokuKagakuGokei6 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtShutokuKagakuGokei5 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtShutokuKagakuGokei4 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtShutokuKagakuGokei3 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtShutokuKagakuGokei2 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine1 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblJigyoRenketsuNendo1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.txtShutokuKagakuGokei1 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine12 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine22 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine19 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine8 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblEn2_1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblNo1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine20 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblPlate01 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblNo2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblNo10 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblNo9 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblNo8 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblNo7 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblNo6 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblNo5 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblNo4 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblNo3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.gpbKoteiGuide = New Jalnorex.Pap05.Framework.UI.JalnorexGroupBox()
        Me.lblKoteiGuide = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel()
        Me.pnlHasu = New Jalnorex.Pap05.Framework.UI.JalnorexPanel()
        Me.JalnorexLine24 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblHasu = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.cboHasu = New Jalnorex.Pap05.Framework.UI.JalnorexComboEditor()
        Me.lblhasu1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine23 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.pnlHtsHojinDozokuRyuho.SuspendLayout()
        CType(Me.txtZenkiShokyakuGaku6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtZenkiShokyakuGaku5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtZenkiShokyakuGaku4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtZenkiShokyakuGaku3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtZenkiShokyakuGaku2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtZenkiShokyakuGaku1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtZenkiShokyakuTuki6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtZenkiShokyakuTuki5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtZenkiShokyakuTuki4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtZenkiShokyakuTuki3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtZenkiShokyakuTuki2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtZenkiShokyakuTuki1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtYokuKiKurikoshiGaku6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtYokuKiKurikoshiGaku5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtYokuKiKurikoshiGaku4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtYokuKiKurikoshiGaku2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtYokuKiKurikoshiGaku3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtYokuKiKurikoshiGaku1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTokiSonkinNinyoGaku6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTokiSonkinNinyoGaku5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTokiSonkinNinyoGaku4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTokiSonkinNinyoGaku2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTokiSonkinNinyoGaku3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTokiSonkinNinyoGaku1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtZenkiKurikoshi6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtZenkiKurikoshi5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtZenkiKurikoshi4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtZenkiKurikoshi3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtZenkiKurikoshi2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtZenkiKurikoshi1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSonkinSannyuGendoChokaGaku6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSonkinSannyuGendoChokaGaku5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSonkinSannyuGendoChokaGaku4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSonkinSannyuGendoChokaGaku2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSonkinSannyuGendoChokaGaku3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSonkinSannyuGendoChokaGaku1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSonkinSannyuFusokuGaku6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSonkinSannyuFusokuGaku5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSonkinSannyuFusokuGaku4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSonkinSannyuFusokuGaku2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSonkinSannyuFusokuGaku3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSonkinSannyuFusokuGaku1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTokibunSonkinKeiriGaku6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTokibunSonkinKeiriGaku5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTokibunSonkinKeiriGaku4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTokibunSonkinKeiriGaku3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTokibunSonkinKeiriGaku2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTokibunSonkinKeiriGaku1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTokibunSonkinSannyuGendo6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTokibunSonkinSannyuGendo5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTokibunSonkinSannyuGendo4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTokibunSonkinSannyuGendo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTokibunSonkinSannyuGendo3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTogetsuTukisu6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTogetsuTukisu5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTogetsuTukisu4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTogetsuTukisu2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTogetsuTukisu3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTokibunSonkinSannyuGendo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTogetsuTukisu1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShutokuKagakuGokei6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShutokuKagakuGokei5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShutokuKagakuGokei4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShutokuKagakuGokei3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShutokuKagakuGokei2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShutokuKagakuGokei1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gpbKoteiGuide, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbKoteiGuide.SuspendLayout()
        Me.pnlHasu.SuspendLayout()
        CType(Me.cboHasu, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnAffirmation
        '
        Me.btnAffirmation.TabIndex = 77
        '
        'lblTitle
        '
        Me.lblTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Bold)
        Me.lblTitle.Location = New System.Drawing.Point(8, 8)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(390, 15)
        Me.lblTitle.TabIndex = 60
        Me.lblTitle.Text = "別表十六(八)　一括償却資産の損金算入に関する明細書"
        '
        'pnlHtsHojinDozokuRyuho
        '
        Me.pnlHtsHojinDozokuRyuho.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pnlHtsHojinDozokuRyuho.AutoScroll = True
        Me.pnlHtsHojinDozokuRyuho.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.JalnorexLine9)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.txtRenketsuJigyoNendo5)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.txtJigyoNendo5)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.txtRenketsuJigyoNendo4)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.txtJigyoNendo4)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.txtRenketsuJigyoNendo3)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.txtJigyoNendo3)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.txtRenketsuJigyoNendo2)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.txtJigyoNendo2)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.txtRenketsuJigyoNendo1)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.txtJigyoNendo1)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.JalnorexLine2)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.lblTogetsuTukisu4)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.JalnorexLine18)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.JalnorexLine21)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.lblTokibunSonkinSannyuGendoKake)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.lblTokibunSonkinSannyuGendo4)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.lblTokibunSonkinSannyuGendo3)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.lblTokibunSonkinSannyuGendo2)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.lblTogetsuTukisu3)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.lblZenkiShokyakuTuki1)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.lblZenkiShokyakuGaku1)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.JalnorexLine14)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.lblSonkinSannyuGendoChokaGaku)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.lblSashihiki)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.lblYokuKiKurikoshiGaku2)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.lblYokuKiKurikoshiGaku1)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.lblTokiSonkinNinyoGaku2)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.lblTokiSonkinNinyoGaku1)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.lblZenkiKurikoshi1)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.lblSonkinSannyuGendoChokaGaku2)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.lblSonkinSannyuGendoChokaGaku1)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.lblSonkinSannyuFusokuGak2)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.lblSonkinSannyuFusokuGaku1)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.lblTokibunSonkinKeiriGaku1)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.lblTokibunSonkinSannyuGendo1)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.lblTogetsuTukisu2)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.lblTogetsuTukisu1)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.lblShutokuKagakuGokei2)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.lblShutokuKagakuGokei3)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.lblShutokuKagakuGokei1)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.txtZenkiShokyakuGaku6)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.txtZenkiShokyakuGaku5)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.txtZenkiShokyakuGaku4)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.txtZenkiShokyakuGaku3)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.txtZenkiShokyakuGaku2)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.txtZenkiShokyakuGaku1)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.txtZenkiShokyakuTuki6)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.txtZenkiShokyakuTuki5)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.txtZenkiShokyakuTuki4)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.txtZenkiShokyakuTuki3)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.txtZenkiShokyakuTuki2)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.txtZenkiShokyakuTuki1)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.txtYokuKiKurikoshiGaku6)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.txtYokuKiKurikoshiGaku5)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.txtYokuKiKurikoshiGaku4)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.txtYokuKiKurikoshiGaku2)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.txtYokuKiKurikoshiGaku3)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.txtYokuKiKurikoshiGaku1)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.txtTokiSonkinNinyoGaku6)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.txtTokiSonkinNinyoGaku5)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.txtTokiSonkinNinyoGaku4)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.txtTokiSonkinNinyoGaku2)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.txtTokiSonkinNinyoGaku3)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.txtTokiSonkinNinyoGaku1)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.txtZenkiKurikoshi6)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.txtZenkiKurikoshi5)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.txtZenkiKurikoshi4)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.txtZenkiKurikoshi3)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.txtZenkiKurikoshi2)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.txtZenkiKurikoshi1)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.txtSonkinSannyuGendoChokaGaku6)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.txtSonkinSannyuGendoChokaGaku5)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.txtSonkinSannyuGendoChokaGaku4)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.txtSonkinSannyuGendoChokaGaku2)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.txtSonkinSannyuGendoChokaGaku3)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.txtSonkinSannyuGendoChokaGaku1)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.txtSonkinSannyuFusokuGaku6)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.txtSonkinSannyuFusokuGaku5)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.txtSonkinSannyuFusokuGaku4)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.txtSonkinSannyuFusokuGaku2)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.txtSonkinSannyuFusokuGaku3)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.txtSonkinSannyuFusokuGaku1)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.txtTokibunSonkinKeiriGaku6)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.txtTokibunSonkinKeiriGaku5)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.txtTokibunSonkinKeiriGaku4)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.txtTokibunSonkinKeiriGaku3)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.txtTokibunSonkinKeiriGaku2)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.txtTokibunSonkinKeiriGaku1)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.lblEn4_1)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.lblEn4_6)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.lblEn4_5)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.lblEn4_4)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.lblEn4_2)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.lblEn4_3)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.txtTokibunSonkinSannyuGendo6)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.txtTokibunSonkinSannyuGendo5)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.txtTokibunSonkinSannyuGendo4)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.txtTokibunSonkinSannyuGendo2)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.txtTokibunSonkinSannyuGendo3)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.JalnorexLine17)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.JalnorexLine16)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.JalnorexLine5)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.lblEn2_2)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.lblEn2_3)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.lblEn2_4)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.lblEn2_5)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.lblEn2_6)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.lblTsuki3_6)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.txtTogetsuTukisu6)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.lblTsuki3_5)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.txtTogetsuTukisu5)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.lblTsuki3_4)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.txtTogetsuTukisu4)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.lblTsuki3_2)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.txtTogetsuTukisu2)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.lblTsuki3_3)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.txtTogetsuTukisu3)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.lblTsuki3_1)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.txtTokibunSonkinSannyuGendo1)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.txtTogetsuTukisu1)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.JalnorexLine15)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.JalnorexLine13)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.JalnorexLine11)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.JalnorexLine10)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.JalnorexLine7)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.JalnorexLine6)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.JalnorexLine4)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.lblJigyoRenketsuNendo2)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.lblTokiBun)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.JalnorexLine3)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.txtShutokuKagakuGokei6)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.txtShutokuKagakuGokei5)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.txtShutokuKagakuGokei4)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.txtShutokuKagakuGokei3)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.txtShutokuKagakuGokei2)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.JalnorexLine1)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.lblJigyoRenketsuNendo1)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.txtShutokuKagakuGokei1)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.JalnorexLine12)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.JalnorexLine22)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.JalnorexLine19)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.JalnorexLine8)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.lblEn2_1)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.lblNo1)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.JalnorexLine20)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.lblPlate01)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.lblNo2)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.lblNo10)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.lblNo9)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.lblNo8)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.lblNo7)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.lblNo6)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.lblNo5)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.lblNo4)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.lblNo3)
        Me.pnlHtsHojinDozokuRyuho.Location = New System.Drawing.Point(4, 64)
        Me.pnlHtsHojinDozokuRyuho.Name = "pnlHtsHojinDozokuRyuho"
        Me.pnlHtsHojinDozokuRyuho.Size = New System.Drawing.Size(845, 442)
        Me.pnlHtsHojinDozokuRyuho.TabIndex = 1
        '
        'JalnorexLine9
        '
        Me.JalnorexLine9.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine9.Location = New System.Drawing.Point(145, 0)
        Me.JalnorexLine9.Name = "JalnorexLine9"
        Me.JalnorexLine9.Size = New System.Drawing.Size(1, 728)
        Me.JalnorexLine9.TabIndex = 83
        Me.JalnorexLine9.TabStop = False
        '
        'txtRenketsuJigyoNendo5
        '
        Me.txtRenketsuJigyoNendo5.ButtonWidth = 10
        Me.txtRenketsuJigyoNendo5.Day = 0
        Me.txtRenketsuJigyoNendo5.DefaultValue = New Date(CType(0, Long))
        Me.txtRenketsuJigyoNendo5.Era = "令和"
        Me.txtRenketsuJigyoNendo5.EraNumber = 5
        Me.txtRenketsuJigyoNendo5.EraRangeDate = New Date(CType(0, Long))
        Me.txtRenketsuJigyoNendo5.EraSetting = True
        Me.txtRenketsuJigyoNendo5.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.5!)
        Me.txtRenketsuJigyoNendo5.Location = New System.Drawing.Point(608, 43)
        Me.txtRenketsuJigyoNendo5.Month = 0
        Me.txtRenketsuJigyoNendo5.Name = "txtRenketsuJigyoNendo5"
        Me.txtRenketsuJigyoNendo5.Size = New System.Drawing.Size(104, 20)
        Me.txtRenketsuJigyoNendo5.TabIndex = 54
        Me.txtRenketsuJigyoNendo5.Value = New Date(CType(0, Long))
        Me.txtRenketsuJigyoNendo5.Year = 0
        '
        'txtJigyoNendo5
        '
        Me.txtJigyoNendo5.ButtonWidth = 10
        Me.txtJigyoNendo5.Day = 0
        Me.txtJigyoNendo5.DefaultValue = New Date(CType(0, Long))
        Me.txtJigyoNendo5.Era = "令和"
        Me.txtJigyoNendo5.EraNumber = 5
        Me.txtJigyoNendo5.EraRangeDate = New Date(CType(0, Long))
        Me.txtJigyoNendo5.EraSetting = True
        Me.txtJigyoNendo5.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.5!)
        Me.txtJigyoNendo5.Location = New System.Drawing.Point(608, 19)
        Me.txtJigyoNendo5.Month = 0
        Me.txtJigyoNendo5.Name = "txtJigyoNendo5"
        Me.txtJigyoNendo5.Size = New System.Drawing.Size(104, 20)
        Me.txtJigyoNendo5.TabIndex = 53
        Me.txtJigyoNendo5.Value = New Date(CType(0, Long))
        Me.txtJigyoNendo5.Year = 0
        '
        'txtRenketsuJigyoNendo4
        '
        Me.txtRenketsuJigyoNendo4.ButtonWidth = 10
        Me.txtRenketsuJigyoNendo4.Day = 0
        Me.txtRenketsuJigyoNendo4.DefaultValue = New Date(CType(0, Long))
        Me.txtRenketsuJigyoNendo4.Era = "令和"
        Me.txtRenketsuJigyoNendo4.EraNumber = 5
        Me.txtRenketsuJigyoNendo4.EraRangeDate = New Date(CType(0, Long))
        Me.txtRenketsuJigyoNendo4.EraSetting = True
        Me.txtRenketsuJigyoNendo4.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.5!)
        Me.txtRenketsuJigyoNendo4.Location = New System.Drawing.Point(497, 43)
        Me.txtRenketsuJigyoNendo4.Month = 0
        Me.txtRenketsuJigyoNendo4.Name = "txtRenketsuJigyoNendo4"
        Me.txtRenketsuJigyoNendo4.Size = New System.Drawing.Size(104, 20)
        Me.txtRenketsuJigyoNendo4.TabIndex = 41
        Me.txtRenketsuJigyoNendo4.Value = New Date(CType(0, Long))
        Me.txtRenketsuJigyoNendo4.Year = 0
        '
        'txtJigyoNendo4
        '
        Me.txtJigyoNendo4.ButtonWidth = 10
        Me.txtJigyoNendo4.Day = 0
        Me.txtJigyoNendo4.DefaultValue = New Date(CType(0, Long))
        Me.txtJigyoNendo4.Era = "令和"
        Me.txtJigyoNendo4.EraNumber = 5
        Me.txtJigyoNendo4.EraRangeDate = New Date(CType(0, Long))
        Me.txtJigyoNendo4.EraSetting = True
        Me.txtJigyoNendo4.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.5!)
        Me.txtJigyoNendo4.Location = New System.Drawing.Point(497, 19)
        Me.txtJigyoNendo4.Month = 0
        Me.txtJigyoNendo4.Name = "txtJigyoNendo4"
        Me.txtJigyoNendo4.Size = New System.Drawing.Size(104, 20)
        Me.txtJigyoNendo4.TabIndex = 40
        Me.txtJigyoNendo4.Value = New Date(CType(0, Long))
        Me.txtJigyoNendo4.Year = 0
        '
        'txtRenketsuJigyoNendo3
        '
        Me.txtRenketsuJigyoNendo3.ButtonWidth = 10
        Me.txtRenketsuJigyoNendo3.Day = 0
        Me.txtRenketsuJigyoNendo3.DefaultValue = New Date(CType(0, Long))
        Me.txtRenketsuJigyoNendo3.Era = "令和"
        Me.txtRenketsuJigyoNendo3.EraNumber = 5
        Me.txtRenketsuJigyoNendo3.EraRangeDate = New Date(CType(0, Long))
        Me.txtRenketsuJigyoNendo3.EraSetting = True
        Me.txtRenketsuJigyoNendo3.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.5!)
        Me.txtRenketsuJigyoNendo3.Location = New System.Drawing.Point(386, 43)
        Me.txtRenketsuJigyoNendo3.Month = 0
        Me.txtRenketsuJigyoNendo3.Name = "txtRenketsuJigyoNendo3"
        Me.txtRenketsuJigyoNendo3.Size = New System.Drawing.Size(104, 20)
        Me.txtRenketsuJigyoNendo3.TabIndex = 28
        Me.txtRenketsuJigyoNendo3.Value = New Date(CType(0, Long))
        Me.txtRenketsuJigyoNendo3.Year = 0
        '
        'txtJigyoNendo3
        '
        Me.txtJigyoNendo3.ButtonWidth = 10
        Me.txtJigyoNendo3.Day = 0
        Me.txtJigyoNendo3.DefaultValue = New Date(CType(0, Long))
        Me.txtJigyoNendo3.Era = "令和"
        Me.txtJigyoNendo3.EraNumber = 5
        Me.txtJigyoNendo3.EraRangeDate = New Date(CType(0, Long))
        Me.txtJigyoNendo3.EraSetting = True
        Me.txtJigyoNendo3.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.5!)
        Me.txtJigyoNendo3.Location = New System.Drawing.Point(386, 19)
        Me.txtJigyoNendo3.Month = 0
        Me.txtJigyoNendo3.Name = "txtJigyoNendo3"
        Me.txtJigyoNendo3.Size = New System.Drawing.Size(104, 20)
        Me.txtJigyoNendo3.TabIndex = 27
        Me.txtJigyoNendo3.Value = New Date(CType(0, Long))
        Me.txtJigyoNendo3.Year = 0
        '
        'txtRenketsuJigyoNendo2
        '
        Me.txtRenketsuJigyoNendo2.ButtonWidth = 10
        Me.txtRenketsuJigyoNendo2.Day = 0
        Me.txtRenketsuJigyoNendo2.DefaultValue = New Date(CType(0, Long))
        Me.txtRenketsuJigyoNendo2.Era = "令和"
        Me.txtRenketsuJigyoNendo2.EraNumber = 5
        Me.txtRenketsuJigyoNendo2.EraRangeDate = New Date(CType(0, Long))
        Me.txtRenketsuJigyoNendo2.EraSetting = True
        Me.txtRenketsuJigyoNendo2.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.5!)
        Me.txtRenketsuJigyoNendo2.Location = New System.Drawing.Point(275, 43)
        Me.txtRenketsuJigyoNendo2.Month = 0
        Me.txtRenketsuJigyoNendo2.Name = "txtRenketsuJigyoNendo2"
        Me.txtRenketsuJigyoNendo2.Size = New System.Drawing.Size(104, 20)
        Me.txtRenketsuJigyoNendo2.TabIndex = 15
        Me.txtRenketsuJigyoNendo2.Value = New Date(CType(0, Long))
        Me.txtRenketsuJigyoNendo2.Year = 0
        '
        'txtJigyoNendo2
        '
        Me.txtJigyoNendo2.ButtonWidth = 10
        Me.txtJigyoNendo2.Day = 0
        Me.txtJigyoNendo2.DefaultValue = New Date(CType(0, Long))
        Me.txtJigyoNendo2.Era = "令和"
        Me.txtJigyoNendo2.EraNumber = 5
        Me.txtJigyoNendo2.EraRangeDate = New Date(CType(0, Long))
        Me.txtJigyoNendo2.EraSetting = True
        Me.txtJigyoNendo2.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.5!)
        Me.txtJigyoNendo2.Location = New System.Drawing.Point(275, 19)
        Me.txtJigyoNendo2.Month = 0
        Me.txtJigyoNendo2.Name = "txtJigyoNendo2"
        Me.txtJigyoNendo2.Size = New System.Drawing.Size(104, 20)
        Me.txtJigyoNendo2.TabIndex = 14
        Me.txtJigyoNendo2.Value = New Date(CType(0, Long))
        Me.txtJigyoNendo2.Year = 0
        '
        'txtRenketsuJigyoNendo1
        '
        Me.txtRenketsuJigyoNendo1.ButtonWidth = 10
        Me.txtRenketsuJigyoNendo1.Day = 0
        Me.txtRenketsuJigyoNendo1.DefaultValue = New Date(CType(0, Long))
        Me.txtRenketsuJigyoNendo1.Era = "令和"
        Me.txtRenketsuJigyoNendo1.EraNumber = 5
        Me.txtRenketsuJigyoNendo1.EraRangeDate = New Date(CType(0, Long))
        Me.txtRenketsuJigyoNendo1.EraSetting = True
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
        Me.InitializeComponentPart6()
        Me.InitializeComponentPart7()
        Me.InitializeComponentPart8()
    End Sub

End Class

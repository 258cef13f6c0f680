Imports Jalnorex.Pap05.Framework.UI
Imports GrapeCity.Win.BaseGrid
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinTabControl
Imports System.ComponentModel

Partial Public Class frmHtsB06x01_2
    Inherits frmHtsTreePageBase

#Region "InitializeComponent"

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance140 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance144 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance107 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance110 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance141 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance106 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance109 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance65 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.grpKoteiGuide = New Jalnorex.Pap05.Framework.UI.JalnorexGroupBox()
        Me.lblKoteiGuide = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel()
        Me.lblFrmTitle = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine1 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblWaribikisai_No = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblOther_No = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblTotal_No = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblShintakuShueki_No = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblReikiHaito_No = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.txtKoshasaiYochokinKazeiShotokuZei1 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine42 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblShunyuKingaku_Yen = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lbllblShotokuZeigaku_Yen = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKojoShotokuZeigaku_Yen1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKoshasaiYochokin_No = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine41 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine37 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine36 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblKoshasaiYochokin_1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblShintakuShueki_1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblShintakuShueki_2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblShintakuShueki_ShunyuUchi = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblShintakuShueki_KazeiShotokuUchi = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblShintakuShueki_KojoShotokuUchi = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine33 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine30 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine28 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblWaribikisai = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblOther = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine26 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblTotal = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.txtKoshasaiYochokinShunyuKin1 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtShintakuShuekiShunyuUchi1 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtShintakuShuekiKazeiShotokuUchi1 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtShintakuShuekiKojoShotokuUchi1 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtKoshasaiYochokinKojoShotokuZei1 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtReikiHaitoShunyu1 = New Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor()
        Me.txtReikiHaitoKazeiShotoku1 = New Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor()
        Me.txtReikiHaitoKojoShotoku1 = New Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor()
        Me.txtShintakuShuekiShunyu1 = New Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor()
        Me.txtShintakuShuekiKazeiShotoku1 = New Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor()
        Me.txtShintakuShuekiKojoShotoku1 = New Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor()
        Me.txtWaribikisaiShunyu1 = New Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor()
        Me.txtWaribikisaiKazeiShotoku1 = New Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor()
        Me.txtWaribikisaiKojoShotoku1 = New Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor()
        Me.txtOtherShunyu1 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtOtherKazeiShotoku1 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtOtherKojoShotoku1 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtShunyuTotal1 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtKazeiShotokuTotal1 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtKojoShotokuTotal1 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.lblKbn_From = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblShunyuKingaku_From = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblShotokuZeigaku1_From = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKojoShotokuZeigaku1_From = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblShotokuZeigaku2_From = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblShunyuKingaku_No = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lbllblShotokuZeigaku_No = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKojoShotokuZeigaku2_From = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKoshasaiYochokin_3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblReikiHaito_1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblReikiHaito_2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKoshasaiYochokin_2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine32 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine44 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblKojoShotokuZeigaku_No = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine13 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine21 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.pnlFukaShihon = New Jalnorex.Pap05.Framework.UI.JalnorexPanel()
        Me.lblReikiHaito_4 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblReikiHaito_3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKoshasaiYochokin_4 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblShintakuShueki_3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.txtKojoShotokuTotal1Uchi = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.lblKojoShotokuTotal1Uchi = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine29 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine92 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.pnlShotokuKojo = New Jalnorex.Pap05.Framework.UI.JalnorexPanel()
        Me.lblShotokuzeiKeisan1_3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine72 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine73 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine61 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.dgdKanbenHo1 = New GrapeCity.Win.ElTabelle.WorkBook()
        Me.shtKanbenHo1 = New Jalnorex.Pap05.Framework.UI.JalnorexSheetEx()
        Me.lblShoyuKikan1_1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine83 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine86 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.dgdSonota1 = New GrapeCity.Win.ElTabelle.WorkBook()
        Me.shtSonota1 = New Jalnorex.Pap05.Framework.UI.JalnorexSheetEx()
        Me.JalnorexLine85 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine84 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine79 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine78 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine77 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.txtOtherMeisaiShunyuTotal1 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtOtherShotokuTotal1 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.lblSonotaKei1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine81 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine82 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblSonotaKojoShotokuNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblSonotaShunyuKingakuNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine76 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine75 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblSonotaKojoShotoku1_2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblSanko1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblSonotaKojoShotoku1_1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblSonotaShunyuKingaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblShiharaiYMD1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblShiharaishaShozaichi1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblShiharaishaName1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine74 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblSonotaShotokuMeisai1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine87 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine60 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine65 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblKanbenKeisanKishu1_3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine71 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblKanbenKeisanKimatsu1_3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKanbenInyoKbn1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine69 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine66 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblKanbenKojoShotoku1_2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKanbenKeisanKishu1_2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKanbenKeisanKishu1_1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKanbenKojoShotokuNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblShoyuGamponWariaiNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lbl2MatahaNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKanbenKeisanKishuNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKanbenKeisanKimatsuNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKanbenShotokuNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKanbenShunyuNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine62 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine67 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine68 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine63 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine64 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lbl2Mataha1_3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lbl2Mataha1_5 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblShoyuGamponWariai1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKanbenKojoShotoku1_3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKanbenKojoShotoku1_1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lbl2Mataha1_4 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lin2Mataha1 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lbl2Mataha1_2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lbl2Mataha1_1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKanbenKeisanKimatsu1_2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKanbenShotoku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKanbenShunyu1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKanbenMeigara1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKanbenho1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKanbenKeisanKimatsu1_1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKobetsuKojoShotoku1_2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKobetsuInyoKbn1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine57 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine50 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine88 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.dgdKobetsuHo1 = New GrapeCity.Win.ElTabelle.WorkBook()
        Me.shtKobetsuHo1 = New Jalnorex.Pap05.Framework.UI.JalnorexSheetEx()
        Me.JalnorexLine59 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblKobetsuKojoShotokuNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblShoyuKikanWariaiNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblShoyuKikanNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKisoKikanNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKobetsuShotokuNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKobetsuShunyuNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine51 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine52 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine53 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine54 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine55 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine56 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblKobetsuKojoShotoku1_3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKobetsuKojoShotoku1_1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKobetsuShotoku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKobetsuShunyu1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKobetsuMeigara1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKobetsuHo1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine49 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblShotokuzeiKeisan1_1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblShotokuzeiKeisan1_2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblShoyuKikanWariai1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKisoKikan1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblShoyuKikan1_3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblShoyuKikan1_2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine2 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        CType(Me.grpKoteiGuide, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpKoteiGuide.SuspendLayout()
        CType(Me.txtKoshasaiYochokinKazeiShotokuZei1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKoshasaiYochokinShunyuKin1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShintakuShuekiShunyuUchi1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShintakuShuekiKazeiShotokuUchi1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShintakuShuekiKojoShotokuUchi1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKoshasaiYochokinKojoShotokuZei1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtReikiHaitoShunyu1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtReikiHaitoKazeiShotoku1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtReikiHaitoKojoShotoku1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShintakuShuekiShunyu1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShintakuShuekiKazeiShotoku1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShintakuShuekiKojoShotoku1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtWaribikisaiShunyu1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtWaribikisaiKazeiShotoku1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtWaribikisaiKojoShotoku1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOtherShunyu1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOtherKazeiShotoku1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOtherKojoShotoku1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShunyuTotal1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiShotokuTotal1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKojoShotokuTotal1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlFukaShihon.SuspendLayout()
        CType(Me.txtKojoShotokuTotal1Uchi, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlShotokuKojo.SuspendLayout()
        Me.dgdKanbenHo1.SuspendLayout()
        CType(Me.shtKanbenHo1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.dgdSonota1.SuspendLayout()
        CType(Me.shtSonota1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOtherMeisaiShunyuTotal1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOtherShotokuTotal1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.dgdKobetsuHo1.SuspendLayout()
        CType(Me.shtKobetsuHo1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnAffirmation
        '
        Me.btnAffirmation.TabIndex = 1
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
        Me.grpKoteiGuide.Size = New System.Drawing.Size(724, 74)
        Me.grpKoteiGuide.TabIndex = 973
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
        Me.lblKoteiGuide.Size = New System.Drawing.Size(724, 74)
        Me.lblKoteiGuide.TabIndex = 128
        Me.lblKoteiGuide.TabStop = False
        Me.lblKoteiGuide.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblFrmTitle
        '
        Me.lblFrmTitle.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblFrmTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFrmTitle.Location = New System.Drawing.Point(8, 8)
        Me.lblFrmTitle.Name = "lblFrmTitle"
        Me.lblFrmTitle.Size = New System.Drawing.Size(316, 21)
        Me.lblFrmTitle.TabIndex = 974
        Me.lblFrmTitle.Text = "別表六(一)　所得税額の控除に関する明細書"
        '
        'JalnorexLine1
        '
        Me.JalnorexLine1.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine1.LineWidth = 2
        Me.JalnorexLine1.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine1.Name = "JalnorexLine1"
        Me.JalnorexLine1.Size = New System.Drawing.Size(826, 2)
        Me.JalnorexLine1.TabIndex = 1176
        Me.JalnorexLine1.TabStop = False
        '
        'lblWaribikisai_No
        '
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblWaribikisai_No.Appearance = Appearance2
        Me.lblWaribikisai_No.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblWaribikisai_No.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblWaribikisai_No.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblWaribikisai_No.Location = New System.Drawing.Point(321, 239)
        Me.lblWaribikisai_No.Name = "lblWaribikisai_No"
        Me.lblWaribikisai_No.Size = New System.Drawing.Size(12, 58)
        Me.lblWaribikisai_No.TabIndex = 2882
        Me.lblWaribikisai_No.Text = "4"
        '
        'lblOther_No
        '
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblOther_No.Appearance = Appearance3
        Me.lblOther_No.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblOther_No.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblOther_No.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblOther_No.Location = New System.Drawing.Point(321, 300)
        Me.lblOther_No.Name = "lblOther_No"
        Me.lblOther_No.Size = New System.Drawing.Size(12, 58)
        Me.lblOther_No.TabIndex = 2882
        Me.lblOther_No.Text = "5"
        '
        'lblTotal_No
        '
        Appearance7.TextVAlignAsString = "Middle"
        Me.lblTotal_No.Appearance = Appearance7
        Me.lblTotal_No.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblTotal_No.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblTotal_No.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTotal_No.Location = New System.Drawing.Point(321, 360)
        Me.lblTotal_No.Name = "lblTotal_No"
        Me.lblTotal_No.Size = New System.Drawing.Size(12, 58)
        Me.lblTotal_No.TabIndex = 2882
        Me.lblTotal_No.Text = "6"
        '
        'lblShintakuShueki_No
        '
        Appearance4.TextVAlignAsString = "Middle"
        Me.lblShintakuShueki_No.Appearance = Appearance4
        Me.lblShintakuShueki_No.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblShintakuShueki_No.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblShintakuShueki_No.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShintakuShueki_No.Location = New System.Drawing.Point(321, 178)
        Me.lblShintakuShueki_No.Name = "lblShintakuShueki_No"
        Me.lblShintakuShueki_No.Size = New System.Drawing.Size(12, 58)
        Me.lblShintakuShueki_No.TabIndex = 2848
        Me.lblShintakuShueki_No.Text = "3"
        '
        'lblReikiHaito_No
        '
        Appearance5.TextVAlignAsString = "Middle"
        Me.lblReikiHaito_No.Appearance = Appearance5
        Me.lblReikiHaito_No.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblReikiHaito_No.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblReikiHaito_No.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblReikiHaito_No.Location = New System.Drawing.Point(321, 116)
        Me.lblReikiHaito_No.Name = "lblReikiHaito_No"
        Me.lblReikiHaito_No.Size = New System.Drawing.Size(12, 60)
        Me.lblReikiHaito_No.TabIndex = 2849
        Me.lblReikiHaito_No.Text = "2"
        '
        'txtKoshasaiYochokinKazeiShotokuZei1
        '
        Me.txtKoshasaiYochokinKazeiShotokuZei1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKoshasaiYochokinKazeiShotokuZei1.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtKoshasaiYochokinKazeiShotokuZei1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKoshasaiYochokinKazeiShotokuZei1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtKoshasaiYochokinKazeiShotokuZei1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKoshasaiYochokinKazeiShotokuZei1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKoshasaiYochokinKazeiShotokuZei1.Location = New System.Drawing.Point(522, 76)
        Me.txtKoshasaiYochokinKazeiShotokuZei1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKoshasaiYochokinKazeiShotokuZei1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKoshasaiYochokinKazeiShotokuZei1.Name = "txtKoshasaiYochokinKazeiShotokuZei1"
        Me.txtKoshasaiYochokinKazeiShotokuZei1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKoshasaiYochokinKazeiShotokuZei1.Size = New System.Drawing.Size(126, 18)
        Me.txtKoshasaiYochokinKazeiShotokuZei1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtKoshasaiYochokinKazeiShotokuZei1.TabIndex = 1
        Me.txtKoshasaiYochokinKazeiShotokuZei1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKoshasaiYochokinKazeiShotokuZei1.Value = Nothing
        '
        'JalnorexLine42
        '
        Me.JalnorexLine42.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Virtical
        Me.JalnorexLine42.Location = New System.Drawing.Point(501, 2)
        Me.JalnorexLine42.Name = "JalnorexLine42"
        Me.JalnorexLine42.Size = New System.Drawing.Size(1, 418)
        Me.JalnorexLine42.TabIndex = 2853
        Me.JalnorexLine42.TabStop = False
        '
        'lblShunyuKingaku_Yen
        '
        Appearance140.TextHAlignAsString = "Center"
        Appearance140.TextVAlignAsString = "Middle"
        Me.lblShunyuKingaku_Yen.Appearance = Appearance140
        Me.lblShunyuKingaku_Yen.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShunyuKingaku_Yen.Location = New System.Drawing.Point(486, 58)
        Me.lblShunyuKingaku_Yen.Name = "lblShunyuKingaku_Yen"
        Me.lblShunyuKingaku_Yen.Size = New System.Drawing.Size(13, 13)
        Me.lblShunyuKingaku_Yen.TabIndex = 2858
        Me.lblShunyuKingaku_Yen.Text = "円"
        '
        'lbllblShotokuZeigaku_Yen
        '
        Appearance144.TextHAlignAsString = "Center"
        Appearance144.TextVAlignAsString = "Middle"
        Me.lbllblShotokuZeigaku_Yen.Appearance = Appearance144
        Me.lbllblShotokuZeigaku_Yen.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbllblShotokuZeigaku_Yen.Location = New System.Drawing.Point(647, 58)
        Me.lbllblShotokuZeigaku_Yen.Name = "lbllblShotokuZeigaku_Yen"
        Me.lbllblShotokuZeigaku_Yen.Size = New System.Drawing.Size(13, 13)
        Me.lbllblShotokuZeigaku_Yen.TabIndex = 2859
        Me.lbllblShotokuZeigaku_Yen.Text = "円"
        '
        'lblKojoShotokuZeigaku_Yen1
        '
        Appearance107.TextHAlignAsString = "Center"
        Appearance107.TextVAlignAsString = "Middle"
        Me.lblKojoShotokuZeigaku_Yen1.Appearance = Appearance107
        Me.lblKojoShotokuZeigaku_Yen1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKojoShotokuZeigaku_Yen1.Location = New System.Drawing.Point(810, 58)
        Me.lblKojoShotokuZeigaku_Yen1.Name = "lblKojoShotokuZeigaku_Yen1"
        Me.lblKojoShotokuZeigaku_Yen1.Size = New System.Drawing.Size(13, 13)
        Me.lblKojoShotokuZeigaku_Yen1.TabIndex = 2860
        Me.lblKojoShotokuZeigaku_Yen1.Text = "円"
        '
        'lblKoshasaiYochokin_No
        '
        Appearance110.TextVAlignAsString = "Middle"
        Me.lblKoshasaiYochokin_No.Appearance = Appearance110
        Me.lblKoshasaiYochokin_No.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKoshasaiYochokin_No.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKoshasaiYochokin_No.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoshasaiYochokin_No.Location = New System.Drawing.Point(321, 56)
        Me.lblKoshasaiYochokin_No.Name = "lblKoshasaiYochokin_No"
        Me.lblKoshasaiYochokin_No.Size = New System.Drawing.Size(12, 58)
        Me.lblKoshasaiYochokin_No.TabIndex = 2861
        Me.lblKoshasaiYochokin_No.Text = "1"
        '
        'JalnorexLine41
        '
        Me.JalnorexLine41.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine41.Location = New System.Drawing.Point(2, 115)
        Me.JalnorexLine41.Name = "JalnorexLine41"
        Me.JalnorexLine41.Size = New System.Drawing.Size(825, 1)
        Me.JalnorexLine41.TabIndex = 2845
        Me.JalnorexLine41.TabStop = False
        '
        'JalnorexLine37
        '
        Me.JalnorexLine37.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine37.Location = New System.Drawing.Point(2, 176)
        Me.JalnorexLine37.Name = "JalnorexLine37"
        Me.JalnorexLine37.Size = New System.Drawing.Size(825, 1)
        Me.JalnorexLine37.TabIndex = 2870
        Me.JalnorexLine37.TabStop = False
        '
        'JalnorexLine36
        '
        Me.JalnorexLine36.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Virtical
        Me.JalnorexLine36.Location = New System.Drawing.Point(318, 54)
        Me.JalnorexLine36.Name = "JalnorexLine36"
        Me.JalnorexLine36.Size = New System.Drawing.Size(1, 366)
        Me.JalnorexLine36.TabIndex = 2871
        Me.JalnorexLine36.TabStop = False
        '
        'lblKoshasaiYochokin_1
        '
        Appearance8.TextVAlignAsString = "Middle"
        Me.lblKoshasaiYochokin_1.Appearance = Appearance8
        Me.lblKoshasaiYochokin_1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKoshasaiYochokin_1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKoshasaiYochokin_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoshasaiYochokin_1.JustifyFull = True
        Me.lblKoshasaiYochokin_1.Location = New System.Drawing.Point(6, 57)
        Me.lblKoshasaiYochokin_1.Name = "lblKoshasaiYochokin_1"
        Me.lblKoshasaiYochokin_1.Size = New System.Drawing.Size(310, 13)
        Me.lblKoshasaiYochokin_1.TabIndex = 2872
        Me.lblKoshasaiYochokin_1.Text = "公社債及び預貯金の利子、合同運用信託、公社債"
        '
        'lblShintakuShueki_1
        '
        Appearance141.TextVAlignAsString = "Middle"
        Me.lblShintakuShueki_1.Appearance = Appearance141
        Me.lblShintakuShueki_1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblShintakuShueki_1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblShintakuShueki_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShintakuShueki_1.JustifyFull = True
        Me.lblShintakuShueki_1.Location = New System.Drawing.Point(6, 180)
        Me.lblShintakuShueki_1.Name = "lblShintakuShueki_1"
        Me.lblShintakuShueki_1.Size = New System.Drawing.Size(310, 20)
        Me.lblShintakuShueki_1.TabIndex = 2873
        Me.lblShintakuShueki_1.Text = "集団投資信託（合同運用信託、公社債投資信託及び"
        '
        'lblShintakuShueki_2
        '
        Appearance6.TextVAlignAsString = "Middle"
        Me.lblShintakuShueki_2.Appearance = Appearance6
        Me.lblShintakuShueki_2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblShintakuShueki_2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblShintakuShueki_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShintakuShueki_2.JustifyFull = True
        Me.lblShintakuShueki_2.Location = New System.Drawing.Point(6, 197)
        Me.lblShintakuShueki_2.Name = "lblShintakuShueki_2"
        Me.lblShintakuShueki_2.Size = New System.Drawing.Size(310, 20)
        Me.lblShintakuShueki_2.TabIndex = 2874
        Me.lblShintakuShueki_2.Text = "公社債等運用投資信託（特定公社債等運用投資信託を"
        '
        'lblShintakuShueki_ShunyuUchi
        '
        Appearance106.TextVAlignAsString = "Middle"
        Me.lblShintakuShueki_ShunyuUchi.Appearance = Appearance106
        Me.lblShintakuShueki_ShunyuUchi.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblShintakuShueki_ShunyuUchi.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblShintakuShueki_ShunyuUchi.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShintakuShueki_ShunyuUchi.Location = New System.Drawing.Point(334, 179)
        Me.lblShintakuShueki_ShunyuUchi.Name = "lblShintakuShueki_ShunyuUchi"
        Me.lblShintakuShueki_ShunyuUchi.Size = New System.Drawing.Size(17, 15)
        Me.lblShintakuShueki_ShunyuUchi.TabIndex = 2876
        Me.lblShintakuShueki_ShunyuUchi.Text = "内"
        '
        'lblShintakuShueki_KazeiShotokuUchi
        '
        Appearance25.TextVAlignAsString = "Middle"
        Me.lblShintakuShueki_KazeiShotokuUchi.Appearance = Appearance25
        Me.lblShintakuShueki_KazeiShotokuUchi.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblShintakuShueki_KazeiShotokuUchi.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblShintakuShueki_KazeiShotokuUchi.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShintakuShueki_KazeiShotokuUchi.Location = New System.Drawing.Point(502, 179)
        Me.lblShintakuShueki_KazeiShotokuUchi.Name = "lblShintakuShueki_KazeiShotokuUchi"
        Me.lblShintakuShueki_KazeiShotokuUchi.Size = New System.Drawing.Size(17, 15)
        Me.lblShintakuShueki_KazeiShotokuUchi.TabIndex = 2876
        Me.lblShintakuShueki_KazeiShotokuUchi.Text = "内"
        '
        'lblShintakuShueki_KojoShotokuUchi
        '
        Appearance26.TextVAlignAsString = "Middle"
        Me.lblShintakuShueki_KojoShotokuUchi.Appearance = Appearance26
        Me.lblShintakuShueki_KojoShotokuUchi.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblShintakuShueki_KojoShotokuUchi.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblShintakuShueki_KojoShotokuUchi.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShintakuShueki_KojoShotokuUchi.Location = New System.Drawing.Point(662, 179)
        Me.lblShintakuShueki_KojoShotokuUchi.Name = "lblShintakuShueki_KojoShotokuUchi"
        Me.lblShintakuShueki_KojoShotokuUchi.Size = New System.Drawing.Size(17, 15)
        Me.lblShintakuShueki_KojoShotokuUchi.TabIndex = 2876
        Me.lblShintakuShueki_KojoShotokuUchi.Text = "内"
        '
        'JalnorexLine33
        '
        Me.JalnorexLine33.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine33.Location = New System.Drawing.Point(2, 237)
        Me.JalnorexLine33.Name = "JalnorexLine33"
        Me.JalnorexLine33.Size = New System.Drawing.Size(825, 1)
        Me.JalnorexLine33.TabIndex = 2881
        Me.JalnorexLine33.TabStop = False
        '
        'JalnorexLine30
        '
        Me.JalnorexLine30.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine30.Location = New System.Drawing.Point(2, 298)
        Me.JalnorexLine30.Name = "JalnorexLine30"
        Me.JalnorexLine30.Size = New System.Drawing.Size(825, 1)
        Me.JalnorexLine30.TabIndex = 2889
        Me.JalnorexLine30.TabStop = False
        '
        'JalnorexLine28
        '
        Me.JalnorexLine28.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Virtical
        Me.JalnorexLine28.Location = New System.Drawing.Point(333, 2)
        Me.JalnorexLine28.Name = "JalnorexLine28"
        Me.JalnorexLine28.Size = New System.Drawing.Size(1, 418)
        Me.JalnorexLine28.TabIndex = 2842
        Me.JalnorexLine28.TabStop = False
        '
        'lblWaribikisai
        '
        Appearance109.TextVAlignAsString = "Middle"
        Me.lblWaribikisai.Appearance = Appearance109
        Me.lblWaribikisai.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblWaribikisai.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblWaribikisai.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblWaribikisai.JustifyFull = True
        Me.lblWaribikisai.Location = New System.Drawing.Point(5, 258)
        Me.lblWaribikisai.Name = "lblWaribikisai"
        Me.lblWaribikisai.Size = New System.Drawing.Size(310, 20)
        Me.lblWaribikisai.TabIndex = 2891
        Me.lblWaribikisai.Text = "割引債の償還差益"
        '
        'lblOther
        '
        Appearance29.TextVAlignAsString = "Middle"
        Me.lblOther.Appearance = Appearance29
        Me.lblOther.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblOther.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblOther.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblOther.JustifyFull = True
        Me.lblOther.Location = New System.Drawing.Point(5, 320)
        Me.lblOther.Name = "lblOther"
        Me.lblOther.Size = New System.Drawing.Size(310, 18)
        Me.lblOther.TabIndex = 2893
        Me.lblOther.Text = "その他"
        '
        'JalnorexLine26
        '
        Me.JalnorexLine26.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine26.Location = New System.Drawing.Point(2, 359)
        Me.JalnorexLine26.Name = "JalnorexLine26"
        Me.JalnorexLine26.Size = New System.Drawing.Size(825, 1)
        Me.JalnorexLine26.TabIndex = 2894
        Me.JalnorexLine26.TabStop = False
        '
        'lblTotal
        '
        Appearance65.TextVAlignAsString = "Middle"
        Me.lblTotal.Appearance = Appearance65
        Me.lblTotal.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblTotal.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblTotal.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTotal.JustifyFull = True
        Me.lblTotal.Location = New System.Drawing.Point(153, 382)
        Me.lblTotal.Name = "lblTotal"
        Me.lblTotal.Size = New System.Drawing.Size(165, 18)
        Me.lblTotal.TabIndex = 2895
        Me.lblTotal.Text = "計"
        '
        'txtKoshasaiYochokinShunyuKin1
        '
        Me.txtKoshasaiYochokinShunyuKin1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKoshasaiYochokinShunyuKin1.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtKoshasaiYochokinShunyuKin1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKoshasaiYochokinShunyuKin1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtKoshasaiYochokinShunyuKin1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKoshasaiYochokinShunyuKin1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
    End Sub

#End Region

End Class

Partial Class frmHtsC06x02x05
    Inherits frmHtsTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.grpKoteiGuide = New Jalnorex.Pap05.Framework.UI.JalnorexGroupBox()
        Me.lblKoteiGuide = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel()
        Me.lblFrmTitle = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblJigyoNendo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine1 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblKojoKampuHojinZei1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine27 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine28 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine31 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine32 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine7 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblKojoKampuHojinZei2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKojoKampuHojinZei3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.pnlMeisai = New Jalnorex.Pap05.Framework.UI.JalnorexPanel()
        Me.txtTotalYokukiKurikoshiGakuDojoSoto = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtTotalKojoMisaiGakuDojoSoto = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtTotalKojoKampuHojinZeiDojoSoto = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtTotalYokukiKurikoshiGakuDojo = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtTotalKojoMisaiGakuDojo = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtTotalTokiKojoGakuDojo = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtTotalKojoKampuHojinZeiDojo = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtTokiKojoTokiKojoGaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtSubTotalTokiKojoGaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtSubTotalKojoMisaiGaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtSubTotalKiKojoGaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtSubTotalKojoKampuHojinZei = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.lblDojoSoto = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine114 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine19 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine26 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblHojinZeiDojo1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblHojinZeiDojo3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblHojinZeiDojo2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblDojo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.txtSubTotalYokukiKurikoshiGaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine30 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine16 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.PeriodDeductionAmount01 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.PriorPeriodDeductionAmount10 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.PeriodDeductionAmount09 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.PeriodDeductionAmount08 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.PeriodDeductionAmount07 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.PeriodDeductionAmount06 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.PeriodDeductionAmount05 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.PeriodDeductionAmount04 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.PeriodDeductionAmount03 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.PeriodDeductionAmount02 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtTotalKiKojoGaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.YenLabel06 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine21 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.txtTokiYokukiKurikoshiGaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtTotalYokukiKurikoshiGaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtYokukiKurikoshiGaku10 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtYokukiKurikoshiGaku09 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtYokukiKurikoshiGaku08 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtYokukiKurikoshiGaku05 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtYokukiKurikoshiGaku06 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtYokukiKurikoshiGaku07 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtYokukiKurikoshiGaku02 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtYokukiKurikoshiGaku03 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtYokukiKurikoshiGaku04 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtTokiKojoGaku01 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtTotalTokiKojoGaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtTokiKojoGaku10 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtTokiKojoGaku09 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtTokiKojoGaku08 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtTokiKojoGaku05 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtTokiKojoGaku06 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtTokiKojoGaku07 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtTokiKojoGaku02 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtTokiKojoGaku03 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtTokiKojoGaku04 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine10 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.txtKojoMisaiGaku01 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtTotalKojoMisaiGaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtTokiKojoMisaiGaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtKojoMisaiGaku10 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtKojoMisaiGaku09 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtKojoMisaiGaku08 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtKojoMisaiGaku05 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtKojoMisaiGaku06 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtKojoMisaiGaku07 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtKojoMisaiGaku02 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtKojoMisaiGaku03 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtKojoMisaiGaku04 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.YenLabel03 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine22 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.txtTokiKojoKampuHojinZei = New Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor()
        Me.JalnorexLine17 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.txtJigyoNendo102 = New Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor3()
        Me.txtJigyoNendo092 = New Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor3()
        Me.txtJigyoNendo101 = New Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor3()
        Me.txtJigyoNendo091 = New Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor3()
        Me.txtJigyoNendo082 = New Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor3()
        Me.txtJigyoNendo081 = New Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor3()
        Me.txtJigyoNendo072 = New Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor3()
        Me.txtJigyoNendo071 = New Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor3()
        Me.txtJigyoNendo062 = New Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor3()
        Me.txtJigyoNendo061 = New Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor3()
        Me.txtJigyoNendo052 = New Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor3()
        Me.txtJigyoNendo051 = New Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor3()
        Me.txtJigyoNendo042 = New Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor3()
        Me.txtJigyoNendo041 = New Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor3()
        Me.txtJigyoNendo031 = New Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor3()
        Me.txtJigyoNendo032 = New Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor3()
        Me.txtJigyoNendo022 = New Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor3()
        Me.txtJigyoNendo021 = New Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor3()
        Me.txtJigyoNendo012 = New Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor3()
        Me.txtJigyoNendo011 = New Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor3()
        Me.lblTotal = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblToki = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.CorporateTaxRefundDeduction01 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine15 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine14 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine13 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine12 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine11 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine8 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine2 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine6 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine4 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine34 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine3 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine29 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine5 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine9 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.YenLabel07 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.txtTotalKojoKampuHojinZei = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.CorporateTaxRefundDeduction10 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.CorporateTaxRefundDeduction09 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.CorporateTaxRefundDeduction08 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.CorporateTaxRefundDeduction07 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.CorporateTaxRefundDeduction06 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.CorporateTaxRefundDeduction05 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.CorporateTaxRefundDeduction04 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.CorporateTaxRefundDeduction03 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.YenLabel05 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.YenLabel04 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine18 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.CorporateTaxRefundDeduction02 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine33 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.YenLabel = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblYen2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblSubTotal = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine24 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine36 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine35 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblKojoKampuHojinZei4 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.pnlHeader = New Jalnorex.Pap05.Framework.UI.JalnorexPanel()
        Me.JalnorexLine20 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.PeriodDeductionLabel3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.PeriodDeductionLabel1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.PeriodDeductionLabel2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblYokukiKurikoshiGaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblTokiKojoGaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblTokiKojoGaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine25 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine23 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblKojoMisaiGaku3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKojoMisaiGaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKojoMisaiGaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblYokukiKurikoshiGaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        CType(Me.grpKoteiGuide, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpKoteiGuide.SuspendLayout()
        Me.pnlMeisai.SuspendLayout()
        CType(Me.txtTotalYokukiKurikoshiGakuDojoSoto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotalKojoMisaiGakuDojoSoto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotalKojoKampuHojinZeiDojoSoto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotalYokukiKurikoshiGakuDojo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotalKojoMisaiGakuDojo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotalTokiKojoGakuDojo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotalKojoKampuHojinZeiDojo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTokiKojoTokiKojoGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSubTotalTokiKojoGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSubTotalKojoMisaiGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSubTotalKiKojoGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSubTotalKojoKampuHojinZei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSubTotalYokukiKurikoshiGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PeriodDeductionAmount01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PriorPeriodDeductionAmount10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PeriodDeductionAmount09, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PeriodDeductionAmount08, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PeriodDeductionAmount07, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PeriodDeductionAmount06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PeriodDeductionAmount05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PeriodDeductionAmount04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PeriodDeductionAmount03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PeriodDeductionAmount02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotalKiKojoGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTokiYokukiKurikoshiGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotalYokukiKurikoshiGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtYokukiKurikoshiGaku10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtYokukiKurikoshiGaku09, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtYokukiKurikoshiGaku08, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtYokukiKurikoshiGaku05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtYokukiKurikoshiGaku06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtYokukiKurikoshiGaku07, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtYokukiKurikoshiGaku02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtYokukiKurikoshiGaku03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtYokukiKurikoshiGaku04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTokiKojoGaku01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotalTokiKojoGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTokiKojoGaku10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTokiKojoGaku09, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTokiKojoGaku08, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTokiKojoGaku05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTokiKojoGaku06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTokiKojoGaku07, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTokiKojoGaku02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTokiKojoGaku03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTokiKojoGaku04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKojoMisaiGaku01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotalKojoMisaiGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTokiKojoMisaiGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKojoMisaiGaku10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKojoMisaiGaku09, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKojoMisaiGaku08, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKojoMisaiGaku05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKojoMisaiGaku06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKojoMisaiGaku07, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKojoMisaiGaku02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKojoMisaiGaku03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKojoMisaiGaku04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTokiKojoKampuHojinZei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CorporateTaxRefundDeduction01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotalKojoKampuHojinZei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CorporateTaxRefundDeduction10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CorporateTaxRefundDeduction09, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CorporateTaxRefundDeduction08, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CorporateTaxRefundDeduction07, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CorporateTaxRefundDeduction06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CorporateTaxRefundDeduction05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CorporateTaxRefundDeduction04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CorporateTaxRefundDeduction03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CorporateTaxRefundDeduction02, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlHeader.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnAffirmation
        '
        Me.btnAffirmation.TabIndex = 44
        '
        'grpKoteiGuide
        '
        Me.grpKoteiGuide.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpKoteiGuide.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(182, Byte), Integer))
        Me.grpKoteiGuide.Controls.Add(Me.lblKoteiGuide)
        Appearance2.ForeColor = System.Drawing.Color.Blue
        Me.grpKoteiGuide.HeaderAppearance = Appearance2
        Me.grpKoteiGuide.Location = New System.Drawing.Point(8, 520)
        Me.grpKoteiGuide.Name = "grpKoteiGuide"
        Me.grpKoteiGuide.Size = New System.Drawing.Size(724, 74)
        Me.grpKoteiGuide.TabIndex = 0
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
        Me.lblKoteiGuide.TabIndex = 0
        Me.lblKoteiGuide.TabStop = False
        Me.lblKoteiGuide.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblFrmTitle
        '
        Me.lblFrmTitle.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblFrmTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFrmTitle.Location = New System.Drawing.Point(8, 8)
        Me.lblFrmTitle.Name = "lblFrmTitle"
        Me.lblFrmTitle.Size = New System.Drawing.Size(504, 34)
        Me.lblFrmTitle.TabIndex = 0
        Me.lblFrmTitle.Text = "第六号様式別表二の五、第二十号様式別表二の五" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "控除対象還付法人税額又は控除対象個別帰属還付税額の控除明細書"
        '
        'lblJigyoNendo
        '
        Appearance9.TextHAlignAsString = "Center"
        Appearance9.TextVAlignAsString = "Middle"
        Me.lblJigyoNendo.Appearance = Appearance9
        Me.lblJigyoNendo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblJigyoNendo.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblJigyoNendo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoNendo.Location = New System.Drawing.Point(0, 0)
        Me.lblJigyoNendo.Name = "lblJigyoNendo"
        Me.lblJigyoNendo.Size = New System.Drawing.Size(183, 78)
        Me.lblJigyoNendo.TabIndex = 1415
        Me.lblJigyoNendo.Text = "事 業 年 度 又 は" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "連 結 事 業 年 度"
        Me.lblJigyoNendo.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'JalnorexLine1
        '
        Me.JalnorexLine1.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.JalnorexLine1.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine1.LineWidth = 2
        Me.JalnorexLine1.Location = New System.Drawing.Point(4, 52)
        Me.JalnorexLine1.Name = "JalnorexLine1"
        Me.JalnorexLine1.Size = New System.Drawing.Size(809, 2)
        Me.JalnorexLine1.TabIndex = 0
        Me.JalnorexLine1.TabStop = False
        '
        'lblKojoKampuHojinZei1
        '
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblKojoKampuHojinZei1.Appearance = Appearance1
        Me.lblKojoKampuHojinZei1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKojoKampuHojinZei1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKojoKampuHojinZei1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKojoKampuHojinZei1.JustifyFull = True
        Me.lblKojoKampuHojinZei1.Location = New System.Drawing.Point(188, 3)
        Me.lblKojoKampuHojinZei1.Name = "lblKojoKampuHojinZei1"
        Me.lblKojoKampuHojinZei1.Size = New System.Drawing.Size(114, 18)
        Me.lblKojoKampuHojinZei1.TabIndex = 0
        Me.lblKojoKampuHojinZei1.Text = "控除対象還付法人"
        Me.lblKojoKampuHojinZei1.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'JalnorexLine27
        '
        Me.JalnorexLine27.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.JalnorexLine27.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine27.LineWidth = 2
        Me.JalnorexLine27.Location = New System.Drawing.Point(813, 52)
        Me.JalnorexLine27.Name = "JalnorexLine27"
        Me.JalnorexLine27.Size = New System.Drawing.Size(2, 80)
        Me.JalnorexLine27.TabIndex = 0
        Me.JalnorexLine27.TabStop = False
        '
        'JalnorexLine28
        '
        Me.JalnorexLine28.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.JalnorexLine28.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine28.LineWidth = 2
        Me.JalnorexLine28.Location = New System.Drawing.Point(4, 52)
        Me.JalnorexLine28.Name = "JalnorexLine28"
        Me.JalnorexLine28.Size = New System.Drawing.Size(2, 80)
        Me.JalnorexLine28.TabIndex = 0
        Me.JalnorexLine28.TabStop = False
        '
        'JalnorexLine31
        '
        Me.JalnorexLine31.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.JalnorexLine31.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine31.Location = New System.Drawing.Point(312, 52)
        Me.JalnorexLine31.Name = "JalnorexLine31"
        Me.JalnorexLine31.Size = New System.Drawing.Size(1, 82)
        Me.JalnorexLine31.TabIndex = 0
        Me.JalnorexLine31.TabStop = False
        '
        'JalnorexLine32
        '
        Me.JalnorexLine32.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.JalnorexLine32.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine32.Location = New System.Drawing.Point(187, 52)
        Me.JalnorexLine32.Name = "JalnorexLine32"
        Me.JalnorexLine32.Size = New System.Drawing.Size(1, 82)
        Me.JalnorexLine32.TabIndex = 0
        Me.JalnorexLine32.TabStop = False
        '
        'JalnorexLine7
        '
        Me.JalnorexLine7.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.JalnorexLine7.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine7.LineWidth = 2
        Me.JalnorexLine7.Location = New System.Drawing.Point(5, 130)
        Me.JalnorexLine7.Name = "JalnorexLine7"
        Me.JalnorexLine7.Size = New System.Drawing.Size(808, 2)
        Me.JalnorexLine7.TabIndex = 0
        Me.JalnorexLine7.TabStop = False
        '
        'lblKojoKampuHojinZei2
        '
        Appearance12.TextVAlignAsString = "Middle"
        Me.lblKojoKampuHojinZei2.Appearance = Appearance12
        Me.lblKojoKampuHojinZei2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKojoKampuHojinZei2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKojoKampuHojinZei2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKojoKampuHojinZei2.JustifyFull = True
        Me.lblKojoKampuHojinZei2.Location = New System.Drawing.Point(188, 20)
        Me.lblKojoKampuHojinZei2.Name = "lblKojoKampuHojinZei2"
        Me.lblKojoKampuHojinZei2.Size = New System.Drawing.Size(114, 18)
        Me.lblKojoKampuHojinZei2.TabIndex = 0
        Me.lblKojoKampuHojinZei2.Text = "税額又は控除対象"
        Me.lblKojoKampuHojinZei2.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'lblKojoKampuHojinZei3
        '
        Appearance11.TextVAlignAsString = "Middle"
        Me.lblKojoKampuHojinZei3.Appearance = Appearance11
        Me.lblKojoKampuHojinZei3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKojoKampuHojinZei3.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKojoKampuHojinZei3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKojoKampuHojinZei3.JustifyFull = True
        Me.lblKojoKampuHojinZei3.Location = New System.Drawing.Point(188, 36)
        Me.lblKojoKampuHojinZei3.Name = "lblKojoKampuHojinZei3"
        Me.lblKojoKampuHojinZei3.Size = New System.Drawing.Size(114, 18)
        Me.lblKojoKampuHojinZei3.TabIndex = 0
        Me.lblKojoKampuHojinZei3.Text = "個別帰属還付税額　"
        Me.lblKojoKampuHojinZei3.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'pnlMeisai
        '
        Me.pnlMeisai.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pnlMeisai.AutoScroll = True
        Me.pnlMeisai.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlMeisai.Controls.Add(Me.txtTotalYokukiKurikoshiGakuDojoSoto)
        Me.pnlMeisai.Controls.Add(Me.txtTotalKojoMisaiGakuDojoSoto)
        Me.pnlMeisai.Controls.Add(Me.txtTotalKojoKampuHojinZeiDojoSoto)
        Me.pnlMeisai.Controls.Add(Me.txtTotalYokukiKurikoshiGakuDojo)
        Me.pnlMeisai.Controls.Add(Me.txtTotalKojoMisaiGakuDojo)
        Me.pnlMeisai.Controls.Add(Me.txtTotalTokiKojoGakuDojo)
        Me.pnlMeisai.Controls.Add(Me.txtTotalKojoKampuHojinZeiDojo)
        Me.pnlMeisai.Controls.Add(Me.txtTokiKojoTokiKojoGaku)
        Me.pnlMeisai.Controls.Add(Me.txtSubTotalTokiKojoGaku)
        Me.pnlMeisai.Controls.Add(Me.txtSubTotalKojoMisaiGaku)
        Me.pnlMeisai.Controls.Add(Me.txtSubTotalKiKojoGaku)
        Me.pnlMeisai.Controls.Add(Me.txtSubTotalKojoKampuHojinZei)
        Me.pnlMeisai.Controls.Add(Me.lblDojoSoto)
        Me.pnlMeisai.Controls.Add(Me.JalnorexLine114)
        Me.pnlMeisai.Controls.Add(Me.JalnorexLine19)
        Me.pnlMeisai.Controls.Add(Me.JalnorexLine26)
        Me.pnlMeisai.Controls.Add(Me.lblHojinZeiDojo1)
        Me.pnlMeisai.Controls.Add(Me.lblHojinZeiDojo3)
        Me.pnlMeisai.Controls.Add(Me.lblHojinZeiDojo2)
        Me.pnlMeisai.Controls.Add(Me.lblDojo)
        Me.pnlMeisai.Controls.Add(Me.txtSubTotalYokukiKurikoshiGaku)
        Me.pnlMeisai.Controls.Add(Me.JalnorexLine30)
        Me.pnlMeisai.Controls.Add(Me.JalnorexLine16)
        Me.pnlMeisai.Controls.Add(Me.PeriodDeductionAmount01)
        Me.pnlMeisai.Controls.Add(Me.PriorPeriodDeductionAmount10)
        Me.pnlMeisai.Controls.Add(Me.PeriodDeductionAmount09)
        Me.pnlMeisai.Controls.Add(Me.PeriodDeductionAmount08)
        Me.pnlMeisai.Controls.Add(Me.PeriodDeductionAmount07)
        Me.pnlMeisai.Controls.Add(Me.PeriodDeductionAmount06)
        Me.pnlMeisai.Controls.Add(Me.PeriodDeductionAmount05)
        Me.pnlMeisai.Controls.Add(Me.PeriodDeductionAmount04)
        Me.pnlMeisai.Controls.Add(Me.PeriodDeductionAmount03)
        Me.pnlMeisai.Controls.Add(Me.PeriodDeductionAmount02)
        Me.pnlMeisai.Controls.Add(Me.txtTotalKiKojoGaku)
        Me.pnlMeisai.Controls.Add(Me.YenLabel06)
        Me.pnlMeisai.Controls.Add(Me.JalnorexLine21)
        Me.pnlMeisai.Controls.Add(Me.txtTokiYokukiKurikoshiGaku)
        Me.pnlMeisai.Controls.Add(Me.txtTotalYokukiKurikoshiGaku)
        Me.pnlMeisai.Controls.Add(Me.txtYokukiKurikoshiGaku10)
        Me.pnlMeisai.Controls.Add(Me.txtYokukiKurikoshiGaku09)
        Me.pnlMeisai.Controls.Add(Me.txtYokukiKurikoshiGaku08)
        Me.pnlMeisai.Controls.Add(Me.txtYokukiKurikoshiGaku05)
        Me.pnlMeisai.Controls.Add(Me.txtYokukiKurikoshiGaku06)
        Me.pnlMeisai.Controls.Add(Me.txtYokukiKurikoshiGaku07)
        Me.pnlMeisai.Controls.Add(Me.txtYokukiKurikoshiGaku02)
        Me.pnlMeisai.Controls.Add(Me.txtYokukiKurikoshiGaku03)
        Me.pnlMeisai.Controls.Add(Me.txtYokukiKurikoshiGaku04)
        Me.pnlMeisai.Controls.Add(Me.txtTokiKojoGaku01)
        Me.pnlMeisai.Controls.Add(Me.txtTotalTokiKojoGaku)
        Me.pnlMeisai.Controls.Add(Me.txtTokiKojoGaku10)
        Me.pnlMeisai.Controls.Add(Me.txtTokiKojoGaku09)
        Me.pnlMeisai.Controls.Add(Me.txtTokiKojoGaku08)
        Me.pnlMeisai.Controls.Add(Me.txtTokiKojoGaku05)
        Me.pnlMeisai.Controls.Add(Me.txtTokiKojoGaku06)
        Me.pnlMeisai.Controls.Add(Me.txtTokiKojoGaku07)
        Me.pnlMeisai.Controls.Add(Me.txtTokiKojoGaku02)
        Me.pnlMeisai.Controls.Add(Me.txtTokiKojoGaku03)
        Me.pnlMeisai.Controls.Add(Me.txtTokiKojoGaku04)
        Me.pnlMeisai.Controls.Add(Me.JalnorexLine10)
        Me.pnlMeisai.Controls.Add(Me.txtKojoMisaiGaku01)
        Me.pnlMeisai.Controls.Add(Me.txtTotalKojoMisaiGaku)
        Me.pnlMeisai.Controls.Add(Me.txtTokiKojoMisaiGaku)
        Me.pnlMeisai.Controls.Add(Me.txtKojoMisaiGaku10)
        Me.pnlMeisai.Controls.Add(Me.txtKojoMisaiGaku09)
        Me.pnlMeisai.Controls.Add(Me.txtKojoMisaiGaku08)
        Me.pnlMeisai.Controls.Add(Me.txtKojoMisaiGaku05)
        Me.pnlMeisai.Controls.Add(Me.txtKojoMisaiGaku06)
        Me.pnlMeisai.Controls.Add(Me.txtKojoMisaiGaku07)
        Me.pnlMeisai.Controls.Add(Me.txtKojoMisaiGaku02)
        Me.pnlMeisai.Controls.Add(Me.txtKojoMisaiGaku03)
        Me.pnlMeisai.Controls.Add(Me.txtKojoMisaiGaku04)
        Me.pnlMeisai.Controls.Add(Me.YenLabel03)
        Me.pnlMeisai.Controls.Add(Me.JalnorexLine22)
        Me.pnlMeisai.Controls.Add(Me.txtTokiKojoKampuHojinZei)
        Me.pnlMeisai.Controls.Add(Me.JalnorexLine17)
        Me.pnlMeisai.Controls.Add(Me.txtJigyoNendo102)
        Me.pnlMeisai.Controls.Add(Me.txtJigyoNendo092)
        Me.pnlMeisai.Controls.Add(Me.txtJigyoNendo101)
        Me.pnlMeisai.Controls.Add(Me.txtJigyoNendo091)
        Me.pnlMeisai.Controls.Add(Me.txtJigyoNendo082)
        Me.pnlMeisai.Controls.Add(Me.txtJigyoNendo081)
        Me.pnlMeisai.Controls.Add(Me.txtJigyoNendo072)
        Me.pnlMeisai.Controls.Add(Me.txtJigyoNendo071)
        Me.pnlMeisai.Controls.Add(Me.txtJigyoNendo062)
        Me.pnlMeisai.Controls.Add(Me.txtJigyoNendo061)
        Me.pnlMeisai.Controls.Add(Me.txtJigyoNendo052)
        Me.pnlMeisai.Controls.Add(Me.txtJigyoNendo051)
        Me.pnlMeisai.Controls.Add(Me.txtJigyoNendo042)
        Me.pnlMeisai.Controls.Add(Me.txtJigyoNendo041)
        Me.pnlMeisai.Controls.Add(Me.txtJigyoNendo031)
        Me.pnlMeisai.Controls.Add(Me.txtJigyoNendo032)
        Me.pnlMeisai.Controls.Add(Me.txtJigyoNendo022)
        Me.pnlMeisai.Controls.Add(Me.txtJigyoNendo021)
        Me.pnlMeisai.Controls.Add(Me.txtJigyoNendo012)
        Me.pnlMeisai.Controls.Add(Me.txtJigyoNendo011)
        Me.pnlMeisai.Controls.Add(Me.lblTotal)
        Me.pnlMeisai.Controls.Add(Me.lblToki)
        Me.pnlMeisai.Controls.Add(Me.CorporateTaxRefundDeduction01)
        Me.pnlMeisai.Controls.Add(Me.JalnorexLine15)
        Me.pnlMeisai.Controls.Add(Me.JalnorexLine14)
        Me.pnlMeisai.Controls.Add(Me.JalnorexLine13)
        Me.pnlMeisai.Controls.Add(Me.JalnorexLine12)
        Me.pnlMeisai.Controls.Add(Me.JalnorexLine11)
        Me.pnlMeisai.Controls.Add(Me.JalnorexLine8)
        Me.pnlMeisai.Controls.Add(Me.JalnorexLine2)
        Me.pnlMeisai.Controls.Add(Me.JalnorexLine6)
        Me.pnlMeisai.Controls.Add(Me.JalnorexLine4)
        Me.pnlMeisai.Controls.Add(Me.JalnorexLine34)
        Me.pnlMeisai.Controls.Add(Me.JalnorexLine3)
        Me.pnlMeisai.Controls.Add(Me.JalnorexLine29)
        Me.pnlMeisai.Controls.Add(Me.JalnorexLine5)
        Me.pnlMeisai.Controls.Add(Me.JalnorexLine9)
        Me.pnlMeisai.Controls.Add(Me.YenLabel07)
        Me.pnlMeisai.Controls.Add(Me.txtTotalKojoKampuHojinZei)
        Me.pnlMeisai.Controls.Add(Me.CorporateTaxRefundDeduction10)
        Me.pnlMeisai.Controls.Add(Me.CorporateTaxRefundDeduction09)
        Me.pnlMeisai.Controls.Add(Me.CorporateTaxRefundDeduction08)
        Me.pnlMeisai.Controls.Add(Me.CorporateTaxRefundDeduction07)
        Me.pnlMeisai.Controls.Add(Me.CorporateTaxRefundDeduction06)
        Me.pnlMeisai.Controls.Add(Me.CorporateTaxRefundDeduction05)
        Me.pnlMeisai.Controls.Add(Me.CorporateTaxRefundDeduction04)
        Me.pnlMeisai.Controls.Add(Me.CorporateTaxRefundDeduction03)
        Me.pnlMeisai.Controls.Add(Me.YenLabel05)
        Me.pnlMeisai.Controls.Add(Me.YenLabel04)
        Me.pnlMeisai.Controls.Add(Me.JalnorexLine18)
        Me.pnlMeisai.Controls.Add(Me.CorporateTaxRefundDeduction02)
        Me.pnlMeisai.Controls.Add(Me.JalnorexLine33)
        Me.pnlMeisai.Controls.Add(Me.YenLabel)
        Me.pnlMeisai.Controls.Add(Me.lblYen2)
        Me.pnlMeisai.Controls.Add(Me.lblSubTotal)
        Me.pnlMeisai.Controls.Add(Me.JalnorexLine24)
        Me.pnlMeisai.Controls.Add(Me.JalnorexLine36)
        Me.pnlMeisai.Controls.Add(Me.JalnorexLine35)
        Me.pnlMeisai.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!)
        Me.pnlMeisai.Location = New System.Drawing.Point(4, 131)
        Me.pnlMeisai.Name = "pnlMeisai"
        Me.pnlMeisai.Size = New System.Drawing.Size(829, 378)
        Me.pnlMeisai.TabIndex = 0
        Me.pnlMeisai.TabStop = True
        '
        'txtTotalYokukiKurikoshiGakuDojoSoto
        '
        Me.txtTotalYokukiKurikoshiGakuDojoSoto.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTotalYokukiKurikoshiGakuDojoSoto.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTotalYokukiKurikoshiGakuDojoSoto.ClearAction = GrapeCity.Win.Input.ClearAction.AllRange
        Me.txtTotalYokukiKurikoshiGakuDojoSoto.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTotalYokukiKurikoshiGakuDojoSoto.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTotalYokukiKurikoshiGakuDojoSoto.DisabledForeColor = System.Drawing.Color.Black
        Me.txtTotalYokukiKurikoshiGakuDojoSoto.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtTotalYokukiKurikoshiGakuDojoSoto.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTotalYokukiKurikoshiGakuDojoSoto.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!)
        Me.txtTotalYokukiKurikoshiGakuDojoSoto.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtTotalYokukiKurikoshiGakuDojoSoto.Location = New System.Drawing.Point(690, 625)
        Me.txtTotalYokukiKurikoshiGakuDojoSoto.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTotalYokukiKurikoshiGakuDojoSoto.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTotalYokukiKurikoshiGakuDojoSoto.Name = "txtTotalYokukiKurikoshiGakuDojoSoto"
        Me.txtTotalYokukiKurikoshiGakuDojoSoto.ReadOnly = True
        Me.txtTotalYokukiKurikoshiGakuDojoSoto.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NewValue, GrapeCity.Win.Input.KeyActions.NewValue, GrapeCity.Win.Input.KeyActions.NewValue, GrapeCity.Win.Input.KeyActions.NewValue, GrapeCity.Win.Input.KeyActions.SelectNextControl, GrapeCity.Win.Input.KeyActions.SelectPreviousControl})
        Me.txtTotalYokukiKurikoshiGakuDojoSoto.Size = New System.Drawing.Size(114, 20)
        Me.txtTotalYokukiKurikoshiGakuDojoSoto.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTotalYokukiKurikoshiGakuDojoSoto.TabIndex = 0
        Me.txtTotalYokukiKurikoshiGakuDojoSoto.TabStop = False
        Me.txtTotalYokukiKurikoshiGakuDojoSoto.TextVAlign = GrapeCity.Win.Input.AlignVertical.Top
        Me.txtTotalYokukiKurikoshiGakuDojoSoto.Value = Nothing
        '
        'txtTotalKojoMisaiGakuDojoSoto
        '
        Me.txtTotalKojoMisaiGakuDojoSoto.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTotalKojoMisaiGakuDojoSoto.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
        Me.InitializeComponentPart6()
        Me.InitializeComponentPart7()
        Me.InitializeComponentPart8()
    End Sub
End Class

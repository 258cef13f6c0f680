Partial Class frmHtsB06x02x02
    Inherits frmHtsTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim UltraAppearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraAppearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraAppearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.lblTitle = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.pnlHtsB06x02x02 = New Jalnorex.Pap05.Framework.UI.JalnorexPanel()
        Me.txtMinashiKojoForeignHojinZei = New Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor()
        Me.txtNofuKojoForeignHojinZei = New Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor()
        Me.lblNofuRishiKojoForeignHojinZei2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblMinashiRishiKojoForeignHojinZei4 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblNofuRishiKojoForeignHojinZei4 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.txtZenkiGengaku4KiNendoTo = New Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor3()
        Me.txtZenkiGengaku4KiNendoFrom = New Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor3()
        Me.txtZenkiGengaku3KiNendoTo = New Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor3()
        Me.txtZenkiGengaku3KiNendoFrom = New Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor3()
        Me.txtZenkiGengaku2KiNendoTo = New Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor3()
        Me.txtZenkiGengaku2KiNendoFrom = New Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor3()
        Me.txtZenkiGengaku1KiNendoTo = New Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor3()
        Me.lblNo21 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblNo20 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblNo19 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblNo18 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblNo17 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblNo16 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblNo15 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblNo14 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblNo13 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblNo12 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblNo11 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblNo10 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblNo9 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblNo8 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblNo7 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblNo6 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblNo5 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblNo4 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblNo3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblNo2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblNo1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.txtTokiKojoForeignHojinZeigakuCalc = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.lblTokiKojoForeignHojinZeigakuCalc2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblTokiKojoForeignHojinZeigakuCalc1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.txtGengakuForeignHojinZeigakuCalc = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.lblGengakuForeignHojinZeigakuCalc = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.txtTokiNofu2 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.lblTokiNofu2_2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblTokiNofu2_1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.txtMinashiKojoForeignHojinZeiTotal = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.lblMinashiKojoForeignHojinZeiTotal4 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblMinashiKojoForeignHojinZeiTotal2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblMinashiKojoForeignHojinZeiTotal1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.txtNofuKojoForeignHojinZeiTotal = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.lblNofuKojoForeignHojinZeiTotal4 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblNofuKojoForeignHojinZeiTotal2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblNofuKojoForeignHojinZeiTotal1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.txtSpecialKojoForeignHojinZei = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.lblSpecialKojoForeignHojinZei2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblSpecialKojoForeignHojinZei1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.txtTokiNofu1 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.lblTokiNofu1_2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblTokiNofu1_1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblMinashiKojoForeignHojinZei1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.txtMinashiRishiKojoForeignHojinZei = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.lblMinashiRishiKojoForeignHojinZei2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblMinashiRishiKojoForeignHojinZei1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.txtNofuRishiKojoForeignHojinZei = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.lblNofuRishiKojoForeignHojinZei1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblMinashiNofu = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel()
        Me.JalnorexLine26 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine24 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine23 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine22 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine21 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine20 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine19 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblZenkiGengakuKojoForeignHojinZei2 = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel()
        Me.lblZenkiGengakuKojoForeignHojinZei1 = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel()
        Me.JalnorexLine18 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.txtTokiZenkiGengakuTotal = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.lblTokiZenkiGengakuTotal2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblTokiZenkiGengakuTotal1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.txtZenkiGengakuTotal = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.lblZenkiGengakuTotal2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblZenkiGengakuTotal1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine17 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.txtZenkiGengaku4Ki = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.lblZenkiGengaku4Ki = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.txtZenkiGengaku3Ki = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.lblZenkiGengaku3Ki = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.txtZenkiGengaku2Ki = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.lblZenkiGengaku2Ki = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine16 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine15 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.txtZenkiGengaku1Ki = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.lblZenkiGengaku1Ki = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.txtZenkiGengaku1KiNendoFrom = New Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor3()
        Me.txtTokiGengakuTotal = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.lblTokiGengakuTotal2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblTokiGengakuTotal1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.txtTokiGengakuSpecialGengaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.lblTokiGengakuSpecialGengaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblTokiGengakuMinashiGengaku3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblTokiGengakuMinashiGengaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblTokiGengakuMinashiGengaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.txtTokiGengakuMinashiGengaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine14 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine13 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine11 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine9 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine8 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine7 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine25 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblTokiGengakuNofuGengaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine6 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine5 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine4 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine3 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine1 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.txtTokiGengakuNofuGengaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.lblYen2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblTokiGengakuNofuGengaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblTokiGengaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel()
        Me.lblNofuKojoForeignHojinZei1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblNofu = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel()
        Me.JalnorexLine32 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine10 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblTokiNofuKojoForeignHojinZei = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel()
        Me.lblYen1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine2 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine28 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine34 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine33 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine12 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine40 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.gpbKoteiGuide = New Jalnorex.Pap05.Framework.UI.JalnorexGroupBox()
        Me.lblKoteiGuide = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel()
        Me.pnlHtsB06x02x02.SuspendLayout()
        CType(Me.txtMinashiKojoForeignHojinZei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNofuKojoForeignHojinZei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTokiKojoForeignHojinZeigakuCalc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGengakuForeignHojinZeigakuCalc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTokiNofu2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMinashiKojoForeignHojinZeiTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNofuKojoForeignHojinZeiTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSpecialKojoForeignHojinZei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTokiNofu1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMinashiRishiKojoForeignHojinZei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNofuRishiKojoForeignHojinZei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTokiZenkiGengakuTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtZenkiGengakuTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtZenkiGengaku4Ki, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtZenkiGengaku3Ki, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtZenkiGengaku2Ki, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtZenkiGengaku1Ki, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTokiGengakuTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTokiGengakuSpecialGengaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTokiGengakuMinashiGengaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTokiGengakuNofuGengaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gpbKoteiGuide, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbKoteiGuide.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblTitle
        '
        Me.lblTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.75!, System.Drawing.FontStyle.Bold)
        Me.lblTitle.Location = New System.Drawing.Point(8, 8)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(653, 16)
        Me.lblTitle.TabIndex = 89
        Me.lblTitle.Text = "別表六(ニのニ)　当期の控除対象外国法人税額に関する明細書"
        '
        'pnlHtsB06x02x02
        '
        Me.pnlHtsB06x02x02.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pnlHtsB06x02x02.AutoScroll = True
        Me.pnlHtsB06x02x02.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlHtsB06x02x02.Controls.Add(Me.txtMinashiKojoForeignHojinZei)
        Me.pnlHtsB06x02x02.Controls.Add(Me.txtNofuKojoForeignHojinZei)
        Me.pnlHtsB06x02x02.Controls.Add(Me.lblNofuRishiKojoForeignHojinZei2)
        Me.pnlHtsB06x02x02.Controls.Add(Me.lblMinashiRishiKojoForeignHojinZei4)
        Me.pnlHtsB06x02x02.Controls.Add(Me.lblNofuRishiKojoForeignHojinZei4)
        Me.pnlHtsB06x02x02.Controls.Add(Me.txtZenkiGengaku4KiNendoTo)
        Me.pnlHtsB06x02x02.Controls.Add(Me.txtZenkiGengaku4KiNendoFrom)
        Me.pnlHtsB06x02x02.Controls.Add(Me.txtZenkiGengaku3KiNendoTo)
        Me.pnlHtsB06x02x02.Controls.Add(Me.txtZenkiGengaku3KiNendoFrom)
        Me.pnlHtsB06x02x02.Controls.Add(Me.txtZenkiGengaku2KiNendoTo)
        Me.pnlHtsB06x02x02.Controls.Add(Me.txtZenkiGengaku2KiNendoFrom)
        Me.pnlHtsB06x02x02.Controls.Add(Me.txtZenkiGengaku1KiNendoTo)
        Me.pnlHtsB06x02x02.Controls.Add(Me.lblNo21)
        Me.pnlHtsB06x02x02.Controls.Add(Me.lblNo20)
        Me.pnlHtsB06x02x02.Controls.Add(Me.lblNo19)
        Me.pnlHtsB06x02x02.Controls.Add(Me.lblNo18)
        Me.pnlHtsB06x02x02.Controls.Add(Me.lblNo17)
        Me.pnlHtsB06x02x02.Controls.Add(Me.lblNo16)
        Me.pnlHtsB06x02x02.Controls.Add(Me.lblNo15)
        Me.pnlHtsB06x02x02.Controls.Add(Me.lblNo14)
        Me.pnlHtsB06x02x02.Controls.Add(Me.lblNo13)
        Me.pnlHtsB06x02x02.Controls.Add(Me.lblNo12)
        Me.pnlHtsB06x02x02.Controls.Add(Me.lblNo11)
        Me.pnlHtsB06x02x02.Controls.Add(Me.lblNo10)
        Me.pnlHtsB06x02x02.Controls.Add(Me.lblNo9)
        Me.pnlHtsB06x02x02.Controls.Add(Me.lblNo8)
        Me.pnlHtsB06x02x02.Controls.Add(Me.lblNo7)
        Me.pnlHtsB06x02x02.Controls.Add(Me.lblNo6)
        Me.pnlHtsB06x02x02.Controls.Add(Me.lblNo5)
        Me.pnlHtsB06x02x02.Controls.Add(Me.lblNo4)
        Me.pnlHtsB06x02x02.Controls.Add(Me.lblNo3)
        Me.pnlHtsB06x02x02.Controls.Add(Me.lblNo2)
        Me.pnlHtsB06x02x02.Controls.Add(Me.lblNo1)
        Me.pnlHtsB06x02x02.Controls.Add(Me.txtTokiKojoForeignHojinZeigakuCalc)
        Me.pnlHtsB06x02x02.Controls.Add(Me.lblTokiKojoForeignHojinZeigakuCalc2)
        Me.pnlHtsB06x02x02.Controls.Add(Me.lblTokiKojoForeignHojinZeigakuCalc1)
        Me.pnlHtsB06x02x02.Controls.Add(Me.txtGengakuForeignHojinZeigakuCalc)
        Me.pnlHtsB06x02x02.Controls.Add(Me.lblGengakuForeignHojinZeigakuCalc)
        Me.pnlHtsB06x02x02.Controls.Add(Me.txtTokiNofu2)
        Me.pnlHtsB06x02x02.Controls.Add(Me.lblTokiNofu2_2)
        Me.pnlHtsB06x02x02.Controls.Add(Me.lblTokiNofu2_1)
        Me.pnlHtsB06x02x02.Controls.Add(Me.txtMinashiKojoForeignHojinZeiTotal)
        Me.pnlHtsB06x02x02.Controls.Add(Me.lblMinashiKojoForeignHojinZeiTotal4)
        Me.pnlHtsB06x02x02.Controls.Add(Me.lblMinashiKojoForeignHojinZeiTotal2)
        Me.pnlHtsB06x02x02.Controls.Add(Me.lblMinashiKojoForeignHojinZeiTotal1)
        Me.pnlHtsB06x02x02.Controls.Add(Me.txtNofuKojoForeignHojinZeiTotal)
        Me.pnlHtsB06x02x02.Controls.Add(Me.lblNofuKojoForeignHojinZeiTotal4)
        Me.pnlHtsB06x02x02.Controls.Add(Me.lblNofuKojoForeignHojinZeiTotal2)
        Me.pnlHtsB06x02x02.Controls.Add(Me.lblNofuKojoForeignHojinZeiTotal1)
        Me.pnlHtsB06x02x02.Controls.Add(Me.txtSpecialKojoForeignHojinZei)
        Me.pnlHtsB06x02x02.Controls.Add(Me.lblSpecialKojoForeignHojinZei2)
        Me.pnlHtsB06x02x02.Controls.Add(Me.lblSpecialKojoForeignHojinZei1)
        Me.pnlHtsB06x02x02.Controls.Add(Me.txtTokiNofu1)
        Me.pnlHtsB06x02x02.Controls.Add(Me.lblTokiNofu1_2)
        Me.pnlHtsB06x02x02.Controls.Add(Me.lblTokiNofu1_1)
        Me.pnlHtsB06x02x02.Controls.Add(Me.lblMinashiKojoForeignHojinZei1)
        Me.pnlHtsB06x02x02.Controls.Add(Me.txtMinashiRishiKojoForeignHojinZei)
        Me.pnlHtsB06x02x02.Controls.Add(Me.lblMinashiRishiKojoForeignHojinZei2)
        Me.pnlHtsB06x02x02.Controls.Add(Me.lblMinashiRishiKojoForeignHojinZei1)
        Me.pnlHtsB06x02x02.Controls.Add(Me.txtNofuRishiKojoForeignHojinZei)
        Me.pnlHtsB06x02x02.Controls.Add(Me.lblNofuRishiKojoForeignHojinZei1)
        Me.pnlHtsB06x02x02.Controls.Add(Me.lblMinashiNofu)
        Me.pnlHtsB06x02x02.Controls.Add(Me.JalnorexLine26)
        Me.pnlHtsB06x02x02.Controls.Add(Me.JalnorexLine24)
        Me.pnlHtsB06x02x02.Controls.Add(Me.JalnorexLine23)
        Me.pnlHtsB06x02x02.Controls.Add(Me.JalnorexLine22)
        Me.pnlHtsB06x02x02.Controls.Add(Me.JalnorexLine21)
        Me.pnlHtsB06x02x02.Controls.Add(Me.JalnorexLine20)
        Me.pnlHtsB06x02x02.Controls.Add(Me.JalnorexLine19)
        Me.pnlHtsB06x02x02.Controls.Add(Me.lblZenkiGengakuKojoForeignHojinZei2)
        Me.pnlHtsB06x02x02.Controls.Add(Me.lblZenkiGengakuKojoForeignHojinZei1)
        Me.pnlHtsB06x02x02.Controls.Add(Me.JalnorexLine18)
        Me.pnlHtsB06x02x02.Controls.Add(Me.txtTokiZenkiGengakuTotal)
        Me.pnlHtsB06x02x02.Controls.Add(Me.lblTokiZenkiGengakuTotal2)
        Me.pnlHtsB06x02x02.Controls.Add(Me.lblTokiZenkiGengakuTotal1)
        Me.pnlHtsB06x02x02.Controls.Add(Me.txtZenkiGengakuTotal)
        Me.pnlHtsB06x02x02.Controls.Add(Me.lblZenkiGengakuTotal2)
        Me.pnlHtsB06x02x02.Controls.Add(Me.lblZenkiGengakuTotal1)
        Me.pnlHtsB06x02x02.Controls.Add(Me.JalnorexLine17)
        Me.pnlHtsB06x02x02.Controls.Add(Me.txtZenkiGengaku4Ki)
        Me.pnlHtsB06x02x02.Controls.Add(Me.lblZenkiGengaku4Ki)
        Me.pnlHtsB06x02x02.Controls.Add(Me.txtZenkiGengaku3Ki)
        Me.pnlHtsB06x02x02.Controls.Add(Me.lblZenkiGengaku3Ki)
        Me.pnlHtsB06x02x02.Controls.Add(Me.txtZenkiGengaku2Ki)
        Me.pnlHtsB06x02x02.Controls.Add(Me.lblZenkiGengaku2Ki)
        Me.pnlHtsB06x02x02.Controls.Add(Me.JalnorexLine16)
        Me.pnlHtsB06x02x02.Controls.Add(Me.JalnorexLine15)
        Me.pnlHtsB06x02x02.Controls.Add(Me.txtZenkiGengaku1Ki)
        Me.pnlHtsB06x02x02.Controls.Add(Me.lblZenkiGengaku1Ki)
        Me.pnlHtsB06x02x02.Controls.Add(Me.txtZenkiGengaku1KiNendoFrom)
        Me.pnlHtsB06x02x02.Controls.Add(Me.txtTokiGengakuTotal)
        Me.pnlHtsB06x02x02.Controls.Add(Me.lblTokiGengakuTotal2)
        Me.pnlHtsB06x02x02.Controls.Add(Me.lblTokiGengakuTotal1)
        Me.pnlHtsB06x02x02.Controls.Add(Me.txtTokiGengakuSpecialGengaku)
        Me.pnlHtsB06x02x02.Controls.Add(Me.lblTokiGengakuSpecialGengaku1)
        Me.pnlHtsB06x02x02.Controls.Add(Me.lblTokiGengakuMinashiGengaku3)
        Me.pnlHtsB06x02x02.Controls.Add(Me.lblTokiGengakuMinashiGengaku2)
        Me.pnlHtsB06x02x02.Controls.Add(Me.lblTokiGengakuMinashiGengaku1)
        Me.pnlHtsB06x02x02.Controls.Add(Me.txtTokiGengakuMinashiGengaku)
        Me.pnlHtsB06x02x02.Controls.Add(Me.JalnorexLine14)
        Me.pnlHtsB06x02x02.Controls.Add(Me.JalnorexLine13)
        Me.pnlHtsB06x02x02.Controls.Add(Me.JalnorexLine11)
        Me.pnlHtsB06x02x02.Controls.Add(Me.JalnorexLine9)
        Me.pnlHtsB06x02x02.Controls.Add(Me.JalnorexLine8)
        Me.pnlHtsB06x02x02.Controls.Add(Me.JalnorexLine7)
        Me.pnlHtsB06x02x02.Controls.Add(Me.JalnorexLine25)
        Me.pnlHtsB06x02x02.Controls.Add(Me.lblTokiGengakuNofuGengaku2)
        Me.pnlHtsB06x02x02.Controls.Add(Me.JalnorexLine6)
        Me.pnlHtsB06x02x02.Controls.Add(Me.JalnorexLine5)
        Me.pnlHtsB06x02x02.Controls.Add(Me.JalnorexLine4)
        Me.pnlHtsB06x02x02.Controls.Add(Me.JalnorexLine3)
        Me.pnlHtsB06x02x02.Controls.Add(Me.JalnorexLine1)
        Me.pnlHtsB06x02x02.Controls.Add(Me.txtTokiGengakuNofuGengaku)
        Me.pnlHtsB06x02x02.Controls.Add(Me.lblYen2)
        Me.pnlHtsB06x02x02.Controls.Add(Me.lblTokiGengakuNofuGengaku1)
        Me.pnlHtsB06x02x02.Controls.Add(Me.lblTokiGengaku1)
        Me.pnlHtsB06x02x02.Controls.Add(Me.lblNofuKojoForeignHojinZei1)
        Me.pnlHtsB06x02x02.Controls.Add(Me.lblNofu)
        Me.pnlHtsB06x02x02.Controls.Add(Me.JalnorexLine32)
        Me.pnlHtsB06x02x02.Controls.Add(Me.JalnorexLine10)
        Me.pnlHtsB06x02x02.Controls.Add(Me.lblTokiNofuKojoForeignHojinZei)
        Me.pnlHtsB06x02x02.Controls.Add(Me.lblYen1)
        Me.pnlHtsB06x02x02.Controls.Add(Me.JalnorexLine2)
        Me.pnlHtsB06x02x02.Controls.Add(Me.JalnorexLine28)
        Me.pnlHtsB06x02x02.Controls.Add(Me.JalnorexLine34)
        Me.pnlHtsB06x02x02.Controls.Add(Me.JalnorexLine33)
        Me.pnlHtsB06x02x02.Controls.Add(Me.JalnorexLine12)
        Me.pnlHtsB06x02x02.Controls.Add(Me.JalnorexLine40)
        Me.pnlHtsB06x02x02.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlHtsB06x02x02.Location = New System.Drawing.Point(5, 36)
        Me.pnlHtsB06x02x02.Name = "pnlHtsB06x02x02"
        Me.pnlHtsB06x02x02.Size = New System.Drawing.Size(842, 468)
        Me.pnlHtsB06x02x02.TabIndex = 90
        '
        'txtMinashiKojoForeignHojinZei
        '
        Me.txtMinashiKojoForeignHojinZei.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtMinashiKojoForeignHojinZei.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtMinashiKojoForeignHojinZei.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtMinashiKojoForeignHojinZei.ControlEffect = CType(2, GrapeCity.Win.Input.ControlEffect)
        Me.txtMinashiKojoForeignHojinZei.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtMinashiKojoForeignHojinZei.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtMinashiKojoForeignHojinZei.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtMinashiKojoForeignHojinZei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtMinashiKojoForeignHojinZei.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtMinashiKojoForeignHojinZei.Location = New System.Drawing.Point(271, 207)
        Me.txtMinashiKojoForeignHojinZei.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtMinashiKojoForeignHojinZei.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtMinashiKojoForeignHojinZei.Name = "txtMinashiKojoForeignHojinZei"
        Me.txtMinashiKojoForeignHojinZei.ReadOnly = True
        Me.txtMinashiKojoForeignHojinZei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtMinashiKojoForeignHojinZei.Size = New System.Drawing.Size(137, 21)
        Me.txtMinashiKojoForeignHojinZei.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtMinashiKojoForeignHojinZei.TabIndex = 6
        Me.txtMinashiKojoForeignHojinZei.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtMinashiKojoForeignHojinZei.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtMinashiKojoForeignHojinZei.Value = Nothing
        '
        'txtNofuKojoForeignHojinZei
        '
        Me.txtNofuKojoForeignHojinZei.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtNofuKojoForeignHojinZei.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNofuKojoForeignHojinZei.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtNofuKojoForeignHojinZei.ControlEffect = CType(2, GrapeCity.Win.Input.ControlEffect)
        Me.txtNofuKojoForeignHojinZei.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtNofuKojoForeignHojinZei.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtNofuKojoForeignHojinZei.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNofuKojoForeignHojinZei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNofuKojoForeignHojinZei.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtNofuKojoForeignHojinZei.Location = New System.Drawing.Point(271, 36)
        Me.txtNofuKojoForeignHojinZei.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNofuKojoForeignHojinZei.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNofuKojoForeignHojinZei.Name = "txtNofuKojoForeignHojinZei"
        Me.txtNofuKojoForeignHojinZei.ReadOnly = True
        Me.txtNofuKojoForeignHojinZei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtNofuKojoForeignHojinZei.Size = New System.Drawing.Size(137, 21)
        Me.txtNofuKojoForeignHojinZei.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNofuKojoForeignHojinZei.TabIndex = 1
        Me.txtNofuKojoForeignHojinZei.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtNofuKojoForeignHojinZei.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtNofuKojoForeignHojinZei.Value = Nothing
        '
        'lblNofuRishiKojoForeignHojinZei2
        '
        UltraAppearance1.TextVAlignAsString = "Middle"
        Me.lblNofuRishiKojoForeignHojinZei2.Appearance = UltraAppearance1
        Me.lblNofuRishiKojoForeignHojinZei2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNofuRishiKojoForeignHojinZei2.JustifyFull = True
        Me.lblNofuRishiKojoForeignHojinZei2.JustifyPaddingLeft = 1
        Me.lblNofuRishiKojoForeignHojinZei2.JustifyPaddingRight = 1
        Me.lblNofuRishiKojoForeignHojinZei2.Location = New System.Drawing.Point(53, 126)
        Me.lblNofuRishiKojoForeignHojinZei2.Name = "lblNofuRishiKojoForeignHojinZei2"
        Me.lblNofuRishiKojoForeignHojinZei2.Size = New System.Drawing.Size(187, 18)
        Me.lblNofuRishiKojoForeignHojinZei2.TabIndex = 865
        Me.lblNofuRishiKojoForeignHojinZei2.Text = "外国法人税額"
        '
        'lblMinashiRishiKojoForeignHojinZei4
        '
        UltraAppearance2.TextVAlignAsString = "Middle"
        Me.lblMinashiRishiKojoForeignHojinZei4.Appearance = UltraAppearance2
        Me.lblMinashiRishiKojoForeignHojinZei4.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMinashiRishiKojoForeignHojinZei4.JustifyPaddingLeft = 5
        Me.lblMinashiRishiKojoForeignHojinZei4.JustifyPaddingRight = 5
        Me.lblMinashiRishiKojoForeignHojinZei4.Location = New System.Drawing.Point(80, 316)
        Me.lblMinashiRishiKojoForeignHojinZei4.Name = "lblMinashiRishiKojoForeignHojinZei4"
        Me.lblMinashiRishiKojoForeignHojinZei4.Size = New System.Drawing.Size(124, 15)
        Me.lblMinashiRishiKojoForeignHojinZei4.TabIndex = 935
        Me.lblMinashiRishiKojoForeignHojinZei4.Text = "(別表六(五)｢15｣)"
        '
        'lblNofuRishiKojoForeignHojinZei4
        '
        UltraAppearance3.TextVAlignAsString = "Middle"
        Me.lblNofuRishiKojoForeignHojinZei4.Appearance = UltraAppearance3
        Me.lblNofuRishiKojoForeignHojinZei4.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNofuRishiKojoForeignHojinZei4.JustifyPaddingLeft = 5
        Me.lblNofuRishiKojoForeignHojinZei4.JustifyPaddingRight = 5
        Me.lblNofuRishiKojoForeignHojinZei4.Location = New System.Drawing.Point(80, 150)
        Me.lblNofuRishiKojoForeignHojinZei4.Name = "lblNofuRishiKojoForeignHojinZei4"
        Me.lblNofuRishiKojoForeignHojinZei4.Size = New System.Drawing.Size(124, 15)
        Me.lblNofuRishiKojoForeignHojinZei4.TabIndex = 934
        Me.lblNofuRishiKojoForeignHojinZei4.Text = "(別表六(五)｢14｣)"
        '
        'txtZenkiGengaku4KiNendoTo
        '
        Me.txtZenkiGengaku4KiNendoTo.ButtonWidth = 11
        Me.txtZenkiGengaku4KiNendoTo.CmbEraWidth = 22
        Me.txtZenkiGengaku4KiNendoTo.CmbNumWidth = 21
        Me.txtZenkiGengaku4KiNendoTo.Day = 0
        Me.txtZenkiGengaku4KiNendoTo.DefaultValue = New Date(CType(0, Long))
        Me.txtZenkiGengaku4KiNendoTo.Era = "令和"
        Me.txtZenkiGengaku4KiNendoTo.EraNumber = 5
        Me.txtZenkiGengaku4KiNendoTo.EraRangeDate = New Date(CType(0, Long))
        Me.txtZenkiGengaku4KiNendoTo.EraSetting = True
        Me.txtZenkiGengaku4KiNendoTo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZenkiGengaku4KiNendoTo.Location = New System.Drawing.Point(465, 574)
        Me.txtZenkiGengaku4KiNendoTo.Month = 0
        Me.txtZenkiGengaku4KiNendoTo.Name = "txtZenkiGengaku4KiNendoTo"
        Me.txtZenkiGengaku4KiNendoTo.Size = New System.Drawing.Size(138, 24)
        Me.txtZenkiGengaku4KiNendoTo.TabIndex = 63
        Me.txtZenkiGengaku4KiNendoTo.Value = New Date(CType(0, Long))
        Me.txtZenkiGengaku4KiNendoTo.Year = 0
        '
        'txtZenkiGengaku4KiNendoFrom
        '
        Me.txtZenkiGengaku4KiNendoFrom.ButtonWidth = 11
        Me.txtZenkiGengaku4KiNendoFrom.CmbEraWidth = 22
        Me.txtZenkiGengaku4KiNendoFrom.CmbNumWidth = 21
        Me.txtZenkiGengaku4KiNendoFrom.Day = 0
        Me.txtZenkiGengaku4KiNendoFrom.DefaultValue = New Date(CType(0, Long))
        Me.txtZenkiGengaku4KiNendoFrom.Era = "令和"
        Me.txtZenkiGengaku4KiNendoFrom.EraNumber = 5
        Me.txtZenkiGengaku4KiNendoFrom.EraRangeDate = New Date(CType(0, Long))
        Me.txtZenkiGengaku4KiNendoFrom.EraSetting = True
        Me.txtZenkiGengaku4KiNendoFrom.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZenkiGengaku4KiNendoFrom.Location = New System.Drawing.Point(465, 543)
        Me.txtZenkiGengaku4KiNendoFrom.Month = 0
        Me.txtZenkiGengaku4KiNendoFrom.Name = "txtZenkiGengaku4KiNendoFrom"
        Me.txtZenkiGengaku4KiNendoFrom.Size = New System.Drawing.Size(138, 24)
        Me.txtZenkiGengaku4KiNendoFrom.TabIndex = 62
        Me.txtZenkiGengaku4KiNendoFrom.Value = New Date(CType(0, Long))
        Me.txtZenkiGengaku4KiNendoFrom.Year = 0
        '
        'txtZenkiGengaku3KiNendoTo
        '
        Me.txtZenkiGengaku3KiNendoTo.ButtonWidth = 11
        Me.txtZenkiGengaku3KiNendoTo.CmbEraWidth = 22
        Me.txtZenkiGengaku3KiNendoTo.CmbNumWidth = 21
        Me.txtZenkiGengaku3KiNendoTo.Day = 0
        Me.txtZenkiGengaku3KiNendoTo.DefaultValue = New Date(CType(0, Long))
        Me.txtZenkiGengaku3KiNendoTo.Era = "令和"
        Me.txtZenkiGengaku3KiNendoTo.EraNumber = 5
        Me.txtZenkiGengaku3KiNendoTo.EraRangeDate = New Date(CType(0, Long))
        Me.txtZenkiGengaku3KiNendoTo.EraSetting = True
        Me.txtZenkiGengaku3KiNendoTo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZenkiGengaku3KiNendoTo.Location = New System.Drawing.Point(465, 501)
        Me.txtZenkiGengaku3KiNendoTo.Month = 0
        Me.txtZenkiGengaku3KiNendoTo.Name = "txtZenkiGengaku3KiNendoTo"
        Me.txtZenkiGengaku3KiNendoTo.Size = New System.Drawing.Size(138, 24)
        Me.txtZenkiGengaku3KiNendoTo.TabIndex = 56
        Me.txtZenkiGengaku3KiNendoTo.Value = New Date(CType(0, Long))
        Me.txtZenkiGengaku3KiNendoTo.Year = 0
        '
        'txtZenkiGengaku3KiNendoFrom
        '
        Me.txtZenkiGengaku3KiNendoFrom.ButtonWidth = 11
        Me.txtZenkiGengaku3KiNendoFrom.CmbEraWidth = 22
        Me.txtZenkiGengaku3KiNendoFrom.CmbNumWidth = 21
        Me.txtZenkiGengaku3KiNendoFrom.Day = 0
        Me.txtZenkiGengaku3KiNendoFrom.DefaultValue = New Date(CType(0, Long))
        Me.txtZenkiGengaku3KiNendoFrom.Era = "令和"
        Me.txtZenkiGengaku3KiNendoFrom.EraNumber = 5
        Me.txtZenkiGengaku3KiNendoFrom.EraRangeDate = New Date(CType(0, Long))
        Me.txtZenkiGengaku3KiNendoFrom.EraSetting = True
        Me.txtZenkiGengaku3KiNendoFrom.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZenkiGengaku3KiNendoFrom.Location = New System.Drawing.Point(465, 470)
        Me.txtZenkiGengaku3KiNendoFrom.Month = 0
        Me.txtZenkiGengaku3KiNendoFrom.Name = "txtZenkiGengaku3KiNendoFrom"
        Me.txtZenkiGengaku3KiNendoFrom.Size = New System.Drawing.Size(138, 24)
        Me.txtZenkiGengaku3KiNendoFrom.TabIndex = 53
        Me.txtZenkiGengaku3KiNendoFrom.Value = New Date(CType(0, Long))
        Me.txtZenkiGengaku3KiNendoFrom.Year = 0
        '
        'txtZenkiGengaku2KiNendoTo
        '
        Me.txtZenkiGengaku2KiNendoTo.ButtonWidth = 11
        Me.txtZenkiGengaku2KiNendoTo.CmbEraWidth = 22
        Me.txtZenkiGengaku2KiNendoTo.CmbNumWidth = 21
        Me.txtZenkiGengaku2KiNendoTo.Day = 0
        Me.txtZenkiGengaku2KiNendoTo.DefaultValue = New Date(CType(0, Long))
        Me.txtZenkiGengaku2KiNendoTo.Era = "令和"
        Me.txtZenkiGengaku2KiNendoTo.EraNumber = 5
        Me.txtZenkiGengaku2KiNendoTo.EraRangeDate = New Date(CType(0, Long))
        Me.txtZenkiGengaku2KiNendoTo.EraSetting = True
        Me.txtZenkiGengaku2KiNendoTo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZenkiGengaku2KiNendoTo.Location = New System.Drawing.Point(465, 424)
        Me.txtZenkiGengaku2KiNendoTo.Month = 0
        Me.txtZenkiGengaku2KiNendoTo.Name = "txtZenkiGengaku2KiNendoTo"
        Me.txtZenkiGengaku2KiNendoTo.Size = New System.Drawing.Size(138, 24)
        Me.txtZenkiGengaku2KiNendoTo.TabIndex = 47
        Me.txtZenkiGengaku2KiNendoTo.Value = New Date(CType(0, Long))
        Me.txtZenkiGengaku2KiNendoTo.Year = 0
        '
        'txtZenkiGengaku2KiNendoFrom
        '
        Me.txtZenkiGengaku2KiNendoFrom.ButtonWidth = 11
        Me.txtZenkiGengaku2KiNendoFrom.CmbEraWidth = 22
        Me.txtZenkiGengaku2KiNendoFrom.CmbNumWidth = 21
        Me.txtZenkiGengaku2KiNendoFrom.Day = 0
        Me.txtZenkiGengaku2KiNendoFrom.DefaultValue = New Date(CType(0, Long))
        Me.txtZenkiGengaku2KiNendoFrom.Era = "令和"
        Me.txtZenkiGengaku2KiNendoFrom.EraNumber = 5
        Me.txtZenkiGengaku2KiNendoFrom.EraRangeDate = New Date(CType(0, Long))
        Me.txtZenkiGengaku2KiNendoFrom.EraSetting = True
        Me.txtZenkiGengaku2KiNendoFrom.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZenkiGengaku2KiNendoFrom.Location = New System.Drawing.Point(465, 393)
        Me.txtZenkiGengaku2KiNendoFrom.Month = 0
        Me.txtZenkiGengaku2KiNendoFrom.Name = "txtZenkiGengaku2KiNendoFrom"
        Me.txtZenkiGengaku2KiNendoFrom.Size = New System.Drawing.Size(138, 24)
        Me.txtZenkiGengaku2KiNendoFrom.TabIndex = 46
        Me.txtZenkiGengaku2KiNendoFrom.Value = New Date(CType(0, Long))
        Me.txtZenkiGengaku2KiNendoFrom.Year = 0
        '
        'txtZenkiGengaku1KiNendoTo
        '
        Me.txtZenkiGengaku1KiNendoTo.ButtonWidth = 11
        Me.txtZenkiGengaku1KiNendoTo.CmbEraWidth = 22
        Me.txtZenkiGengaku1KiNendoTo.CmbNumWidth = 21
        Me.txtZenkiGengaku1KiNendoTo.Day = 0
        Me.txtZenkiGengaku1KiNendoTo.DefaultValue = New Date(CType(0, Long))
        Me.txtZenkiGengaku1KiNendoTo.Era = "令和"
        Me.txtZenkiGengaku1KiNendoTo.EraNumber = 5
        Me.txtZenkiGengaku1KiNendoTo.EraRangeDate = New Date(CType(0, Long))
        Me.txtZenkiGengaku1KiNendoTo.EraSetting = True
        Me.txtZenkiGengaku1KiNendoTo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZenkiGengaku1KiNendoTo.Location = New System.Drawing.Point(465, 349)
        Me.txtZenkiGengaku1KiNendoTo.Month = 0
        Me.txtZenkiGengaku1KiNendoTo.Name = "txtZenkiGengaku1KiNendoTo"
        Me.txtZenkiGengaku1KiNendoTo.Size = New System.Drawing.Size(138, 24)
        Me.txtZenkiGengaku1KiNendoTo.TabIndex = 40
        Me.txtZenkiGengaku1KiNendoTo.Value = New Date(CType(0, Long))
        Me.txtZenkiGengaku1KiNendoTo.Year = 0
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
    End Sub

End Class

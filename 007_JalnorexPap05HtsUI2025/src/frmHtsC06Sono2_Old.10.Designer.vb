Partial Class frmHtsC06Sono2_Old
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.JalnorexLine68 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine133 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine143 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine95 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine97 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine230 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine219 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblD1Shotokuwari400UnderKazeiGaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblD1ShihonSogaku = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblD1Shotokuwari400UnderKazeiGaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lbllaw72_2_1_2c = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lbllaw72_2_1_2b = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lbllaw72_2_1_2a = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblD1Shotokuwari800Under = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblD1Shotokuwari800Over2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine111 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine112 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine202 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.guiEltaxTeishutsusaki = New Jalnorex.Pap05.Framework.UI.JalnorexGuide(Me.components)
        Me.ZeimuJimushoGuide = New Jalnorex.Pap05.Framework.UI.JalnorexGuide(Me.components)
        CType(Me.grpKoteiGuide, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpKoteiGuide.SuspendLayout()
        CType(Me.cboToDoFuKen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtForeignShotokuKojoGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlHeadNew.SuspendLayout()
        CType(Me.txtKimatsuShihonGassan, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHiChushoHojinKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHeadKaisanShihonKingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHeadKimatsuShihonKingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHeadShinkokuKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHeadJimusho, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHeadShumoku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHeadHojinFuri, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHeadDaiFuri, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHeadDaiName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHeadKeiriName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyoNendoFr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyoNendoTo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShinkoku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtD1Shotokuwari400UnderKazeiGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtD1Shotokuwari400UnderZeiGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtD1ShotokuwariSogakuKazeiGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiStandardShitohitokuZeigaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiStandardZeigaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHojinZeiwariRitsu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKintowariNenGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKintowariJimushoTsuki, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTokyoSpecialKazeiRitsu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTokyoshichosonlKazeiRitsu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtD1Shotokuwari800UnderKazeiGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtD1Shotokuwari800OverKazeiGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtD1ShotokuwariKazeiTotalGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtD1ShotokuwariKeigenKazeiGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtD1Shotokuwari800UnderZeiGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtD1Shotokuwari800OverZeiGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtD1ShotokuwariKeigenZeiGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiStandardSpecialKojoGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiStandardKampuKojoGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKazeiHojinZei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBunkatsuKazeiGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHojinZeiwariGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSashihikiHojinZeiwariGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKintowariNofuKintowariGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSashihikiDofukenminZei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTokyoSpecialKazeiGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTokyoSpecialKazeiZei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTokyoshichosonKazeiGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTokyoshichosonlKazeiZei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMikomiNofuZei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHeadAddress1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHeadAddress2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHeadHojin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKintowariNenKintowariGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHeadHojinNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlKoban2New.SuspendLayout()
        CType(Me.txtHeadZeiJimusho, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNofuDofukenminZei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEltaxTeishutsusaki, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEltaxTeishutsusakiGuide, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShinkokuKisoDateYear, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShinkokuKisoDateMonth, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShinkokuKisoDateDay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShinkokuKisoKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKeiriSekininshaFurigana, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHeadSeiri, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKimatsuShihonto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHojinNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTokuteiKifuKojoGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtD3ShotokuwariSogaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtD3ShotokuwariKazeiGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtD3ShunyuSogaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtD3ShunyuKazeiGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtD3ShotokuwariZeiGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtD3ShunyuZeiGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyoTokuteiKifuKojoGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyoZeiTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSashihikiJigyoZeiGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtD1ChukanShotokuwariGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtD3ChukanShotokuwariGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSozeiJigyoZeiKojoGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNofuJigyoZeiGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtD1NofuJigyoZeiShotokuwariGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtD3NofuJigyoZeiShotokuwariGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtD3NofuJigyoZeiShunyuGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNofuJigyoZeiMikomiGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSashihikiJigyoZei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShotokuwariKazei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShotokuwariZeigaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShunyuwariKazei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShunyuwariZeigaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotalChihohoujin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKasoukeiriKojogaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTokiChihohojinUp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSozeiJoyakuKoujogaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNofusubekiTokubetsuzeigaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMikomiNofuGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSashihiki, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSashihikiTokubetsuZeiGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShotokuGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChoshuYuyoZeiGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKampuKinyuBankName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKampuKinyuShitenName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKampuKinyuYokinName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKampuKinyuKozaNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKanpuchukanNofuGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHeadKimatsuKobetsuShihonKingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHojinZei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKaisaniDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEnchoJigyoZei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEnchoHojinZei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHojinShinkokuShurui, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCalcKikanFr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCalcKikanTo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtYokuChukan, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKokugaiKanren, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJimushoName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtZeirishiName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKakuteiToukiJigyoZeiChukanGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKasoKeiriJigyoZeiKojoGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtD3ChukanShunyuGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlHtsC06.SuspendLayout()
        CType(Me.txtD1ChukanShihonGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChohyoSakuseiKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboChohyoSakuseiAutoHandanKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtD1FukakachiZeiRitsu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtD1ShihonZeiRitsu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtD3ShihonZeiRitsu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtD3FukakachiZeiRitsu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtD3ShotokuwariZeiRitsu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtD3NofuJigyoZeiFukakachiGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtD3NofuJigyoZeiShihonGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtD1NofuJigyoZeiShihonGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtD1NofuJigyoZeiFukakachiGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtD3ChukanFukakachiGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtD3ChukanShihonGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtD1ChukanFukakachiGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtD3ShihonZeiGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtD3FukakachiZeiGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtD1ShihonZeiGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtD1FukakachiZeiGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtD3FukakachiSogaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtD3FukakachiKazeiGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtD3ShihonSogaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtD3ShihonKazeiGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtD1FukakachiSogaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtD1FukakachiKazeiGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtD1ShihonSogaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtD1ShihonKazeiGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtD3ShunyuZeiRitsu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShunyuwariZeiritsu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShotokuwariZeiritsu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtD1Shotokuwari400UnderZeiRitsu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtD1Shotokuwari800OverZeiRitsu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtD1Shotokuwari800UnderZeiRitsu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtD1ShotokuwariKeigenZeiRitsu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtToukiChihohoujin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKakuteiToukiHojinZeiwariGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKintowariKakuteiKintowariGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKintowariKakuteiKintowariChukanGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKakuteiToukiHojinZeiwariChukanGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKakuteiToukiJigyoZeiGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtD1ShotokuwariZeiTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNofuHojinZeiwariGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKasoKeiriHojinZeiwariKojoGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtForeignHojinKojoGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSozeiHojinZeiwariKojoGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnAffirmation
        '
        Me.btnAffirmation.Location = New System.Drawing.Point(729, 544)
        Me.btnAffirmation.MoveShiftEnter = True
        Me.btnAffirmation.TabIndex = 83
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
        Me.lblKoteiGuide.Size = New System.Drawing.Size(709, 74)
        Me.lblKoteiGuide.TabIndex = 1
        Me.lblKoteiGuide.TabStop = False
        Me.lblKoteiGuide.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblKingaku42
        '
        Appearance11.TextVAlignAsString = "Middle"
        Me.lblKingaku42.Appearance = Appearance11
        Me.lblKingaku42.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKingaku42.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKingaku42.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku42.JustifyFull = True
        Me.lblKingaku42.Location = New System.Drawing.Point(0, 0)
        Me.lblKingaku42.Name = "lblKingaku42"
        Me.lblKingaku42.Size = New System.Drawing.Size(128, 26)
        Me.lblKingaku42.TabIndex = 1758
        Me.lblKingaku42.Text = "資本等の金額"
        '
        'lblKingaku41
        '
        Appearance17.TextVAlignAsString = "Middle"
        Me.lblKingaku41.Appearance = Appearance17
        Me.lblKingaku41.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKingaku41.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKingaku41.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku41.JustifyFull = True
        Me.lblKingaku41.Location = New System.Drawing.Point(0, 0)
        Me.lblKingaku41.Name = "lblKingaku41"
        Me.lblKingaku41.Size = New System.Drawing.Size(128, 26)
        Me.lblKingaku41.TabIndex = 1757
        Me.lblKingaku41.Text = "資本等の金額総額"
        '
        'lblKingaku02
        '
        Appearance20.TextVAlignAsString = "Middle"
        Me.lblKingaku02.Appearance = Appearance20
        Me.lblKingaku02.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKingaku02.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKingaku02.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku02.Location = New System.Drawing.Point(0, 0)
        Me.lblKingaku02.Name = "lblKingaku02"
        Me.lblKingaku02.Size = New System.Drawing.Size(164, 30)
        Me.lblKingaku02.TabIndex = 1797
        Me.lblKingaku02.Text = "試験研究費の増加額等又は教育訓練儀の増加額等に係る法人税額の特別控除額"
        '
        'lblFormTitle
        '
        Me.lblFormTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Bold)
        Me.lblFormTitle.Location = New System.Drawing.Point(8, 8)
        Me.lblFormTitle.Name = "lblFormTitle"
        Me.lblFormTitle.Size = New System.Drawing.Size(457, 20)
        Me.lblFormTitle.TabIndex = 0
        Me.lblFormTitle.Text = "第六号様式(その２)　道府県民税・事業税等の確定申告書"
        '
        'lblToDoFuKenSerect
        '
        Appearance23.TextHAlignAsString = "Left"
        Appearance23.TextVAlignAsString = "Middle"
        Me.lblToDoFuKenSerect.Appearance = Appearance23
        Me.lblToDoFuKenSerect.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.lblToDoFuKenSerect.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblToDoFuKenSerect.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.lblToDoFuKenSerect.Location = New System.Drawing.Point(484, 8)
        Me.lblToDoFuKenSerect.Name = "lblToDoFuKenSerect"
        Me.lblToDoFuKenSerect.Size = New System.Drawing.Size(100, 20)
        Me.lblToDoFuKenSerect.TabIndex = 1712
        Me.lblToDoFuKenSerect.Text = "都道府県選択"
        '
        'cboToDoFuKen
        '
        Me.cboToDoFuKen.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboToDoFuKen.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboToDoFuKen.Location = New System.Drawing.Point(584, 8)
        Me.cboToDoFuKen.MaxDropDownItems = 15
        Me.cboToDoFuKen.Name = "cboToDoFuKen"
        Me.cboToDoFuKen.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.PreviousControl, GrapeCity.Win.Input.KeyActions)})
        Me.cboToDoFuKen.Size = New System.Drawing.Size(120, 20)
        Me.cboToDoFuKen.TabIndex = 0
        Me.cboToDoFuKen.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.cboToDoFuKen.Value = ""
        '
        'lblPlate3
        '
        Appearance2.TextHAlignAsString = "Center"
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblPlate3.Appearance = Appearance2
        Me.lblPlate3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.lblPlate3.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblPlate3.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblPlate3.Location = New System.Drawing.Point(-4, 1817)
        Me.lblPlate3.Name = "lblPlate3"
        Me.lblPlate3.Size = New System.Drawing.Size(833, 87)
        Me.lblPlate3.TabIndex = 2995
        '
        'lblYokuChukanShinkoku
        '
        Appearance4.TextVAlignAsString = "Middle"
        Me.lblYokuChukanShinkoku.Appearance = Appearance4
        Me.lblYokuChukanShinkoku.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblYokuChukanShinkoku.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblYokuChukanShinkoku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYokuChukanShinkoku.JustifyFull = True
        Me.lblYokuChukanShinkoku.Location = New System.Drawing.Point(510, 1788)
        Me.lblYokuChukanShinkoku.Name = "lblYokuChukanShinkoku"
        Me.lblYokuChukanShinkoku.Size = New System.Drawing.Size(128, 24)
        Me.lblYokuChukanShinkoku.TabIndex = 2985
        Me.lblYokuChukanShinkoku.Text = "翌期の中間申告の要否"
        '
        'lblKokugaiKanrensha
        '
        Appearance10.TextHAlignAsString = "Center"
        Appearance10.TextVAlignAsString = "Middle"
        Me.lblKokugaiKanrensha.Appearance = Appearance10
        Me.lblKokugaiKanrensha.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKokugaiKanrensha.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKokugaiKanrensha.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKokugaiKanrensha.JustifyFull = True
        Me.lblKokugaiKanrensha.Location = New System.Drawing.Point(666, 1788)
        Me.lblKokugaiKanrensha.Name = "lblKokugaiKanrensha"
        Me.lblKokugaiKanrensha.Size = New System.Drawing.Size(128, 24)
        Me.lblKokugaiKanrensha.TabIndex = 2987
        Me.lblKokugaiKanrensha.Text = "国外関連者の有無"
        '
        'lbKaisaniDate
        '
        Appearance5.TextVAlignAsString = "Middle"
        Me.lbKaisaniDate.Appearance = Appearance5
        Me.lbKaisaniDate.BackColorInternal = System.Drawing.Color.Transparent
        Me.lbKaisaniDate.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lbKaisaniDate.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbKaisaniDate.JustifyFull = True
        Me.lbKaisaniDate.Location = New System.Drawing.Point(512, 1568)
        Me.lbKaisaniDate.Name = "lbKaisaniDate"
        Me.lbKaisaniDate.Size = New System.Drawing.Size(190, 26)
        Me.lbKaisaniDate.TabIndex = 2969
        Me.lbKaisaniDate.Text = "解散の日"
        '
        'lblKessanKakuteiDate
        '
        Appearance21.TextVAlignAsString = "Middle"
        Me.lblKessanKakuteiDate.Appearance = Appearance21
        Me.lblKessanKakuteiDate.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKessanKakuteiDate.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKessanKakuteiDate.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKessanKakuteiDate.JustifyFull = True
        Me.lblKessanKakuteiDate.Location = New System.Drawing.Point(512, 1533)
        Me.lblKessanKakuteiDate.Name = "lblKessanKakuteiDate"
        Me.lblKessanKakuteiDate.Size = New System.Drawing.Size(190, 26)
        Me.lblKessanKakuteiDate.TabIndex = 2967
        Me.lblKessanKakuteiDate.Text = "決算確定の日"
        '
        'lblHeadKimatsuKobetsuShihonKingaku1
        '
        Appearance13.TextVAlignAsString = "Middle"
        Me.lblHeadKimatsuKobetsuShihonKingaku1.Appearance = Appearance13
        Me.lblHeadKimatsuKobetsuShihonKingaku1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHeadKimatsuKobetsuShihonKingaku1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHeadKimatsuKobetsuShihonKingaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHeadKimatsuKobetsuShihonKingaku1.JustifyFull = True
        Me.lblHeadKimatsuKobetsuShihonKingaku1.Location = New System.Drawing.Point(512, 1461)
        Me.lblHeadKimatsuKobetsuShihonKingaku1.Name = "lblHeadKimatsuKobetsuShihonKingaku1"
        Me.lblHeadKimatsuKobetsuShihonKingaku1.Size = New System.Drawing.Size(190, 14)
        Me.lblHeadKimatsuKobetsuShihonKingaku1.TabIndex = 2961
        Me.lblHeadKimatsuKobetsuShihonKingaku1.Text = "法人税の期末現在の資本金等の額"
        '
        'lblKozaBango
        '
        Appearance15.TextVAlignAsString = "Middle"
        Me.lblKozaBango.Appearance = Appearance15
        Me.lblKozaBango.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKozaBango.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKozaBango.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKozaBango.Location = New System.Drawing.Point(611, 1423)
        Me.lblKozaBango.Name = "lblKozaBango"
        Me.lblKozaBango.Size = New System.Drawing.Size(104, 23)
        Me.lblKozaBango.TabIndex = 2957
        Me.lblKozaBango.Text = "口座番号(　　　　)"
        '
        'lblKanpuShiharai
        '
        Appearance8.TextVAlignAsString = "Middle"
        Me.lblKanpuShiharai.Appearance = Appearance8
        Me.lblKanpuShiharai.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKanpuShiharai.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKanpuShiharai.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKanpuShiharai.Location = New System.Drawing.Point(529, 1363)
        Me.lblKanpuShiharai.Name = "lblKanpuShiharai"
        Me.lblKanpuShiharai.Size = New System.Drawing.Size(77, 86)
        Me.lblKanpuShiharai.TabIndex = 2951
        Me.lblKanpuShiharai.Text = "還付を受けよう" & Global.Microsoft.VisualBasic.Chr(13) & Global.Microsoft.VisualBasic.Chr(10) & "とする金融機関" & Global.Microsoft.VisualBasic.Chr(13) & Global.Microsoft.VisualBasic.Chr(10) & "及び支払方法"
        '
        'lblKanpuchukanNofuGaku
        '
        Appearance19.TextVAlignAsString = "Middle"
        Me.lblKanpuchukanNofuGaku.Appearance = Appearance19
        Me.lblKanpuchukanNofuGaku.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKanpuchukanNofuGaku.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKanpuchukanNofuGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKanpuchukanNofuGaku.JustifyFull = True
        Me.lblKanpuchukanNofuGaku.Location = New System.Drawing.Point(531, 1337)
        Me.lblKanpuchukanNofuGaku.Name = "lblKanpuchukanNofuGaku"
        Me.lblKanpuchukanNofuGaku.Size = New System.Drawing.Size(148, 26)
        Me.lblKanpuchukanNofuGaku.TabIndex = 2949
        Me.lblKanpuchukanNofuGaku.Text = "中間納付額"
        '
        'lblChoshuYuyoZeiGaku
        '
        Appearance16.TextVAlignAsString = "Middle"
        Me.lblChoshuYuyoZeiGaku.Appearance = Appearance16
        Me.lblChoshuYuyoZeiGaku.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblChoshuYuyoZeiGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblChoshuYuyoZeiGaku.Location = New System.Drawing.Point(512, 1302)
        Me.lblChoshuYuyoZeiGaku.Name = "lblChoshuYuyoZeiGaku"
        Me.lblChoshuYuyoZeiGaku.Size = New System.Drawing.Size(167, 30)
        Me.lblChoshuYuyoZeiGaku.TabIndex = 2945
        Me.lblChoshuYuyoZeiGaku.Text = "法第15条の4の徴収猶予を受けようとする税額"
        '
        'lblShotokuGaku2
        '
        Appearance12.TextVAlignAsString = "Middle"
        Me.lblShotokuGaku2.Appearance = Appearance12
        Me.lblShotokuGaku2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblShotokuGaku2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblShotokuGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblShotokuGaku2.Location = New System.Drawing.Point(512, 1269)
        Me.lblShotokuGaku2.Name = "lblShotokuGaku2"
        Me.lblShotokuGaku2.Size = New System.Drawing.Size(171, 32)
        Me.lblShotokuGaku2.TabIndex = 2938
        Me.lblShotokuGaku2.Text = "法人税の所得金額(法人税の　明細書(別表4)の(52))"
        '
        'lblMikomiNofuGaku2
        '
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblMikomiNofuGaku2.Appearance = Appearance3
        Me.lblMikomiNofuGaku2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblMikomiNofuGaku2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblMikomiNofuGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.0!)
        Me.lblMikomiNofuGaku2.Location = New System.Drawing.Point(276, 1758)
        Me.lblMikomiNofuGaku2.Name = "lblMikomiNofuGaku2"
        Me.lblMikomiNofuGaku2.Size = New System.Drawing.Size(80, 18)
        Me.lblMikomiNofuGaku2.TabIndex = 2931
        Me.lblMikomiNofuGaku2.Text = "のうち見込納付額"
        '
        'lblNofusubekiTokubetsuzeigaku2
        '
        Appearance14.TextVAlignAsString = "Middle"
        Me.lblNofusubekiTokubetsuzeigaku2.Appearance = Appearance14
        Me.lblNofusubekiTokubetsuzeigaku2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblNofusubekiTokubetsuzeigaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNofusubekiTokubetsuzeigaku2.JustifyFull = True
        Me.lblNofusubekiTokubetsuzeigaku2.Location = New System.Drawing.Point(2, 1761)
        Me.lblNofusubekiTokubetsuzeigaku2.Name = "lblNofusubekiTokubetsuzeigaku2"
        Me.lblNofusubekiTokubetsuzeigaku2.Size = New System.Drawing.Size(104, 10)
        Me.lblNofusubekiTokubetsuzeigaku2.TabIndex = 2925
        Me.lblNofusubekiTokubetsuzeigaku2.Text = "特別法人事業税額"
        '
        'lblNofusubekiTokubetsuzeigakuCalc3
        '
        Me.lblNofusubekiTokubetsuzeigakuCalc3.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!)
        Me.lblNofusubekiTokubetsuzeigakuCalc3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblNofusubekiTokubetsuzeigakuCalc3.IsEllipse = True
        Me.lblNofusubekiTokubetsuzeigakuCalc3.Location = New System.Drawing.Point(34, 1770)
        Me.lblNofusubekiTokubetsuzeigakuCalc3.Name = "lblNofusubekiTokubetsuzeigakuCalc3"
        Me.lblNofusubekiTokubetsuzeigakuCalc3.Size = New System.Drawing.Size(12, 12)
        Me.lblNofusubekiTokubetsuzeigakuCalc3.TabIndex = 2926
        Me.lblNofusubekiTokubetsuzeigakuCalc3.TabStop = False
        Me.lblNofusubekiTokubetsuzeigakuCalc3.Text = "70"
        Me.lblNofusubekiTokubetsuzeigakuCalc3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNofusubekiTokubetsuzeigaku
        '
        Appearance9.TextVAlignAsString = "Middle"
        Me.lblNofusubekiTokubetsuzeigaku.Appearance = Appearance9
        Me.lblNofusubekiTokubetsuzeigaku.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblNofusubekiTokubetsuzeigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNofusubekiTokubetsuzeigaku.JustifyFull = True
        Me.lblNofusubekiTokubetsuzeigaku.Location = New System.Drawing.Point(2, 1753)
        Me.lblNofusubekiTokubetsuzeigaku.Name = "lblNofusubekiTokubetsuzeigaku"
        Me.lblNofusubekiTokubetsuzeigaku.Size = New System.Drawing.Size(104, 8)
        Me.lblNofusubekiTokubetsuzeigaku.TabIndex = 2924
        Me.lblNofusubekiTokubetsuzeigaku.Text = "この申告により納付すべき"
        '
        'lblNofusubekiTokubetsuzeigakuCalc4
        '
        Appearance18.TextHAlignAsString = "Center"
        Appearance18.TextVAlignAsString = "Middle"
        Me.lblNofusubekiTokubetsuzeigakuCalc4.Appearance = Appearance18
        Me.lblNofusubekiTokubetsuzeigakuCalc4.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblNofusubekiTokubetsuzeigakuCalc4.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblNofusubekiTokubetsuzeigakuCalc4.Font = New System.Drawing.Font("ＭＳ ゴシック", 3.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNofusubekiTokubetsuzeigakuCalc4.Location = New System.Drawing.Point(50, 1772)
        Me.lblNofusubekiTokubetsuzeigakuCalc4.Name = "lblNofusubekiTokubetsuzeigakuCalc4"
        Me.lblNofusubekiTokubetsuzeigakuCalc4.Size = New System.Drawing.Size(4, 10)
        Me.lblNofusubekiTokubetsuzeigakuCalc4.TabIndex = 2927
        Me.lblNofusubekiTokubetsuzeigakuCalc4.Text = "－"
        '
        'lblNofusubekiTokubetsuzeigakuCalc5
        '
        Me.lblNofusubekiTokubetsuzeigakuCalc5.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!)
        Me.lblNofusubekiTokubetsuzeigakuCalc5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblNofusubekiTokubetsuzeigakuCalc5.IsEllipse = True
        Me.lblNofusubekiTokubetsuzeigakuCalc5.Location = New System.Drawing.Point(59, 1770)
        Me.lblNofusubekiTokubetsuzeigakuCalc5.Name = "lblNofusubekiTokubetsuzeigakuCalc5"
        Me.lblNofusubekiTokubetsuzeigakuCalc5.Size = New System.Drawing.Size(12, 12)
        Me.lblNofusubekiTokubetsuzeigakuCalc5.TabIndex = 2928
        Me.lblNofusubekiTokubetsuzeigakuCalc5.TabStop = False
        Me.lblNofusubekiTokubetsuzeigakuCalc5.Text = "71"
        Me.lblNofusubekiTokubetsuzeigakuCalc5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNofusubekiTokubetsuzeigakuCalc6
        '
        Appearance24.TextHAlignAsString = "Center"
        Appearance24.TextVAlignAsString = "Middle"
        Me.lblNofusubekiTokubetsuzeigakuCalc6.Appearance = Appearance24
        Me.lblNofusubekiTokubetsuzeigakuCalc6.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblNofusubekiTokubetsuzeigakuCalc6.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblNofusubekiTokubetsuzeigakuCalc6.Font = New System.Drawing.Font("ＭＳ ゴシック", 3.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNofusubekiTokubetsuzeigakuCalc6.Location = New System.Drawing.Point(76, 1772)
        Me.lblNofusubekiTokubetsuzeigakuCalc6.Name = "lblNofusubekiTokubetsuzeigakuCalc6"
        Me.lblNofusubekiTokubetsuzeigakuCalc6.Size = New System.Drawing.Size(4, 10)
        Me.lblNofusubekiTokubetsuzeigakuCalc6.TabIndex = 2929
        Me.lblNofusubekiTokubetsuzeigakuCalc6.Text = "－"
        '
        'lblNofusubekiTokubetsuzeigakuCalc7
        '
        Me.lblNofusubekiTokubetsuzeigakuCalc7.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!)
        Me.lblNofusubekiTokubetsuzeigakuCalc7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblNofusubekiTokubetsuzeigakuCalc7.IsEllipse = True
        Me.lblNofusubekiTokubetsuzeigakuCalc7.Location = New System.Drawing.Point(85, 1770)
        Me.lblNofusubekiTokubetsuzeigakuCalc7.Name = "lblNofusubekiTokubetsuzeigakuCalc7"
        Me.lblNofusubekiTokubetsuzeigakuCalc7.Size = New System.Drawing.Size(12, 12)
        Me.lblNofusubekiTokubetsuzeigakuCalc7.TabIndex = 2930
        Me.lblNofusubekiTokubetsuzeigakuCalc7.TabStop = False
        Me.lblNofusubekiTokubetsuzeigakuCalc7.Text = "72"
        Me.lblNofusubekiTokubetsuzeigakuCalc7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSozeiJoyakuKoujogaku2
        '
        Appearance6.TextVAlignAsString = "Middle"
        Me.lblSozeiJoyakuKoujogaku2.Appearance = Appearance6
        Me.lblSozeiJoyakuKoujogaku2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblSozeiJoyakuKoujogaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!)
        Me.lblSozeiJoyakuKoujogaku2.JustifyFull = True
        Me.lblSozeiJoyakuKoujogaku2.Location = New System.Drawing.Point(255, 1736)
        Me.lblSozeiJoyakuKoujogaku2.Name = "lblSozeiJoyakuKoujogaku2"
        Me.lblSozeiJoyakuKoujogaku2.Size = New System.Drawing.Size(103, 14)
        Me.lblSozeiJoyakuKoujogaku2.TabIndex = 2923
        Me.lblSozeiJoyakuKoujogaku2.Text = "特別法人事業税額の控除額"
        '
        'lblSozeiJoyakuKoujogaku
        '
        Appearance7.TextVAlignAsString = "Middle"
        Me.lblSozeiJoyakuKoujogaku.Appearance = Appearance7
        Me.lblSozeiJoyakuKoujogaku.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblSozeiJoyakuKoujogaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!)
        Me.lblSozeiJoyakuKoujogaku.JustifyFull = True
        Me.lblSozeiJoyakuKoujogaku.Location = New System.Drawing.Point(255, 1722)
        Me.lblSozeiJoyakuKoujogaku.Name = "lblSozeiJoyakuKoujogaku"
        Me.lblSozeiJoyakuKoujogaku.Size = New System.Drawing.Size(103, 15)
        Me.lblSozeiJoyakuKoujogaku.TabIndex = 2922
        Me.lblSozeiJoyakuKoujogaku.Text = "租税条約の実施に係る"
        '
        'lblToukiChihohoujin
        '
        Appearance22.TextVAlignAsString = "Middle"
        Me.lblToukiChihohoujin.Appearance = Appearance22
        Me.lblToukiChihohoujin.BackColorInternal = System.Drawing.Color.Transparent
        '
        'JalnorexLine68
        '
        Me.JalnorexLine68.FromPoint = New System.Drawing.Point(259, 1510)
        Me.JalnorexLine68.Name = "JalnorexLine68"
        Me.JalnorexLine68.ToPoint = New System.Drawing.Point(259, 1519)
        '
        'JalnorexLine133
        '
        Me.JalnorexLine133.FromPoint = New System.Drawing.Point(259, 1363)
        Me.JalnorexLine133.Name = "JalnorexLine133"
        Me.JalnorexLine133.ToPoint = New System.Drawing.Point(259, 1510)
        '
        'JalnorexLine143
        '
        Me.JalnorexLine143.FromPoint = New System.Drawing.Point(259, 1519)
        Me.JalnorexLine143.Name = "JalnorexLine143"
        Me.JalnorexLine143.ToPoint = New System.Drawing.Point(259, 1771)
        '
        'JalnorexLine95
        '
        Me.JalnorexLine95.FromPoint = New System.Drawing.Point(259, 1307)
        Me.JalnorexLine95.Name = "JalnorexLine95"
        Me.JalnorexLine95.ToPoint = New System.Drawing.Point(259, 1363)
        '
        'JalnorexLine97
        '
        Me.JalnorexLine97.FromPoint = New System.Drawing.Point(259, 1292)
        Me.JalnorexLine97.Name = "JalnorexLine97"
        Me.JalnorexLine97.ToPoint = New System.Drawing.Point(259, 1301)
        '
        'JalnorexLine230
        '
        Me.JalnorexLine230.FromPoint = New System.Drawing.Point(259, 1727)
        Me.JalnorexLine230.Name = "JalnorexLine230"
        Me.JalnorexLine230.ToPoint = New System.Drawing.Point(259, 1771)
        '
        'JalnorexLine219
        '
        Me.JalnorexLine219.FromPoint = New System.Drawing.Point(259, 1619)
        Me.JalnorexLine219.Name = "JalnorexLine219"
        Me.JalnorexLine219.ToPoint = New System.Drawing.Point(259, 1727)
        '
        'lblD1Shotokuwari400UnderKazeiGaku1
        '
        Me.lblD1Shotokuwari400UnderKazeiGaku1.Location = New System.Drawing.Point(1235, 188)
        Me.lblD1Shotokuwari400UnderKazeiGaku1.Name = "lblD1Shotokuwari400UnderKazeiGaku1"
        Me.lblD1Shotokuwari400UnderKazeiGaku1.Size = New System.Drawing.Size(27, 20)
        Me.lblD1Shotokuwari400UnderKazeiGaku1.TabIndex = 3101
        Me.lblD1Shotokuwari400UnderKazeiGaku1.Text = "(1)"
        Me.lblD1Shotokuwari400UnderKazeiGaku1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblD1ShihonSogaku
        '
        Me.lblD1ShihonSogaku.Location = New System.Drawing.Point(932, 257)
        Me.lblD1ShihonSogaku.Name = "lblD1ShihonSogaku"
        Me.lblD1ShihonSogaku.Size = New System.Drawing.Size(27, 10)
        Me.lblD1ShihonSogaku.TabIndex = 3093
        Me.lblD1ShihonSogaku.Text = "(12)"
        Me.lblD1ShihonSogaku.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblD1Shotokuwari400UnderKazeiGaku2
        '
        Me.lblD1Shotokuwari400UnderKazeiGaku2.Location = New System.Drawing.Point(1235, 344)
        Me.lblD1Shotokuwari400UnderKazeiGaku2.Name = "lblD1Shotokuwari400UnderKazeiGaku2"
        Me.lblD1Shotokuwari400UnderKazeiGaku2.Size = New System.Drawing.Size(27, 20)
        Me.lblD1Shotokuwari400UnderKazeiGaku2.TabIndex = 3104
        Me.lblD1Shotokuwari400UnderKazeiGaku2.Text = "(1)"
        Me.lblD1Shotokuwari400UnderKazeiGaku2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbllaw72_2_1_2c
        '
        Me.lbllaw72_2_1_2c.Location = New System.Drawing.Point(1235, 448)
        Me.lbllaw72_2_1_2c.Name = "lbllaw72_2_1_2c"
        Me.lbllaw72_2_1_2c.Size = New System.Drawing.Size(27, 20)
        Me.lbllaw72_2_1_2c.TabIndex = 3111
        Me.lbllaw72_2_1_2c.Text = "(2)"
        Me.lbllaw72_2_1_2c.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbllaw72_2_1_2b
        '
        Me.lbllaw72_2_1_2b.Location = New System.Drawing.Point(1235, 416)
        Me.lbllaw72_2_1_2b.Name = "lbllaw72_2_1_2b"
        Me.lbllaw72_2_1_2b.Size = New System.Drawing.Size(27, 20)
        Me.lbllaw72_2_1_2b.TabIndex = 3110
        Me.lbllaw72_2_1_2b.Text = "(1)"
        Me.lbllaw72_2_1_2b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbllaw72_2_1_2a
        '
        Me.lbllaw72_2_1_2a.Location = New System.Drawing.Point(1235, 384)
        Me.lbllaw72_2_1_2a.Name = "lbllaw72_2_1_2a"
        Me.lbllaw72_2_1_2a.Size = New System.Drawing.Size(27, 20)
        Me.lbllaw72_2_1_2a.TabIndex = 3109
        Me.lbllaw72_2_1_2a.Text = "(1)"
        Me.lbllaw72_2_1_2a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblD1Shotokuwari800Under
        '
        Me.lblD1Shotokuwari800Under.Location = New System.Drawing.Point(1235, 354)
        Me.lblD1Shotokuwari800Under.Name = "lblD1Shotokuwari800Under"
        Me.lblD1Shotokuwari800Under.Size = New System.Drawing.Size(27, 20)
        Me.lblD1Shotokuwari800Under.TabIndex = 3105
        Me.lblD1Shotokuwari800Under.Text = "(1)"
        Me.lblD1Shotokuwari800Under.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblD1Shotokuwari800Over2
        '
        Me.lblD1Shotokuwari800Over2.Location = New System.Drawing.Point(1235, 364)
        Me.lblD1Shotokuwari800Over2.Name = "lblD1Shotokuwari800Over2"
        Me.lblD1Shotokuwari800Over2.Size = New System.Drawing.Size(27, 20)
        Me.lblD1Shotokuwari800Over2.TabIndex = 3106
        Me.lblD1Shotokuwari800Over2.Text = "(1)"
        Me.lblD1Shotokuwari800Over2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'JalnorexLine111
        '
        Me.JalnorexLine111.FromPoint = New System.Drawing.Point(259, 1238)
        Me.JalnorexLine111.Name = "JalnorexLine111"
        Me.JalnorexLine111.ToPoint = New System.Drawing.Point(259, 1269)
        '
        'JalnorexLine112
        '
        Me.JalnorexLine112.FromPoint = New System.Drawing.Point(259, 1301)
        Me.JalnorexLine112.Name = "JalnorexLine112"
        Me.JalnorexLine112.ToPoint = New System.Drawing.Point(259, 1307)
        '
        'JalnorexLine202
        '
        Me.JalnorexLine202.FromPoint = New System.Drawing.Point(259, 1301)
        Me.JalnorexLine202.Name = "JalnorexLine202"
        Me.JalnorexLine202.ToPoint = New System.Drawing.Point(259, 1301)
        '
        'guiEltaxTeishutsusaki
        '
        '
        'ZeimuJimushoGuide
        '
        '
        'frmHtsC06Sono2
        '
        Me.ClientSize = New System.Drawing.Size(1000, 628)
        Me.Name = "frmHtsC06Sono2"
        Me.Text = "第6号様式(その2)　道府県民税・事業税等の確定申告書"
        CType(Me.grpKoteiGuide, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpKoteiGuide.ResumeLayout(False)
        CType(Me.cboToDoFuKen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtForeignShotokuKojoGaku, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlHeadNew.ResumeLayout(False)
        CType(Me.txtKimatsuShihonGassan, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHiChushoHojinKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHeadKaisanShihonKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHeadKimatsuShihonKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHeadShinkokuKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHeadJimusho, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHeadShumoku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHeadHojinFuri, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHeadDaiFuri, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHeadDaiName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHeadKeiriName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoNendoFr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoNendoTo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShinkoku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtD1Shotokuwari400UnderKazeiGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtD1Shotokuwari400UnderZeiGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtD1ShotokuwariSogakuKazeiGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiStandardShitohitokuZeigaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiStandardZeigaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHojinZeiwariRitsu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKintowariNenGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKintowariJimushoTsuki, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokyoSpecialKazeiRitsu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokyoshichosonlKazeiRitsu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtD1Shotokuwari800UnderKazeiGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtD1Shotokuwari800OverKazeiGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtD1ShotokuwariKazeiTotalGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtD1ShotokuwariKeigenKazeiGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtD1Shotokuwari800UnderZeiGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtD1Shotokuwari800OverZeiGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtD1ShotokuwariKeigenZeiGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiStandardSpecialKojoGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiStandardKampuKojoGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiHojinZei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBunkatsuKazeiGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHojinZeiwariGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSashihikiHojinZeiwariGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKintowariNofuKintowariGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSashihikiDofukenminZei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokyoSpecialKazeiGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokyoSpecialKazeiZei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokyoshichosonKazeiGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokyoshichosonlKazeiZei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMikomiNofuZei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHeadAddress1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHeadAddress2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHeadHojin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKintowariNenKintowariGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHeadHojinNumber, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlKoban2New.ResumeLayout(False)
        CType(Me.txtHeadZeiJimusho, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNofuDofukenminZei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEltaxTeishutsusaki, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEltaxTeishutsusakiGuide, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShinkokuKisoDateYear, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShinkokuKisoDateMonth, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShinkokuKisoDateDay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShinkokuKisoKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKeiriSekininshaFurigana, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHeadSeiri, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKimatsuShihonto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHojinNumber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokuteiKifuKojoGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtD3ShotokuwariSogaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtD3ShotokuwariKazeiGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtD3ShunyuSogaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtD3ShunyuKazeiGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtD3ShotokuwariZeiGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtD3ShunyuZeiGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoTokuteiKifuKojoGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoZeiTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSashihikiJigyoZeiGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtD1ChukanShotokuwariGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtD3ChukanShotokuwariGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSozeiJigyoZeiKojoGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNofuJigyoZeiGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtD1NofuJigyoZeiShotokuwariGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtD3NofuJigyoZeiShotokuwariGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtD3NofuJigyoZeiShunyuGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNofuJigyoZeiMikomiGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSashihikiJigyoZei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShotokuwariKazei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShotokuwariZeigaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShunyuwariKazei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShunyuwariZeigaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalChihohoujin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKasoukeiriKojogaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokiChihohojinUp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSozeiJoyakuKoujogaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNofusubekiTokubetsuzeigaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMikomiNofuGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSashihiki, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSashihikiTokubetsuZeiGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShotokuGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChoshuYuyoZeiGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKampuKinyuBankName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKampuKinyuShitenName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKampuKinyuYokinName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKampuKinyuKozaNumber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKanpuchukanNofuGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHeadKimatsuKobetsuShihonKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHojinZei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKaisaniDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEnchoJigyoZei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEnchoHojinZei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHojinShinkokuShurui, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCalcKikanFr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCalcKikanTo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtYokuChukan, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKokugaiKanren, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJimushoName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZeirishiName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKakuteiToukiJigyoZeiChukanGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKasoKeiriJigyoZeiKojoGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtD3ChukanShunyuGaku, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlHtsC06.ResumeLayout(False)
        CType(Me.txtD1ChukanShihonGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChohyoSakuseiKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboChohyoSakuseiAutoHandanKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtD1FukakachiZeiRitsu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtD1ShihonZeiRitsu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtD3ShihonZeiRitsu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtD3FukakachiZeiRitsu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtD3ShotokuwariZeiRitsu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtD3NofuJigyoZeiFukakachiGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtD3NofuJigyoZeiShihonGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtD1NofuJigyoZeiShihonGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtD1NofuJigyoZeiFukakachiGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtD3ChukanFukakachiGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtD3ChukanShihonGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtD1ChukanFukakachiGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtD3ShihonZeiGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtD3FukakachiZeiGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtD1ShihonZeiGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtD1FukakachiZeiGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtD3FukakachiSogaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtD3FukakachiKazeiGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtD3ShihonSogaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtD3ShihonKazeiGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtD1FukakachiSogaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtD1FukakachiKazeiGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtD1ShihonSogaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtD1ShihonKazeiGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtD3ShunyuZeiRitsu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShunyuwariZeiritsu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShotokuwariZeiritsu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtD1Shotokuwari400UnderZeiRitsu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtD1Shotokuwari800OverZeiRitsu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtD1Shotokuwari800UnderZeiRitsu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtD1ShotokuwariKeigenZeiRitsu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtToukiChihohoujin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKakuteiToukiHojinZeiwariGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKintowariKakuteiKintowariGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKintowariKakuteiKintowariChukanGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKakuteiToukiHojinZeiwariChukanGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKakuteiToukiJigyoZeiGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtD1ShotokuwariZeiTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNofuHojinZeiwariGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKasoKeiriHojinZeiwariKojoGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtForeignHojinKojoGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSozeiHojinZeiwariKojoGaku, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class

Partial Public Class frmHtsC06x05x02x03
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase

    '注意: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    '変更するには、Windows フォーム デザイナーを使用してください。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        CType(Me.txtShunyuOtherShihon, GrapeCity.Win.Input.Number).DropDown = New GrapeCity.Win.Input.DropDown(CType(GrapeCity.Win.Input.ButtonPosition.Right, GrapeCity.Win.Input.ButtonPosition), False, CType(GrapeCity.Win.Input.Visibility.Auto, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtShunyuOtherShihon.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShunyuOtherShihon.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtShunyuOtherShihon.Location = New System.Drawing.Point(290, 122)
        CType(Me.txtShunyuOtherShihon, GrapeCity.Win.Input.Number).MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        CType(Me.txtShunyuOtherShihon, GrapeCity.Win.Input.Number).MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShunyuOtherShihon.Name = "txtShunyuOtherShihon"
        Me.txtShunyuOtherShihon.ReadOnly = True
        CType(Me.txtShunyuOtherShihon, GrapeCity.Win.Input.Number).Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtShunyuOtherShihon.Size = New System.Drawing.Size(130, 21)
        CType(Me.txtShunyuOtherShihon, GrapeCity.Win.Input.Number).Spin = New GrapeCity.Win.Input.Spin(CType(GrapeCity.Win.Input.SpinButtonDirection.[Default], GrapeCity.Win.Input.SpinButtonDirection), 1, True, True, CType(GrapeCity.Win.Input.ButtonPosition.Right, GrapeCity.Win.Input.ButtonPosition), False, CType(GrapeCity.Win.Input.Visibility.Auto, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtShunyuOtherShihon.TabIndex = 0
        Me.txtShunyuOtherShihon.TabStop = False
        Me.txtShunyuOtherShihon.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        CType(Me.txtShunyuOtherShihon, GrapeCity.Win.Input.Number).Value = Nothing
        Me.lblNaiHikazeiHoujin.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNaiHikazeiHoujin.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNaiHikazeiHoujin.JustifyFull = True
        Me.lblNaiHikazeiHoujin.Location = New System.Drawing.Point(512, 287)
        Me.lblNaiHikazeiHoujin.Name = "lblNaiHikazeiHoujin"
        Me.lblNaiHikazeiHoujin.Size = New System.Drawing.Size(200, 16)
        Me.lblNaiHikazeiHoujin.TabIndex = 319
        Me.lblNaiHikazeiHoujin.Text = "非課税事業を併せて行う法人"
        Me.lblNaiTokuteiHoujin.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNaiTokuteiHoujin.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNaiTokuteiHoujin.JustifyFull = True
        Me.lblNaiTokuteiHoujin.Location = New System.Drawing.Point(544, 208)
        Me.lblNaiTokuteiHoujin.Name = "lblNaiTokuteiHoujin"
        Me.lblNaiTokuteiHoujin.Size = New System.Drawing.Size(120, 16)
        Me.lblNaiTokuteiHoujin.TabIndex = 318
        Me.lblNaiTokuteiHoujin.Text = "特定内国法人"
        Me.lblKigouPer.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKigouPer.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKigouPer.Location = New System.Drawing.Point(781, 247)
        Me.lblKigouPer.Name = "lblKigouPer"
        Me.lblKigouPer.Size = New System.Drawing.Size(24, 24)
        Me.lblKigouPer.TabIndex = 317
        Me.lblKigouPer.Text = "％"
        Me.lblNaiTokuteiOrHikazeiHoujin.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNaiTokuteiOrHikazeiHoujin.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNaiTokuteiOrHikazeiHoujin.JustifyFull = True
        Me.lblNaiTokuteiOrHikazeiHoujin.JustifyPaddingLeft = 200
        Me.lblNaiTokuteiOrHikazeiHoujin.JustifyPaddingRight = 200
        Me.lblNaiTokuteiOrHikazeiHoujin.Location = New System.Drawing.Point(8, 160)
        Me.lblNaiTokuteiOrHikazeiHoujin.Name = "lblNaiTokuteiOrHikazeiHoujin"
        Me.lblNaiTokuteiOrHikazeiHoujin.Size = New System.Drawing.Size(792, 16)
        Me.lblNaiTokuteiOrHikazeiHoujin.TabIndex = 316
        Me.lblNaiTokuteiOrHikazeiHoujin.Text = "特定内国法人又は非課税事業を併せて行う法人"
        Me.lblNaiSyunyukingakuHoujin.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNaiSyunyukingakuHoujin.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNaiSyunyukingakuHoujin.JustifyFull = True
        Me.lblNaiSyunyukingakuHoujin.Location = New System.Drawing.Point(82, 41)
        Me.lblNaiSyunyukingakuHoujin.Name = "lblNaiSyunyukingakuHoujin"
        Me.lblNaiSyunyukingakuHoujin.Size = New System.Drawing.Size(650, 16)
        Me.lblNaiSyunyukingakuHoujin.TabIndex = 315
        Me.lblNaiSyunyukingakuHoujin.Text = "収入金額課税事業(法第72条の２第１項第２号に掲げる事業)を併せて行う法人"
        Me.JalnorexLine21.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine21.LineType = Framework.UI.JalnorexLine.LineTypes.VerticalOuter
        Me.JalnorexLine21.Location = New System.Drawing.Point(655, 312)
        Me.JalnorexLine21.Name = "JalnorexLine21"
        Me.JalnorexLine21.Size = New System.Drawing.Size(20, 81)
        Me.JalnorexLine21.TabIndex = 311
        Me.JalnorexLine21.TabStop = False
        Me.JalnorexLine24.LineType = Framework.UI.JalnorexLine.LineTypes.VerticalInner
        Me.JalnorexLine24.Location = New System.Drawing.Point(778, 232)
        Me.JalnorexLine24.Name = "JalnorexLine24"
        Me.JalnorexLine24.Size = New System.Drawing.Size(1, 40)
        Me.JalnorexLine24.TabIndex = 310
        Me.JalnorexLine24.TabStop = False
        Me.JalnorexLine23.LineType = Framework.UI.JalnorexLine.LineTypes.VerticalInner
        Me.JalnorexLine23.Location = New System.Drawing.Point(715, 232)
        Me.JalnorexLine23.Name = "JalnorexLine23"
        Me.JalnorexLine23.Size = New System.Drawing.Size(1, 40)
        Me.JalnorexLine23.TabIndex = 309
        Me.JalnorexLine23.TabStop = False
        Me.JalnorexLine10.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine10.LineType = Framework.UI.JalnorexLine.LineTypes.VerticalOuter
        Me.JalnorexLine10.Location = New System.Drawing.Point(655, 64)
        Me.JalnorexLine10.Name = "JalnorexLine10"
        Me.JalnorexLine10.Size = New System.Drawing.Size(20, 81)
        Me.JalnorexLine10.TabIndex = 295
        Me.JalnorexLine10.TabStop = False
        Me.JalnorexLine38.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine38.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine38.Location = New System.Drawing.Point(4, 192)
        Me.JalnorexLine38.Name = "JalnorexLine38"
        Me.JalnorexLine38.Size = New System.Drawing.Size(808, 1)
        Me.JalnorexLine38.TabIndex = 282
        Me.JalnorexLine38.TabStop = False
        Me.JalnorexLine31.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine31.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine31.Location = New System.Drawing.Point(4, 64)
        Me.JalnorexLine31.Name = "JalnorexLine31"
        Me.JalnorexLine31.Size = New System.Drawing.Size(808, 1)
        Me.JalnorexLine31.TabIndex = 280
        Me.JalnorexLine31.TabStop = False
        Me.JalnorexLine34.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine34.LineType = Framework.UI.JalnorexLine.LineTypes.VerticalOuter
        Me.JalnorexLine34.Location = New System.Drawing.Point(268, 608)
        Me.JalnorexLine34.Name = "JalnorexLine34"
        Me.JalnorexLine34.Size = New System.Drawing.Size(20, 279)
        Me.JalnorexLine34.TabIndex = 377
        Me.JalnorexLine34.TabStop = False
        Me.lblForeignHikazeiJigyoKojoGakuKeisan4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblForeignHikazeiJigyoKojoGakuKeisan4.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblForeignHikazeiJigyoKojoGakuKeisan4.Location = New System.Drawing.Point(207, 1277)
        Me.lblForeignHikazeiJigyoKojoGakuKeisan4.Name = "lblForeignHikazeiJigyoKojoGakuKeisan4"
        Me.lblForeignHikazeiJigyoKojoGakuKeisan4.Size = New System.Drawing.Size(15, 16)
        Me.lblForeignHikazeiJigyoKojoGakuKeisan4.TabIndex = 632
        Me.lblForeignHikazeiJigyoKojoGakuKeisan4.Text = "×"
        Me.JalnorexLine57.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine57.LineType = Framework.UI.JalnorexLine.LineTypes.VerticalOuter
        Me.JalnorexLine57.LineWidth = 2
        Me.JalnorexLine57.Location = New System.Drawing.Point(3, 1132)
        Me.JalnorexLine57.Name = "JalnorexLine57"
        Me.JalnorexLine57.Size = New System.Drawing.Size(810, 203)
        Me.JalnorexLine57.TabIndex = 434
        Me.JalnorexLine57.TabStop = False
        Me.lbl23Ban3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lbl23Ban3.Font = New System.Drawing.Font("MS UI Gothic", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl23Ban3.Location = New System.Drawing.Point(177, 91)
        Me.lbl23Ban3.Name = "lbl23Ban3"
        Me.lbl23Ban3.Size = New System.Drawing.Size(16, 8)
        Me.lbl23Ban3.TabIndex = 576
        Me.lbl23Ban3.Text = "23"
        Me.lblNaiSihon2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNaiSihon2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNaiSihon2.Location = New System.Drawing.Point(60, 91)
        Me.lblNaiSihon2.Name = "lblNaiSihon2"
        Me.lblNaiSihon2.Size = New System.Drawing.Size(206, 16)
        Me.lblNaiSihon2.TabIndex = 337
        Me.lblNaiSihon2.Text = "別表5の2下表3    又は    、   若しくは"
        Me.JalnorexLine14.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine14.LineType = Framework.UI.JalnorexLine.LineTypes.VerticalOuter
        Me.JalnorexLine14.Location = New System.Drawing.Point(654, 728)
        Me.JalnorexLine14.Name = "JalnorexLine14"
        Me.JalnorexLine14.Size = New System.Drawing.Size(20, 201)
        Me.JalnorexLine14.TabIndex = 665
        Me.JalnorexLine14.TabStop = False
        Me.JalnorexLine26.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine26.LineType = Framework.UI.JalnorexLine.LineTypes.VerticalOuter
        Me.JalnorexLine26.LineWidth = 2
        Me.JalnorexLine26.Location = New System.Drawing.Point(3, 562)
        Me.JalnorexLine26.Name = "JalnorexLine26"
        Me.JalnorexLine26.Size = New System.Drawing.Size(810, 530)
        Me.JalnorexLine26.TabIndex = 368
        Me.JalnorexLine26.TabStop = False
        Me.JalnorexLine1.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine1.LineType = Framework.UI.JalnorexLine.LineTypes.VerticalOuter
        Me.JalnorexLine1.LineWidth = 2
        Me.JalnorexLine1.Location = New System.Drawing.Point(3, 31)
        Me.JalnorexLine1.Name = "JalnorexLine1"
        Me.JalnorexLine1.Size = New System.Drawing.Size(810, 484)
        Me.JalnorexLine1.TabIndex = 239
        Me.JalnorexLine1.TabStop = False
        Me.lblKoteiGuide.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblKoteiGuide.BackColor = System.Drawing.SystemColors.Control
        Me.lblKoteiGuide.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoteiGuide.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKoteiGuide.Location = New System.Drawing.Point(3, 2)
        Me.lblKoteiGuide.Name = "lblKoteiGuide"
        Me.lblKoteiGuide.Size = New System.Drawing.Size(724, 74)
        Me.lblKoteiGuide.TabIndex = 84
        Me.lblKoteiGuide.TabStop = False
        Me.lblKoteiGuide.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.gpbKoteiGuide.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbKoteiGuide.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(182, Byte), Integer))
        Me.gpbKoteiGuide.Controls.Add(Me.lblKoteiGuide)
        Appearance9.ForeColor = System.Drawing.Color.Blue
        Me.gpbKoteiGuide.HeaderAppearance = Appearance9
        Me.gpbKoteiGuide.Location = New System.Drawing.Point(8, 520)
        Me.gpbKoteiGuide.Name = "gpbKoteiGuide"
        Me.gpbKoteiGuide.Size = New System.Drawing.Size(724, 74)
        Me.gpbKoteiGuide.TabIndex = 240
        '
        'CapitalCalculationForm
        '
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.Controls.Add(Me.pnlShihonkin)
        Me.Controls.Add(Me.gpbKoteiGuide)
        Me.Controls.Add(Me.lblFrmTitle)
        Me.Name = "frmHtsC06x05x02x03"
        Me.ReportClassName = New String() {"HtsC06x05x02x03Edit"}
        Me.Controls.SetChildIndex(Me.lblFrmTitle, 0)
        Me.Controls.SetChildIndex(Me.gpbKoteiGuide, 0)
        Me.Controls.SetChildIndex(Me.pnlShihonkin, 0)
        Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
        Me.pnlShihonkin.ResumeLayout(False)
        Me.pnlTokHoufusoku9jyou23GakuBefore.ResumeLayout(False)
        Me.pnlTokHoufusoku9jyou23GakuAfter.ResumeLayout(False)
        CType(Me.txtShunyuShihonkin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSeifuShushikin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokHoufusoku9jyou23Gaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokHo9joShihonkinto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokureiShihonkinGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokureiShihonkintoGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokureiKariTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokureiShihonJunbikinGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokHo72joTokureiHoKasan, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokHou9jyou1Gaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokHo72joTokureiSashihikiGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokHo72joTokureiHouKojoGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtForeignKokunaiJigyoKimatsuJugyosha, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtForeignKokunaiHikazeiJigyoKimatsuJugyosha, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtForeignJigyoKimatsuJugyoshaTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtForeignJigyoKimatsuJugyosha, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtForeignKojoTota, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtForeignHikazeiJigyoKojoGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtForeignSashihikiGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtForeignJigyoKojoGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtForeignAmbunShihonkin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokureiKojoRateBunshi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokureiKojoRateBunbo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokureiChoboGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokureiShisanGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokureiKojoGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokHo72joTokureiShihonkin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokureiShihonkin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokureiAmbunShihonkin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHikazeiKimatsuJugyosha, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHikazeiJigyoKimatsuJugyosha, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokuteiFukakachiRate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKojoTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiStandardTokureiKojoGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHikazeiKojoGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtReSashihikiGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokuteiForeignJigyoKojoGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSashihikiGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokuteiKogaishaKabushikiKojoGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokuteiAmbunShihonkin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShunyuKimatsuJigyoshaTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShunyuOtherKimatsuJigyosha, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShunyuOtherShihon, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gpbKoteiGuide, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbKoteiGuide.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class

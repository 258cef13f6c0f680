Partial Class frmHtsIryoHojinShotoku
    Inherits frmHtsTreePageBase

    '''<summary>
    '''Windows フォーム デザイナーで必要なメソッドです。
    '''コード エディタを使用して変更しないでください。
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart10()
        Dim appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        '
        'lblSoShotokuKingakuNo
        '
        Me.lblSoShotokuKingakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSoShotokuKingakuNo.Location = New System.Drawing.Point(648, 3)
        Me.lblSoShotokuKingakuNo.Name = "lblSoShotokuKingakuNo"
        Me.lblSoShotokuKingakuNo.Size = New System.Drawing.Size(30, 28)
        Me.lblSoShotokuKingakuNo.TabIndex = 0
        Me.lblSoShotokuKingakuNo.Text = "(1)"
        '
        'grpKoteiGuide
        '
        Me.grpKoteiGuide.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpKoteiGuide.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(182, Byte), Integer))
        Me.grpKoteiGuide.Controls.Add(Me.lblKoteiGuide)
        appearance27.ForeColor = System.Drawing.Color.Blue
        Me.grpKoteiGuide.HeaderAppearance = appearance27
        Me.grpKoteiGuide.Location = New System.Drawing.Point(8, 516)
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
        'lblJigyoYoshikiKbn
        '
        appearance28.TextHAlignAsString = "Left"
        appearance28.TextVAlignAsString = "Middle"
        Me.lblJigyoYoshikiKbn.Appearance = appearance28
        Me.lblJigyoYoshikiKbn.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.lblJigyoYoshikiKbn.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblJigyoYoshikiKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.lblJigyoYoshikiKbn.Location = New System.Drawing.Point(306, 8)
        Me.lblJigyoYoshikiKbn.Name = "lblJigyoYoshikiKbn"
        Me.lblJigyoYoshikiKbn.Size = New System.Drawing.Size(68, 20)
        Me.lblJigyoYoshikiKbn.TabIndex = 1718
        Me.lblJigyoYoshikiKbn.Text = "事業区分"
        '
        'cboJigyoYoshikiKbn
        '
        Me.cboJigyoYoshikiKbn.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboJigyoYoshikiKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboJigyoYoshikiKbn.Items.AddRange(New GrapeCity.Win.Input.ComboItem() {New GrapeCity.Win.Input.ComboItem(0, Nothing, "所得等課税事業(第1号)", Nothing, "0", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "電気供給業(第3号)", "", "1", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True)})
        Me.cboJigyoYoshikiKbn.Location = New System.Drawing.Point(380, 8)
        Me.cboJigyoYoshikiKbn.MaxDropDownItems = 15
        Me.cboJigyoYoshikiKbn.Name = "cboJigyoYoshikiKbn"
        Me.cboJigyoYoshikiKbn.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.cboJigyoYoshikiKbn.Size = New System.Drawing.Size(154, 20)
        Me.cboJigyoYoshikiKbn.TabIndex = 0
        Me.cboJigyoYoshikiKbn.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.cboJigyoYoshikiKbn.Value = ""
        '
        'frmHtsIryoHojinShotoku
        '
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.Controls.Add(Me.lblJigyoYoshikiKbn)
        Me.Controls.Add(Me.cboJigyoYoshikiKbn)
        Me.Controls.Add(Me.pnlMain)
        Me.Controls.Add(Me.grpKoteiGuide)
        Me.Controls.Add(Me.lblTitle1)
        Me.Name = "frmHtsIryoHojinShotoku"
        Me.ReportClassName = New String() {"HtsIryoHojinShotokuEdit"}
        Me.Size = New System.Drawing.Size(850, 591)
        Me.Controls.SetChildIndex(Me.lblTitle1, 0)
        Me.Controls.SetChildIndex(Me.grpKoteiGuide, 0)
        Me.Controls.SetChildIndex(Me.pnlMain, 0)
        Me.Controls.SetChildIndex(Me.cboJigyoYoshikiKbn, 0)
        Me.Controls.SetChildIndex(Me.lblJigyoYoshikiKbn, 0)
        Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
        Me.pnlMain.ResumeLayout(False)
        Me.pnlLeft.ResumeLayout(False)
        CType(Me.txtShakaiHokenKei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShakaiHokenKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShakaiHokenNanbyoKanja, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShakaiHokenShogaishaNichijoseikatsu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShakaiHokenKaigoHoken, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShakaiHokenShinshinSoshitsu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShakaiHokenKansenYobo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShakaiHokenMayakuTorishimari, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShakaiHokenSeishinHoken, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShakaiHokenChugokuZanryuJiritsuShien, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShakaiHokenSeikatsuHogo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShakaiHokenGenbakuHibakushaEngo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShakaiHokenJidoFukushi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShakaiHokenBoshiHogo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShakaiHokenSenshobyoshaTokubetsu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShakaiHokenShigakuKyoshokuinKyosai, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShakaiHokenChihoKomuinKyosaiKumiai, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShakaiHokenBoeishoShokuinKyuyo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShakaiHokenKokkaKomuinKyosaiKumiai, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShakaiHokenSeninHoken, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShakaiHokenKoreishaIryoKakuho, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShakaiHokenKokuminKenkoHoken, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShakaiHokenKenkoHoken, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlRight.ResumeLayout(False)
        CType(Me.txtSoshunyuKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSonotaKei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSonotaZigyoKei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSonotaZigyoKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSonotaZigyoBuppinShisanKashitsuke, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSonotaZigyoShohinHanbai, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSonotaFuzuiShunyu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSonotaKingaku2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSonotaKingaku1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSonotaSeisanhinHanbai, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSonotaDenwaShiyoryo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSonotaRishi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSonotaShokutaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSonotaJutakuGiko, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSonotaKenkoShindanShomei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSonotaKanjaShokujidai, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSonotaJimuToriatsukaiTesuryo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSonotaSonotaIryo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSonotaKenkoShindanJutakuIryo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSonotaNyuinryoSagaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSonotaJihiShinryo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSonotaKaigoHoken, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSonotaRodoshaSaigaiHoshoHoken, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlTop.ResumeLayout(False)
        CType(Me.txtKazeihyojunShotokukingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokiShotokuKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKurikoshikessonTokiKojogaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtIryohokengyoSoShunyu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShakaihokenIryoShunyu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTochiJoto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShakaihokenShotokuKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtIryohokengyoShokuKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSonotaShotokuKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSoShotokuKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpKoteiGuide, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpKoteiGuide.ResumeLayout(False)
        CType(Me.cboJigyoYoshikiKbn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class

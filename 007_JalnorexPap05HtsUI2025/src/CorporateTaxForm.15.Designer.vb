Partial Public Class frmHtsC20
    Inherits frmHtsTreePageBase

    '''<summary>
    '''デザイナーのサポートに必要なメソッドです。　
    '''コード エディタで変更しないでください。
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart16()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'txtJimusho
        '
        Me.txtJimusho.TextVAlign = GrapeCity.Win.Input.AlignVertical.Distribute
        '
        'txtSeiriNo
        '
        Me.txtSeiriNo.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtSeiriNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSeiriNo.Format = "H"
        Me.txtSeiriNo.HighlightText = True
        Me.txtSeiriNo.ImeMode = System.Windows.Forms.ImeMode.KatakanaHalf
        Me.txtSeiriNo.Location = New System.Drawing.Point(171, 34)
        Me.txtSeiriNo.MaxLength = 11
        Me.txtSeiriNo.Name = "txtSeiriNo"
        Me.txtSeiriNo.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtSeiriNo.Size = New System.Drawing.Size(74, 19)
        Me.txtSeiriNo.TabIndex = 3
        Me.txtSeiriNo.TextVAlign = GrapeCity.Win.Input.AlignVertical.Distribute
        '
        'JalnorexLine10
        '
        Me.JalnorexLine10.LineType = Framework.UI.JalnorexLine.LineTypes.VisiblePageline
        Me.JalnorexLine10.LineWidth = 2
        Me.JalnorexLine10.Location = New System.Drawing.Point(1, 57)
        Me.JalnorexLine10.Name = "JalnorexLine10"
        Me.JalnorexLine10.Size = New System.Drawing.Size(306, 2)
        Me.JalnorexLine10.TabIndex = 677
        Me.JalnorexLine10.TabStop = False
        '
        'lblShinkokuKbn
        '
        Appearance9.TextVAlignAsString = "Middle"
        Me.lblShinkokuKbn.Appearance = Appearance9
        Me.lblShinkokuKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShinkokuKbn.JustifyFull = True
        Me.lblShinkokuKbn.Location = New System.Drawing.Point(382, 8)
        Me.lblShinkokuKbn.Name = "lblShinkokuKbn"
        Me.lblShinkokuKbn.Size = New System.Drawing.Size(49, 16)
        Me.lblShinkokuKbn.TabIndex = 675
        Me.lblShinkokuKbn.Text = "申告区分"
        '
        'lblHojinNo
        '
        Appearance4.TextHAlignAsString = "Center"
        Appearance4.TextVAlignAsString = "Middle"
        Me.lblHojinNo.Appearance = Appearance4
        Me.lblHojinNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHojinNo.JustifyFull = True
        Me.lblHojinNo.Location = New System.Drawing.Point(302, 7)
        Me.lblHojinNo.Name = "lblHojinNo"
        Me.lblHojinNo.Size = New System.Drawing.Size(79, 16)
        Me.lblHojinNo.TabIndex = 673
        Me.lblHojinNo.Text = "管理番号"
        '
        'lblShoriKbn
        '
        Appearance1.TextHAlignAsString = "Center"
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblShoriKbn.Appearance = Appearance1
        Me.lblShoriKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShoriKbn.Location = New System.Drawing.Point(288, 3)
        Me.lblShoriKbn.Name = "lblShoriKbn"
        Me.lblShoriKbn.Size = New System.Drawing.Size(13, 27)
        Me.lblShoriKbn.TabIndex = 671
        Me.lblShoriKbn.Text = "区分"
        '
        'lblJimusho
        '
        Appearance3.TextHAlignAsString = "Center"
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblJimusho.Appearance = Appearance3
        Me.lblJimusho.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJimusho.JustifyFull = True
        Me.lblJimusho.Location = New System.Drawing.Point(246, 8)
        Me.lblJimusho.Name = "lblJimusho"
        Me.lblJimusho.Size = New System.Drawing.Size(42, 16)
        Me.lblJimusho.TabIndex = 668
        Me.lblJimusho.Text = "事務所"
        '
        'lblSeiriNo
        '
        Appearance2.TextHAlignAsString = "Center"
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblSeiriNo.Appearance = Appearance2
        Me.lblSeiriNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSeiriNo.JustifyFull = True
        Me.lblSeiriNo.Location = New System.Drawing.Point(172, 8)
        Me.lblSeiriNo.Name = "lblSeiriNo"
        Me.lblSeiriNo.Size = New System.Drawing.Size(71, 16)
        Me.lblSeiriNo.TabIndex = 663
        Me.lblSeiriNo.Text = "整理番号"
        '
        'JalnorexLine1
        '
        Me.JalnorexLine1.LineType = Framework.UI.JalnorexLine.LineTypes.VisiblePageline
        Me.JalnorexLine1.LineWidth = 2
        Me.JalnorexLine1.Location = New System.Drawing.Point(0, 1)
        Me.JalnorexLine1.Name = "JalnorexLine1"
        Me.JalnorexLine1.Size = New System.Drawing.Size(434, 2)
        Me.JalnorexLine1.TabIndex = 60
        Me.JalnorexLine1.TabStop = False
        '
        'lblShoriJiko
        '
        Appearance5.TextHAlignAsString = "Center"
        Appearance5.TextVAlignAsString = "Middle"
        Me.lblShoriJiko.Appearance = Appearance5
        Me.lblShoriJiko.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShoriJiko.JustifyPaddingLeft = 1
        Me.lblShoriJiko.JustifyPaddingRight = 1
        Me.lblShoriJiko.Location = New System.Drawing.Point(3, 3)
        Me.lblShoriJiko.Name = "lblShoriJiko"
        Me.lblShoriJiko.Size = New System.Drawing.Size(35, 48)
        Me.lblShoriJiko.TabIndex = 661
        Me.lblShoriJiko.Text = "※　処理事項"
        '
        'pnlHtsC20_3
        '
        Me.pnlHtsC20_3.AutoScroll = True
        Me.pnlHtsC20_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlHtsC20_3.Controls.Add(Me.txtJigyoNendoTo)
        Me.pnlHtsC20_3.Controls.Add(Me.txtJigyoNendoFrom)
        Me.pnlHtsC20_3.Controls.Add(Me.txtShinkokusho)
        Me.pnlHtsC20_3.Controls.Add(Me.lblTitle_2)
        Me.pnlHtsC20_3.Controls.Add(Me.lblTitle)
        Me.pnlHtsC20_3.Location = New System.Drawing.Point(1, 322)
        Me.pnlHtsC20_3.Name = "pnlHtsC20_3"
        Me.pnlHtsC20_3.Size = New System.Drawing.Size(824, 33)
        Me.pnlHtsC20_3.TabIndex = 2
        '
        'txtJigyoNendoTo
        '
        Me.txtJigyoNendoTo.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyoNendoTo.DisplayFormat = New GrapeCity.Win.Input.DateDisplayFormat("ggg e年M月d日", "", "")
        Me.txtJigyoNendoTo.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoNendoTo.DropDownCalendar.HeaderFormat = "ggg e年 M月"
        Me.txtJigyoNendoTo.DropDownCalendar.Size = New System.Drawing.Size(186, 189)
        Me.txtJigyoNendoTo.DropDownCalendar.UseHeaderFormat = True
        Me.txtJigyoNendoTo.Format = New GrapeCity.Win.Input.DateFormat("g. ee年MM月dd日", "", "")
        Me.txtJigyoNendoTo.Location = New System.Drawing.Point(208, 8)
        Me.txtJigyoNendoTo.Name = "txtJigyoNendoTo"
        Me.txtJigyoNendoTo.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txtJigyoNendoTo.ReadOnly = True
        Me.txtJigyoNendoTo.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtJigyoNendoTo.Size = New System.Drawing.Size(144, 20)
        Me.txtJigyoNendoTo.TabIndex = 0
        Me.txtJigyoNendoTo.TabStop = False
        Me.txtJigyoNendoTo.Value = Nothing
        '
        'txtJigyoNendoFrom
        '
        Me.txtJigyoNendoFrom.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyoNendoFrom.DisplayFormat = New GrapeCity.Win.Input.DateDisplayFormat("ggg e年M月d日", "", "")
        Me.txtJigyoNendoFrom.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoNendoFrom.DropDownCalendar.HeaderFormat = "ggg e年 M月"
        Me.txtJigyoNendoFrom.DropDownCalendar.Size = New System.Drawing.Size(186, 189)
        Me.txtJigyoNendoFrom.DropDownCalendar.UseHeaderFormat = True
        Me.txtJigyoNendoFrom.Format = New GrapeCity.Win.Input.DateFormat("g. ee年MM月dd日", "", "")
        Me.txtJigyoNendoFrom.Location = New System.Drawing.Point(20, 8)
        Me.txtJigyoNendoFrom.Name = "txtJigyoNendoFrom"
        Me.txtJigyoNendoFrom.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txtJigyoNendoFrom.ReadOnly = True
        Me.txtJigyoNendoFrom.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtJigyoNendoFrom.Size = New System.Drawing.Size(144, 20)
        Me.txtJigyoNendoFrom.TabIndex = 0
        Me.txtJigyoNendoFrom.TabStop = False
        Me.txtJigyoNendoFrom.Value = Nothing
        '
        'txtShinkokusho
        '
        Me.txtShinkokusho.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShinkokusho.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShinkokusho.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtShinkokusho.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShinkokusho.HighlightText = True
        Me.txtShinkokusho.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtShinkokusho.Location = New System.Drawing.Point(603, 7)
        Me.txtShinkokusho.MaxLength = 8
        Me.txtShinkokusho.Name = "txtShinkokusho"
        Me.txtShinkokusho.ReadOnly = True
        Me.txtShinkokusho.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShinkokusho.Size = New System.Drawing.Size(68, 20)
        Me.txtShinkokusho.TabIndex = 0
        Me.txtShinkokusho.TabStop = False
        Me.txtShinkokusho.TextVAlign = GrapeCity.Win.Input.AlignVertical.Distribute
        '
        'lblTitle_2
        '
        Appearance13.TextHAlignAsString = "Center"
        Appearance13.TextVAlignAsString = "Middle"
        Me.lblTitle_2.Appearance = Appearance13
        Me.lblTitle_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.lblTitle_2.JustifyFull = True
        Me.lblTitle_2.JustifyPaddingLeft = 1
        Me.lblTitle_2.JustifyPaddingRight = 1
        Me.lblTitle_2.Location = New System.Drawing.Point(402, 5)
        Me.lblTitle_2.Name = "lblTitle_2"
        Me.lblTitle_2.Size = New System.Drawing.Size(90, 25)
        Me.lblTitle_2.TabIndex = 1694
        Me.lblTitle_2.Text = "事業年度分"
        '
        'lblTitle
        '
        Appearance12.TextHAlignAsString = "Center"
        Appearance12.TextVAlignAsString = "Middle"
        Me.lblTitle.Appearance = Appearance12
        Me.lblTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle.JustifyPaddingLeft = 5
        Me.lblTitle.JustifyPaddingRight = 5
        Me.lblTitle.Location = New System.Drawing.Point(164, 5)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(568, 25)
        Me.lblTitle.TabIndex = 66
        Me.lblTitle.Text = "から　　　　　　　　　　までの　　　　　　の市町村民税の　　　　　申告書"
        '
        'lblFukinitsuTaishoMsg
        '
        Appearance16.ForeColor = System.Drawing.Color.Red
        Me.lblFukinitsuTaishoMsg.Appearance = Appearance16
        Me.lblFukinitsuTaishoMsg.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFukinitsuTaishoMsg.Location = New System.Drawing.Point(18, 11)
        Me.lblFukinitsuTaishoMsg.Name = "lblFukinitsuTaishoMsg"
        Me.lblFukinitsuTaishoMsg.Size = New System.Drawing.Size(354, 38)
        Me.lblFukinitsuTaishoMsg.TabIndex = 2015
        Me.lblFukinitsuTaishoMsg.Text = "法人税割の不均一課税を適用している市町村となります。法人税割の税率には標準税率が引用されています。　　　" & _
            "必要に応じて変更してください。"
        Me.lblFukinitsuTaishoMsg.Visible = False
        '
        'ldlShichosonSerect
        '
        Me.ldlShichosonSerect.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.ldlShichosonSerect.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.ldlShichosonSerect.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.ldlShichosonSerect.Location = New System.Drawing.Point(340, 8)
        Me.ldlShichosonSerect.Name = "ldlShichosonSerect"
        Me.ldlShichosonSerect.Size = New System.Drawing.Size(83, 20)
        Me.ldlShichosonSerect.TabIndex = 2015
        Me.ldlShichosonSerect.Text = "市町村選択"
        '
        'lblFormTitle
        '
        Me.lblFormTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Bold)
        Me.lblFormTitle.Location = New System.Drawing.Point(8, 8)
        Me.lblFormTitle.Name = "lblFormTitle"
        Me.lblFormTitle.Size = New System.Drawing.Size(332, 22)
        Me.lblFormTitle.TabIndex = 977
        Me.lblFormTitle.Text = "第二十号様式　市町村民税の確定申告書"
        '
        'cboShichosonName
        '
        Me.cboShichosonName.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboShichosonName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboShichosonName.Location = New System.Drawing.Point(430, 8)
        Me.cboShichosonName.MaxDropDownItems = 15
        Me.cboShichosonName.Name = "cboShichosonName"
        Me.cboShichosonName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.cboShichosonName.Size = New System.Drawing.Size(171, 20)
        Me.cboShichosonName.TabIndex = 2
        Me.cboShichosonName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Distribute
        Me.cboShichosonName.Value = ""
        '
        'guiEltaxTeishutsusaki
        '
        Me.guiEltaxTeishutsusaki.GridNameWidth = 189
        Me.guiEltaxTeishutsusaki.GuidePosition = Framework.UI.JalnorexGuide.GuidePos.TopRightCorner
        Me.guiEltaxTeishutsusaki.GuideSize = New System.Drawing.Size(300, 336)
        Me.guiEltaxTeishutsusaki.NarrowMRowSheetPosition = New GrapeCity.Win.ElTabelle.MPosition(0, 0, 0)
        Me.guiEltaxTeishutsusaki.NarrowWorkSheetPosition = New GrapeCity.Win.ElTabelle.Position(0, 0)
        Me.guiEltaxTeishutsusaki.TargetMRowSheetPosition = New GrapeCity.Win.ElTabelle.MPosition(0, 0, 0)
        Me.guiEltaxTeishutsusaki.TargetWorkSheetPosition = New GrapeCity.Win.ElTabelle.Position(0, 0)
        '
        'frmHtsC20
        '
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.Controls.Add(Me.lblFormTitle)
        Me.Controls.Add(Me.gpbKoteiGuide)
        Me.Controls.Add(Me.pnlHtsC20_1)
        Me.Controls.Add(Me.ldlShichosonSerect)
        Me.Controls.Add(Me.cboShichosonName)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Name = "frmHtsC20"
        Me.ReportClassName = New String() {"HtsC20Edit"}
        Me.Controls.SetChildIndex(Me.cboShichosonName, 0)
        Me.Controls.SetChildIndex(Me.ldlShichosonSerect, 0)
        Me.Controls.SetChildIndex(Me.pnlHtsC20_1, 0)
        Me.Controls.SetChildIndex(Me.gpbKoteiGuide, 0)
        Me.Controls.SetChildIndex(Me.lblFormTitle, 0)
        Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
        CType(Me.gpbKoteiGuide, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbKoteiGuide.ResumeLayout(False)
        Me.pnlHtsC20_4.ResumeLayout(False)
        Me.pnlHtsC20_4.PerformLayout()
        CType(Me.cboYokukiTyukanShinkokuYohi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtForeignShotokuKojoGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShichosonTokuteiKifuKojoGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHeadKimatsuKobetsuShihonKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKaisaniDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKanpuSeikyuZeigaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNofuShityosonminzei, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlKoban2New.ResumeLayout(False)
        Me.pnlKoban2Old.ResumeLayout(False)
        CType(Me.txtKouzaShurui, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKouzaBango, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShiten, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGinko, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShitoHitokuKingaku1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShinkokuKigenEntyoShobunUmu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHojinShinkokuShurui, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCalcKikanTo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCalcKikanFrom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNofuToukiKintoWarigaku1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNofuToukiHojinzeiWarigaku1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTyoshuYuyoZeigaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKintoWarigaku8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJugyoinsu8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGetsusu8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKuCode8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKbn8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKintoWarigaku7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJugyoinsu7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGetsusu7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKuCode7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKbn7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKintoWarigaku6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJugyoinsu6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGetsusu6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKuCode6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKbn6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKintoWarigaku5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJugyoinsu5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGetsusu5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKuCode5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKbn5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKintoWarigaku4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJugyoinsu4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGetsusu4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKuCode4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKbn4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKintoWarigaku3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJugyoinsu3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGetsusu3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKuCode3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKbn3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKintoWarigaku2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJugyoinsu2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGetsusu2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKuCode2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKbn2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKintoWarigaku1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJugyoinsu1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGetsusu1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKuCode1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKbn1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTogaiHojinAllJugyoinsuGokei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTogaiShityosonJugyoinsuGokei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZeiritsuTekiyoJugyoinsuGokei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJimuJigyoShozaiti2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMeisho2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTogaiShityosonJugyoinsu2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZeiritsuTekiyoJugyoinsu2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJimuJigyoShozaiti1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMeisho1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTogaiShityosonJugyoinsu1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZeiritsuTekiyoJugyoinsu1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSashihiki, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMikomiNofugaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNofuKintoWarigaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNofuToukiKintoWarigaku2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSanteiKikanGetsusu3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSanteiKikanGetsusu2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSanteiKikanGetsusu1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNofuHojinzeiWarigaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSozeiHojinzeiWrigakuKojo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNofuToukiHojinzeiWarigaku2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSashihikiHojizeiWarigaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKasoKeiriHojinzeiKojo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGaikokuHojinzeiKojo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiHyojunHojinzeigaku1_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiHyojunHojinzeigaku2_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiHyojunHojinzeigaku2_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CorpTaxStandardAmount2Editor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiHyojunHojinzeigaku1_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKanpuHojinzeigakuKojo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHojinzeigakuTokubetsuKojo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShitoHitokuKingaku2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CorpTaxStandardAmount1Editor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlKanyoZeirishi.ResumeLayout(False)
        CType(Me.txtJimushoName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKanyoZeirishi, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlHtsC20_2.ResumeLayout(False)
        Me.pnlHtsC20_2.PerformLayout()
        CType(Me.txtHojinNumber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKimatsuShihonto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKeiriSekininshaFurigana, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShinkokuKisoKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShinkokuKisoDateDay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShinkokuKisoDateMonth, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShinkokuKisoDateYear, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShuseiShinkokuKisoDateDay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShuseiShinkokuKisoDateMonth, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShuseiShinkokuKisoDateYear, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEltaxTeishutsusakiGuide, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEltaxTeishutsusaki, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlHeadNew.ResumeLayout(False)
        CType(Me.txtKimatsuShihonGassan, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHeadKimatsuShihonKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlHeadOld.ResumeLayout(False)
        CType(Me.txtShihonShutsushiKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShihonTsumitateKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKimatsuShihonGokei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShozaiti2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShozaiti1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJugyoShumoku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKeiriSekininshaName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDaihyoName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDaihyoFrigana, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHojinName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHojinFurigana, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboTeishutsusakiName, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlHtsC20_1.ResumeLayout(False)
        Me.pnlShoriJiko.ResumeLayout(False)
        CType(Me.txtShinkokuKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHojinNo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJimusho, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSeiriNo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlHtsC20_3.ResumeLayout(False)
        CType(Me.txtJigyoNendoTo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoNendoFrom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShinkokusho, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboShichosonName, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class

Option Strict On

Imports GrapeCity.Win.ElTabelle
Partial Public Class frmHtsB06x15
    Inherits frmHtsTreePageBase

    '''<summary>
    '''デザイナ サポートに必要なメソッドです。このメソッドの内容を
    '''コード エディタで変更しないでください。
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim Appearance40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance41 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim sheetToolTipDataCollection4 As Framework.Data.SheetToolTipDataCollection = New Framework.Data.SheetToolTipDataCollection()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmHtsB06x15))
        '
        'lblNo11
        '
        Me.lblNo11.Name = "lblNo11"
        Me.lblNo11.Size = New System.Drawing.Size(20, 59)
        Me.lblNo11.TabIndex = 88
        Me.lblNo11.Text = "11"
        '
        'lblShutokuKojoLimit2
        '
        Appearance40.TextVAlignAsString = "Middle"
        Me.lblShutokuKojoLimit2.Appearance = Appearance40
        Me.lblShutokuKojoLimit2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblShutokuKojoLimit2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblShutokuKojoLimit2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShutokuKojoLimit2.Location = New System.Drawing.Point(96, 426)
        Me.lblShutokuKojoLimit2.Name = "lblShutokuKojoLimit2"
        Me.lblShutokuKojoLimit2.Size = New System.Drawing.Size(54, 24)
        Me.lblShutokuKojoLimit2.TabIndex = 84
        Me.lblShutokuKojoLimit2.Text = "(10) ×"
        '
        'lblShutokuKojoLimit1
        '
        Appearance41.TextVAlignAsString = "Middle"
        Me.lblShutokuKojoLimit1.Appearance = Appearance41
        Me.lblShutokuKojoLimit1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblShutokuKojoLimit1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblShutokuKojoLimit1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShutokuKojoLimit1.JustifyFull = True
        Me.lblShutokuKojoLimit1.Location = New System.Drawing.Point(37, 401)
        Me.lblShutokuKojoLimit1.Name = "lblShutokuKojoLimit1"
        Me.lblShutokuKojoLimit1.Size = New System.Drawing.Size(215, 18)
        Me.lblShutokuKojoLimit1.TabIndex = 83
        Me.lblShutokuKojoLimit1.Text = "税額控除限度額"
        '
        'lblHojinShutokuHiyo
        '
        Appearance33.TextHAlignAsString = "Center"
        Appearance33.TextVAlignAsString = "Middle"
        Me.lblHojinShutokuHiyo.Appearance = Appearance33
        Me.lblHojinShutokuHiyo.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHojinShutokuHiyo.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHojinShutokuHiyo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHojinShutokuHiyo.Location = New System.Drawing.Point(4, 335)
        Me.lblHojinShutokuHiyo.Name = "lblHojinShutokuHiyo"
        Me.lblHojinShutokuHiyo.Size = New System.Drawing.Size(20, 419)
        Me.lblHojinShutokuHiyo.TabIndex = 71
        Me.lblHojinShutokuHiyo.Text = "当" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "期" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "分"
        '
        'lblYokuKuriZeiKojoGendoChikaCalc
        '
        Appearance39.TextHAlignAsString = "Center"
        Appearance39.TextVAlignAsString = "Middle"
        Me.lblYokuKuriZeiKojoGendoChikaCalc.Appearance = Appearance39
        Me.lblYokuKuriZeiKojoGendoChikaCalc.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblYokuKuriZeiKojoGendoChikaCalc.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblYokuKuriZeiKojoGendoChikaCalc.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYokuKuriZeiKojoGendoChikaCalc.JustifyFull = True
        Me.lblYokuKuriZeiKojoGendoChikaCalc.Location = New System.Drawing.Point(80, 756)
        Me.lblYokuKuriZeiKojoGendoChikaCalc.Name = "lblYokuKuriZeiKojoGendoChikaCalc"
        Me.lblYokuKuriZeiKojoGendoChikaCalc.Size = New System.Drawing.Size(668, 24)
        Me.lblYokuKuriZeiKojoGendoChikaCalc.TabIndex = 152
        Me.lblYokuKuriZeiKojoGendoChikaCalc.Text = "翌期繰越税額控除限度超過額の計算"
        '
        'txtShutokuGakuTotal
        '
        Me.txtShutokuGakuTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShutokuGakuTotal.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShutokuGakuTotal.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtShutokuGakuTotal.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShutokuGakuTotal.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShutokuGakuTotal.DisabledForeColor = System.Drawing.Color.Black
        Me.txtShutokuGakuTotal.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtShutokuGakuTotal.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtShutokuGakuTotal.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShutokuGakuTotal.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtShutokuGakuTotal.Location = New System.Drawing.Point(296, 354)
        Me.txtShutokuGakuTotal.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShutokuGakuTotal.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShutokuGakuTotal.Name = "txtShutokuGakuTotal"
        Me.txtShutokuGakuTotal.ReadOnly = True
        Me.txtShutokuGakuTotal.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShutokuGakuTotal.Size = New System.Drawing.Size(112, 20)
        Me.txtShutokuGakuTotal.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtShutokuGakuTotal.TabIndex = 1
        Me.txtShutokuGakuTotal.TabStop = False
        Me.txtShutokuGakuTotal.Tag = ""
        Me.txtShutokuGakuTotal.TextVAlign = GrapeCity.Win.Input.AlignVertical.Top
        Me.txtShutokuGakuTotal.Value = Nothing
        '
        'JalnorexLine24
        '
        Me.JalnorexLine24.LineType = Framework.UI.JalnorexLine.LineTypes.Dotted
        Me.JalnorexLine24.Location = New System.Drawing.Point(24, 394)
        Me.JalnorexLine24.Name = "JalnorexLine24"
        Me.JalnorexLine24.Size = New System.Drawing.Size(393, 1)
        Me.JalnorexLine24.TabIndex = 82
        Me.JalnorexLine24.TabStop = False
        '
        'lblShutokuGakuTotal2
        '
        Appearance1.TextHAlignAsString = "Left"
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblShutokuGakuTotal2.Appearance = Appearance1
        Me.lblShutokuGakuTotal2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblShutokuGakuTotal2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblShutokuGakuTotal2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShutokuGakuTotal2.Location = New System.Drawing.Point(95, 362)
        Me.lblShutokuGakuTotal2.Name = "lblShutokuGakuTotal2"
        Me.lblShutokuGakuTotal2.Size = New System.Drawing.Size(88, 32)
        Me.lblShutokuGakuTotal2.TabIndex = 80
        Me.lblShutokuGakuTotal2.Text = "((9)合計額)"
        '
        'lblShutokuGakuTotal1
        '
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblShutokuGakuTotal1.Appearance = Appearance3
        Me.lblShutokuGakuTotal1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblShutokuGakuTotal1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblShutokuGakuTotal1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShutokuGakuTotal1.JustifyFull = True
        Me.lblShutokuGakuTotal1.Location = New System.Drawing.Point(37, 342)
        Me.lblShutokuGakuTotal1.Name = "lblShutokuGakuTotal1"
        Me.lblShutokuGakuTotal1.Size = New System.Drawing.Size(215, 18)
        Me.lblShutokuGakuTotal1.TabIndex = 79
        Me.lblShutokuGakuTotal1.Text = "取得価額の合計額"
        '
        'lblNo10
        '
        Appearance4.TextHAlignAsString = "Center"
        Appearance4.TextVAlignAsString = "Middle"
        Me.lblNo10.Appearance = Appearance4
        Me.lblNo10.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblNo10.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblNo10.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo10.Location = New System.Drawing.Point(267, 335)
        Me.lblNo10.Name = "lblNo10"
        Me.lblNo10.Size = New System.Drawing.Size(20, 59)
        Me.lblNo10.TabIndex = 81
        Me.lblNo10.Text = "10"
        '
        'lblHojinTokuKojo
        '
        Appearance2.FontData.StrikeoutAsString = "False"
        Appearance2.TextHAlignAsString = "Center"
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblHojinTokuKojo.Appearance = Appearance2
        Me.lblHojinTokuKojo.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHojinTokuKojo.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHojinTokuKojo.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHojinTokuKojo.JustifyFull = True
        Me.lblHojinTokuKojo.Location = New System.Drawing.Point(80, 315)
        Me.lblHojinTokuKojo.Name = "lblHojinTokuKojo"
        Me.lblHojinTokuKojo.Size = New System.Drawing.Size(668, 20)
        Me.lblHojinTokuKojo.TabIndex = 70
        Me.lblHojinTokuKojo.Text = "法人税額の特別控除額の計算"
        '
        'JalnorexLine22
        '
        Me.JalnorexLine22.LineType = Framework.UI.JalnorexLine.LineTypes.Dotted
        Me.JalnorexLine22.Location = New System.Drawing.Point(0, 310)
        Me.JalnorexLine22.Name = "JalnorexLine22"
        Me.JalnorexLine22.Size = New System.Drawing.Size(824, 1)
        Me.JalnorexLine22.TabIndex = 78
        Me.JalnorexLine22.TabStop = False
        '
        'JalnorexLine6
        '
        Me.JalnorexLine6.LineType = Framework.UI.JalnorexLine.LineTypes.dgMid
        Me.JalnorexLine6.Location = New System.Drawing.Point(412, 780)
        Me.JalnorexLine6.Name = "JalnorexLine6"
        Me.JalnorexLine6.Size = New System.Drawing.Size(1, 360)
        Me.JalnorexLine6.TabIndex = 164
        Me.JalnorexLine6.TabStop = False
        '
        'dgdMeisai
        '
        Me.dgdMeisai.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgdMeisai.Controls.Add(Me.shtMeisai)
        Me.dgdMeisai.KeepHighlighted = False
        Me.dgdMeisai.Location = New System.Drawing.Point(2, 0)
        Me.dgdMeisai.Name = "dgdMeisai"
        Me.dgdMeisai.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
        Me.dgdMeisai.ScrollOnThumbTrack = GrapeCity.Win.ElTabelle.ScrollOnThumbTrack.None
        Me.dgdMeisai.ShowTabs = False
        Me.dgdMeisai.Size = New System.Drawing.Size(824, 308)
        Me.dgdMeisai.TabFont = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dgdMeisai.TabIndex = 0
        '
        'shtMeisai
        '
        Me.shtMeisai.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.shtMeisai.AutoScroll = True
        Me.shtMeisai.CustomToolTipInfo = sheetToolTipDataCollection4
        Me.shtMeisai.Data = CType(resources.GetObject("shtMeisai.Data"), GrapeCity.Win.ElTabelle.SheetData)
        Me.shtMeisai.HelpKind = Framework.Data.FwkConst.SheetHelpKind.Non
        Me.shtMeisai.HoldBackColor = System.Drawing.Color.Empty
        Me.shtMeisai.HoldForeColor = System.Drawing.Color.Empty
        Me.shtMeisai.Location = New System.Drawing.Point(0, 0)
        Me.shtMeisai.Name = "shtMeisai"
        Me.shtMeisai.Size = New System.Drawing.Size(824, 291)
        Me.shtMeisai.TabIndex = 0
        Me.shtMeisai.ToolTipDisplayPositionLowerRate = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'JalnorexLine50
        '
        Me.JalnorexLine50.LineType = Framework.UI.JalnorexLine.LineTypes.Maru
        Me.JalnorexLine50.Location = New System.Drawing.Point(412, 1081)
        Me.JalnorexLine50.Name = "JalnorexLine50"
        Me.JalnorexLine50.Size = New System.Drawing.Size(204, 59)
        Me.JalnorexLine50.TabIndex = 188
        Me.JalnorexLine50.TabStop = False
        '
        'guiShurui
        '
        Me.guiShurui.GuidePosition = Framework.UI.JalnorexGuide.GuidePos.Top_or_Left
        Me.guiShurui.GuideSize = New System.Drawing.Size(280, 336)
        Me.guiShurui.NarrowMRowSheetPosition = New GrapeCity.Win.ElTabelle.MPosition(0, 0, 0)
        Me.guiShurui.NarrowWorkSheetPosition = New GrapeCity.Win.ElTabelle.Position(0, 0)
        Me.guiShurui.TargetMRowSheetPosition = New GrapeCity.Win.ElTabelle.MPosition(0, 0, 0)
        Me.guiShurui.TargetWorkSheetPosition = New GrapeCity.Win.ElTabelle.Position(0, 0)
        '
        'lblKuriGokei1824
        '
        Me.lblKuriGokei1824.Location = New System.Drawing.Point(0, 0)
        Me.lblKuriGokei1824.Name = "lblKuriGokei1824"
        Me.lblKuriGokei1824.Size = New System.Drawing.Size(100, 23)
        Me.lblKuriGokei1824.TabIndex = 0
        Me.lblKuriGokei1824.Text = "(18)＋(24)"
        '
        'CorporateTaxDeductionForm
        '
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.Controls.Add(Me.pnlHojinKikaiKojyo)
        Me.Controls.Add(Me.lblFrmTitle)
        Me.Controls.Add(Me.grpKoteiGuide)
        Me.Name = "frmHtsB06x15"
        Me.ReportClassName = New String() {"HtsB06x15Edit"}
        Me.Size = New System.Drawing.Size(850, 544)
        Me.Controls.SetChildIndex(Me.grpKoteiGuide, 0)
        Me.Controls.SetChildIndex(Me.lblFrmTitle, 0)
        Me.Controls.SetChildIndex(Me.pnlHojinKikaiKojyo, 0)
        Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
        CType(Me.grpKoteiGuide, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpKoteiGuide.ResumeLayout(False)
        Me.pnlHojinKikaiKojyo.ResumeLayout(False)
        CType(Me.txtZenkiKijunZanGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtYokukiChoka1ZenkiKurikoshiGedan, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZenkiLimitChokaToukiKojoGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZenkiZeiChokaKoseiGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokiZeiChokaKoseiGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokiZeiKojoKanoGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtYokukiChoka2YokukiKurikoshiSoto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtYokukiChokaToukiShutokuYokukiKurikoshiSoto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShutokuToukiShotokuHojinZei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtYokukiChokaTotalYokukiKurikoshi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtYokukiChokaToukiShutokuYokukiKurikoshi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtYokukiChokaToukiShutokuToukiKojo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtYokukiChokaToukiShutokuZenkiKurikoshi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtYokukiChokaSubTotalYokukiKurikoshi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtYokukiChokaSubTotalToukiKojo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtYokukiChokaSubTotalZenkiKurikoshi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtYokukiChoka2YokukiKurikoshi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtYokukiChoka2ToukiKojo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtYokukiChoka1ToukiKojo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtYokukiChoka2ZenkiKurikoshi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtYokukiChoka1ZenkiKurikoshi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHojinZeiSpacialKojoGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZenkiKojoKanoGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZenkiLimitChokaGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShutokuToukiSpecialKojoGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShutokuToukiZeiKijunGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShutokuKojoLimit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShutokuGakuTotal, System.ComponentModel.ISupportInitialize).EndInit()
        Me.dgdMeisai.ResumeLayout(False)
        CType(Me.shtMeisai, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class

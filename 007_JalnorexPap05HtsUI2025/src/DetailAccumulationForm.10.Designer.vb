Option Strict Off

Partial Public Class frmHtsB05x01
    Inherits frmHtsTreePageBase

    'メモ:  以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        Dim Appearance106 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance112 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance113 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance110 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance105 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance119 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance114 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance96 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance109 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance103 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance104 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance98 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance99 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance97 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance100 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance102 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance101 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance95 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance108 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'JalnorexLine19
        '
        Me.JalnorexLine19.TabStop = False
        '
        'txtRiekiJyunbikin2
        '
        Me.txtRiekiJyunbikin2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtRiekiJyunbikin2.ClearAction = GrapeCity.Win.Input.ClearAction.DefaultValue
        Me.txtRiekiJyunbikin2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtRiekiJyunbikin2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###,###,###", "", "", "-", "", "", "")
        Me.txtRiekiJyunbikin2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Far, False, GrapeCity.Win.Input.Visibility.[Auto], System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiJyunbikin2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
        Me.txtRiekiJyunbikin2.Format = New GrapeCity.Win.Input.NumberFormat("###,###,###,###", "", "", "-", "", "", "")
        Me.txtRiekiJyunbikin2.Location = New System.Drawing.Point(376, 17)
        Me.txtRiekiJyunbikin2.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 0})
        Me.txtRiekiJyunbikin2.MinValue = New Decimal(New Integer() {-727379969, 232, 0, -2147483648})
        Me.txtRiekiJyunbikin2.Name = "txtRiekiJyunbikin2"
        Me.txtRiekiJyunbikin2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.Enter, GrapeCity.Win.Input.KeyActions.BackEnter})
        Me.txtRiekiJyunbikin2.Size = New System.Drawing.Size(115, 21)
        Me.txtRiekiJyunbikin2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Far, False, GrapeCity.Win.Input.Visibility.[Auto], System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiJyunbikin2.TabIndex = 1
        Me.txtRiekiJyunbikin2.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtRiekiJyunbikin2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtRiekiJyunbikin2.Value = Nothing
        '
        'JalnorexLine7
        '
        Me.JalnorexLine7.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine7.Location = New System.Drawing.Point(356, 0)
        Me.JalnorexLine7.Name = "JalnorexLine7"
        Me.JalnorexLine7.Size = New System.Drawing.Size(1, 41)
        Me.JalnorexLine7.TabIndex = 36
        Me.JalnorexLine7.TabStop = False
        '
        'JalnorexLine5
        '
        Me.JalnorexLine5.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine5.Location = New System.Drawing.Point(208, 0)
        Me.JalnorexLine5.Name = "JalnorexLine5"
        Me.JalnorexLine5.Size = New System.Drawing.Size(1, 41)
        Me.JalnorexLine5.TabIndex = 36
        Me.JalnorexLine5.TabStop = False
        '
        'JalnorexLine16
        '
        Me.JalnorexLine16.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine16.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine16.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine16.Location = New System.Drawing.Point(188, -1)
        Me.JalnorexLine16.Name = "JalnorexLine16"
        Me.JalnorexLine16.Size = New System.Drawing.Size(1, 41)
        Me.JalnorexLine16.TabIndex = 37
        Me.JalnorexLine16.TabStop = False
        '
        'lblRiekiJyunbikin
        '
        Appearance106.TextHAlignAsString = "Center"
        Appearance106.TextVAlignAsString = "Middle"
        Me.lblRiekiJyunbikin.Appearance = Appearance106
        Me.lblRiekiJyunbikin.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblRiekiJyunbikin.JustifyFull = True
        Me.lblRiekiJyunbikin.JustifyPaddingLeft = 5
        Me.lblRiekiJyunbikin.JustifyPaddingRight = 5
        Me.lblRiekiJyunbikin.Location = New System.Drawing.Point(3, 3)
        Me.lblRiekiJyunbikin.Name = "lblRiekiJyunbikin"
        Me.lblRiekiJyunbikin.Size = New System.Drawing.Size(182, 37)
        Me.lblRiekiJyunbikin.TabIndex = 7
        Me.lblRiekiJyunbikin.Text = "利益準備金"
        '
        'CaptionLabel2
        '
        Appearance112.TextHAlignAsString = "Center"
        Appearance112.TextVAlignAsString = "Middle"
        Me.CaptionLabel2.Appearance = Appearance112
        Me.CaptionLabel2.AutoSize = True
        Me.CaptionLabel2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CaptionLabel2.Location = New System.Drawing.Point(472, 4)
        Me.CaptionLabel2.Name = "lblEn2"
        Me.CaptionLabel2.Size = New System.Drawing.Size(17, 14)
        Me.CaptionLabel2.TabIndex = 26
        Me.CaptionLabel2.Text = "円"
        '
        'CaptionLabel3
        '
        Appearance113.TextHAlignAsString = "Center"
        Appearance113.TextVAlignAsString = "Middle"
        Me.CaptionLabel3.Appearance = Appearance113
        Me.CaptionLabel3.AutoSize = True
        Me.CaptionLabel3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CaptionLabel3.Location = New System.Drawing.Point(623, 4)
        Me.CaptionLabel3.Name = "lblEn3"
        Me.CaptionLabel3.Size = New System.Drawing.Size(17, 14)
        Me.CaptionLabel3.TabIndex = 27
        Me.CaptionLabel3.Text = "円"
        '
        'CaptionLabel4
        '
        Appearance110.TextHAlignAsString = "Center"
        Appearance110.TextVAlignAsString = "Middle"
        Me.CaptionLabel4.Appearance = Appearance110
        Me.CaptionLabel4.AutoSize = True
        Me.CaptionLabel4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CaptionLabel4.Location = New System.Drawing.Point(776, 4)
        Me.CaptionLabel4.Name = "lblEn4"
        Me.CaptionLabel4.Size = New System.Drawing.Size(17, 14)
        Me.CaptionLabel4.TabIndex = 28
        Me.CaptionLabel4.Text = "円"
        '
        'CategoryLabel
        '
        Appearance105.TextHAlignAsString = "Center"
        Appearance105.TextVAlignAsString = "Middle"
        Me.CategoryLabel.Appearance = Appearance105
        Me.CategoryLabel.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CategoryLabel.Location = New System.Drawing.Point(3, 35)
        Me.CategoryLabel.Name = "lblKbn"
        Me.CategoryLabel.Size = New System.Drawing.Size(206, 63)
        Me.CategoryLabel.TabIndex = 6
        Me.CategoryLabel.Text = "区　　　分"
        '
        'lblKishuRiekiTsumitate2
        '
        Appearance119.TextHAlignAsString = "Center"
        Appearance119.TextVAlignAsString = "Top"
        Me.lblKishuRiekiTsumitate2.Appearance = Appearance119
        Me.lblKishuRiekiTsumitate2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKishuRiekiTsumitate2.JustifyFull = True
        Me.lblKishuRiekiTsumitate2.Location = New System.Drawing.Point(224, 60)
        Me.lblKishuRiekiTsumitate2.Name = "lblKishuRiekiTsumitate2"
        Me.lblKishuRiekiTsumitate2.Size = New System.Drawing.Size(119, 23)
        Me.lblKishuRiekiTsumitate2.TabIndex = 10
        Me.lblKishuRiekiTsumitate2.Text = "利益積立金額"
        '
        'lblKishuRiekiTsumitate1
        '
        Appearance114.TextHAlignAsString = "Center"
        Appearance114.TextVAlignAsString = "Bottom"
        Me.lblKishuRiekiTsumitate1.Appearance = Appearance114
        Me.lblKishuRiekiTsumitate1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKishuRiekiTsumitate1.JustifyFull = True
        Me.lblKishuRiekiTsumitate1.Location = New System.Drawing.Point(224, 33)
        Me.lblKishuRiekiTsumitate1.Name = "lblKishuRiekiTsumitate1"
        Me.lblKishuRiekiTsumitate1.Size = New System.Drawing.Size(119, 23)
        Me.lblKishuRiekiTsumitate1.TabIndex = 9
        Me.lblKishuRiekiTsumitate1.Text = "期首現在"
        '
        'lblRieki1
        '
        Appearance96.TextHAlignAsString = "Center"
        Appearance96.TextVAlignAsString = "Middle"
        Me.lblRieki1.Appearance = Appearance96
        Me.lblRieki1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblRieki1.Location = New System.Drawing.Point(224, 84)
        Me.lblRieki1.Name = "lblRieki1"
        Me.lblRieki1.Size = New System.Drawing.Size(119, 16)
        Me.lblRieki1.TabIndex = 11
        Me.lblRieki1.Text = "①"
        '
        'lblTokiZogen
        '
        Appearance109.TextHAlignAsString = "Center"
        Appearance109.TextVAlignAsString = "Middle"
        Me.lblTokiZogen.Appearance = Appearance109
        Me.lblTokiZogen.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokiZogen.JustifyFull = True
        Me.lblTokiZogen.JustifyPaddingLeft = 50
        Me.lblTokiZogen.JustifyPaddingRight = 50
        Me.lblTokiZogen.Location = New System.Drawing.Point(386, 33)
        Me.lblTokiZogen.Name = "lblTokiZogen"
        Me.lblTokiZogen.Size = New System.Drawing.Size(239, 25)
        Me.lblTokiZogen.TabIndex = 12
        Me.lblTokiZogen.Text = "当期の増減"
        '
        'lblRieki2
        '
        Appearance103.TextHAlignAsString = "Center"
        Appearance103.TextVAlignAsString = "Middle"
        Me.lblRieki2.Appearance = Appearance103
        Me.lblRieki2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblRieki2.Location = New System.Drawing.Point(370, 84)
        Me.lblRieki2.Name = "lblRieki2"
        Me.lblRieki2.Size = New System.Drawing.Size(119, 16)
        Me.lblRieki2.TabIndex = 14
        Me.lblRieki2.Text = "②"
        '
        'lblGen1
        '
        Appearance104.TextHAlignAsString = "Center"
        Appearance104.TextVAlignAsString = "Middle"
        Me.lblGen1.Appearance = Appearance104
        Me.lblGen1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGen1.Location = New System.Drawing.Point(370, 59)
        Me.lblGen1.Name = "lblGen1"
        Me.lblGen1.Size = New System.Drawing.Size(119, 22)
        Me.lblGen1.TabIndex = 13
        Me.lblGen1.Text = "減"
        '
        'lblRieki3
        '
        Appearance98.TextHAlignAsString = "Center"
        Appearance98.TextVAlignAsString = "Middle"
        Me.lblRieki3.Appearance = Appearance98
        Me.lblRieki3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblRieki3.Location = New System.Drawing.Point(521, 84)
        Me.lblRieki3.Name = "lblRieki3"
        Me.lblRieki3.Size = New System.Drawing.Size(119, 16)
        Me.lblRieki3.TabIndex = 16
        Me.lblRieki3.Text = "③"
        '
        'lblZou1
        '
        Appearance99.TextHAlignAsString = "Center"
        Appearance99.TextVAlignAsString = "Middle"
        Me.lblZou1.Appearance = Appearance99
        Me.lblZou1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZou1.Location = New System.Drawing.Point(521, 59)
        Me.lblZou1.Name = "lblZou1"
        Me.lblZou1.Size = New System.Drawing.Size(119, 22)
        Me.lblZou1.TabIndex = 15
        Me.lblZou1.Text = "増"
        '
        'lblSashihikiKishuRiekiTsumitate1
        '
        Appearance97.TextHAlignAsString = "Center"
        Appearance97.TextVAlignAsString = "Middle"
        Me.lblSashihikiKishuRiekiTsumitate1.Appearance = Appearance97
        Me.lblSashihikiKishuRiekiTsumitate1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSashihikiKishuRiekiTsumitate1.JustifyFull = True
        Me.lblSashihikiKishuRiekiTsumitate1.JustifyPaddingLeft = 5
        Me.lblSashihikiKishuRiekiTsumitate1.JustifyPaddingRight = 5
        Me.lblSashihikiKishuRiekiTsumitate1.Location = New System.Drawing.Point(669, 35)
        Me.lblSashihikiKishuRiekiTsumitate1.Name = "lblSashihikiKishuRiekiTsumitate1"
        Me.lblSashihikiKishuRiekiTsumitate1.Size = New System.Drawing.Size(119, 16)
        Me.lblSashihikiKishuRiekiTsumitate1.TabIndex = 21
        Me.lblSashihikiKishuRiekiTsumitate1.Text = "差引翌期首現在"
        '
        'lblsubTitle1
        '
        Appearance100.TextHAlignAsString = "Center"
        Appearance100.TextVAlignAsString = "Middle"
        Me.lblsubTitle1.Appearance = Appearance100
        Me.lblsubTitle1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblsubTitle1.JustifyFull = True
        Me.lblsubTitle1.JustifyPaddingLeft = 220
        Me.lblsubTitle1.JustifyPaddingRight = 220
        Me.lblsubTitle1.Location = New System.Drawing.Point(7, 3)
        Me.lblsubTitle1.Name = "lblsubTitle1"
        Me.lblsubTitle1.Size = New System.Drawing.Size(794, 30)
        Me.lblsubTitle1.TabIndex = 5
        Me.lblsubTitle1.Text = "Ⅰ　　             利 益 積 立 金 額 の 計 算 に 関 す る 明 細 書"
        '
        'lblSashihikiKishuRiekiTsumitate3
        '
        Appearance102.TextHAlignAsString = "Center"
        Appearance102.TextVAlignAsString = "Middle"
        Me.lblSashihikiKishuRiekiTsumitate3.Appearance = Appearance102
        Me.lblSashihikiKishuRiekiTsumitate3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSashihikiKishuRiekiTsumitate3.JustifyFull = True
        Me.lblSashihikiKishuRiekiTsumitate3.JustifyPaddingLeft = 5
        Me.lblSashihikiKishuRiekiTsumitate3.JustifyPaddingRight = 5
        Me.lblSashihikiKishuRiekiTsumitate3.Location = New System.Drawing.Point(677, 66)
        Me.lblSashihikiKishuRiekiTsumitate3.Name = "lblSashihikiKishuRiekiTsumitate3"
        Me.lblSashihikiKishuRiekiTsumitate3.Size = New System.Drawing.Size(100, 16)
        Me.lblSashihikiKishuRiekiTsumitate3.TabIndex = 23
        Me.lblSashihikiKishuRiekiTsumitate3.Text = "①-②+③"
        '
        'lblSashihikiKishuRiekiTsumitate2
        '
        Appearance101.TextHAlignAsString = "Center"
        Appearance101.TextVAlignAsString = "Middle"
        Me.lblSashihikiKishuRiekiTsumitate2.Appearance = Appearance101
        Me.lblSashihikiKishuRiekiTsumitate2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSashihikiKishuRiekiTsumitate2.JustifyFull = True
        Me.lblSashihikiKishuRiekiTsumitate2.JustifyPaddingLeft = 5
        Me.lblSashihikiKishuRiekiTsumitate2.JustifyPaddingRight = 5
        Me.lblSashihikiKishuRiekiTsumitate2.Location = New System.Drawing.Point(669, 50)
        Me.lblSashihikiKishuRiekiTsumitate2.Name = "lblSashihikiKishuRiekiTsumitate2"
        Me.lblSashihikiKishuRiekiTsumitate2.Size = New System.Drawing.Size(119, 16)
        Me.lblSashihikiKishuRiekiTsumitate2.TabIndex = 22
        Me.lblSashihikiKishuRiekiTsumitate2.Text = "利益積立金額"
        '
        'lblRieki4
        '
        Appearance95.TextHAlignAsString = "Center"
        Appearance95.TextVAlignAsString = "Middle"
        Me.lblRieki4.Appearance = Appearance95
        Me.lblRieki4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblRieki4.Location = New System.Drawing.Point(667, 84)
        Me.lblRieki4.Name = "lblRieki4"
        Me.lblRieki4.Size = New System.Drawing.Size(119, 16)
        Me.lblRieki4.TabIndex = 20
        Me.lblRieki4.Text = "④"
        '
        'JalnorexLine21
        '
        Me.JalnorexLine21.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine21.Location = New System.Drawing.Point(47, 223)
        Me.JalnorexLine21.Name = "JalnorexLine21"
        Me.JalnorexLine21.Size = New System.Drawing.Size(754, 1)
        Me.JalnorexLine21.TabIndex = 626
        Me.JalnorexLine21.TabStop = False
        '
        'gpbKoteiGuide
        '
        Me.gpbKoteiGuide.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbKoteiGuide.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(182, Byte), Integer))
        Me.gpbKoteiGuide.Controls.Add(Me.lblKoteiGuide)
        Appearance108.ForeColor = System.Drawing.Color.Blue
        Me.gpbKoteiGuide.HeaderAppearance = Appearance108
        Me.gpbKoteiGuide.Location = New System.Drawing.Point(8, 520)
        Me.gpbKoteiGuide.Name = "gpbKoteiGuide"
        Me.gpbKoteiGuide.Size = New System.Drawing.Size(724, 74)
        Me.gpbKoteiGuide.TabIndex = 2
        '
        'lblKoteiGuide
        '
        Me.lblKoteiGuide.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblKoteiGuide.BackColor = System.Drawing.SystemColors.Control
        Me.lblKoteiGuide.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoteiGuide.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKoteiGuide.Location = New System.Drawing.Point(3, 2)
        Me.lblKoteiGuide.Name = "lblKoteiGuide"
        Me.lblKoteiGuide.Size = New System.Drawing.Size(724, 74)
        Me.lblKoteiGuide.TabIndex = 0
        Me.lblKoteiGuide.TabStop = False
        Me.lblKoteiGuide.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'guiKubun
        '
        Me.guiKubun.GridNameWidth = 168
        Me.guiKubun.GuidePosition = Framework.UI.JalnorexGuide.GuidePos.GridLeft
        Me.guiKubun.GuideSize = New System.Drawing.Size(280, 336)
        Me.guiKubun.IsAddGuide = False
        Me.guiKubun.NarrowMRowSheetPosition = New GrapeCity.Win.ElTabelle.MPosition(0, 0, 0)
        Me.guiKubun.NarrowWorkSheetPosition = New GrapeCity.Win.ElTabelle.Position(0, 0)
        Me.guiKubun.TargetMRowSheetPosition = New GrapeCity.Win.ElTabelle.MPosition(0, 0, 0)
        Me.guiKubun.TargetWorkSheet = Me.shtRiekiTsumitateKeisanMeisaisho
        Me.guiKubun.TargetWorkSheetPosition = New GrapeCity.Win.ElTabelle.Position(0, 0)
        '
        'JalnorexPanel1
        '
        Me.JalnorexPanel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexPanel1.Controls.Add(Me.JalnorexLine54)
        Me.JalnorexPanel1.Controls.Add(Me.lblRieki1)
        Me.JalnorexPanel1.Controls.Add(Me.lblRieki4)
        Me.JalnorexPanel1.Controls.Add(Me.lblRieki2)
        Me.JalnorexPanel1.Controls.Add(Me.lblRieki3)
        Me.JalnorexPanel1.Controls.Add(Me.JalnorexLine65)
        Me.JalnorexPanel1.Controls.Add(Me.CategoryLabel)
        Me.JalnorexPanel1.Controls.Add(Me.JalnorexLine55)
        Me.JalnorexPanel1.Controls.Add(Me.JalnorexLine56)
        Me.JalnorexPanel1.Controls.Add(Me.JalnorexLine57)
        Me.JalnorexPanel1.Controls.Add(Me.JalnorexLine58)
        Me.JalnorexPanel1.Controls.Add(Me.JalnorexLine59)
        Me.JalnorexPanel1.Controls.Add(Me.JalnorexLine60)
        Me.JalnorexPanel1.Controls.Add(Me.JalnorexLine61)
        Me.JalnorexPanel1.Controls.Add(Me.JalnorexLine62)
        Me.JalnorexPanel1.Controls.Add(Me.JalnorexLine63)
        Me.JalnorexPanel1.Controls.Add(Me.JalnorexLine64)
        Me.JalnorexPanel1.Controls.Add(Me.lblsubTitle1)
        Me.JalnorexPanel1.Controls.Add(Me.lblKishuRiekiTsumitate1)
        Me.JalnorexPanel1.Controls.Add(Me.lblKishuRiekiTsumitate2)
        Me.JalnorexPanel1.Controls.Add(Me.lblTokiZogen)
        Me.JalnorexPanel1.Controls.Add(Me.lblGen1)
        Me.JalnorexPanel1.Controls.Add(Me.lblZou1)
        Me.JalnorexPanel1.Controls.Add(Me.lblSashihikiKishuRiekiTsumitate1)
        Me.JalnorexPanel1.Controls.Add(Me.lblSashihikiKishuRiekiTsumitate2)
        Me.JalnorexPanel1.Controls.Add(Me.lblSashihikiKishuRiekiTsumitate3)
        Me.JalnorexPanel1.Location = New System.Drawing.Point(4, 60)
        Me.JalnorexPanel1.Name = "JalnorexPanel1"
        Me.JalnorexPanel1.Size = New System.Drawing.Size(804, 100)
        Me.JalnorexPanel1.TabIndex = 4
        '
        'JalnorexLine54
        '
        Me.JalnorexLine54.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine54.LineWidth = 2
        Me.JalnorexLine54.Location = New System.Drawing.Point(802, 1)
        Me.JalnorexLine54.Name = "JalnorexLine54"
        Me.JalnorexLine54.Size = New System.Drawing.Size(2, 142)
        Me.JalnorexLine54.TabIndex = 32
        Me.JalnorexLine54.TabStop = False
        '
        'JalnorexLine65
        '
        Me.JalnorexLine65.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine65.Location = New System.Drawing.Point(208, 33)
        Me.JalnorexLine65.Name = "JalnorexLine65"
        Me.JalnorexLine65.Size = New System.Drawing.Size(1, 109)
        Me.JalnorexLine65.TabIndex = 36
        Me.JalnorexLine65.TabStop = False
        '
        'JalnorexLine55
        '
        Me.JalnorexLine55.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine55.Location = New System.Drawing.Point(5, 175)
        Me.JalnorexLine55.Name = "JalnorexLine55"
        Me.JalnorexLine55.Size = New System.Drawing.Size(798, 1)
        Me.JalnorexLine55.TabIndex = 37
        Me.JalnorexLine55.TabStop = False
        '
        'JalnorexLine56
        '
        Me.JalnorexLine56.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine56.Location = New System.Drawing.Point(654, 33)
        Me.JalnorexLine56.Name = "JalnorexLine56"
        Me.JalnorexLine56.Size = New System.Drawing.Size(1, 109)
        Me.JalnorexLine56.TabIndex = 39
        Me.JalnorexLine56.TabStop = False
        '
        'JalnorexLine57
        '
        Me.JalnorexLine57.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine57.LineWidth = 2
        Me.JalnorexLine57.Location = New System.Drawing.Point(1, 1)
        Me.JalnorexLine57.Name = "JalnorexLine57"
        Me.JalnorexLine57.Size = New System.Drawing.Size(2, 140)
        Me.JalnorexLine57.TabIndex = 31
        Me.JalnorexLine57.TabStop = False
        '
        'JalnorexLine58
        '
        Me.JalnorexLine58.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine58.LineWidth = 2
        Me.JalnorexLine58.Location = New System.Drawing.Point(1, 1)
        Me.JalnorexLine58.Name = "JalnorexLine58"
        Me.JalnorexLine58.Size = New System.Drawing.Size(802, 2)
        Me.JalnorexLine58.TabIndex = 30
        Me.JalnorexLine58.TabStop = False
        '
        'JalnorexLine59
        '
        Me.JalnorexLine59.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine59.Location = New System.Drawing.Point(2, 33)
        Me.JalnorexLine59.Name = "JalnorexLine59"
        Me.JalnorexLine59.Size = New System.Drawing.Size(800, 1)
        Me.JalnorexLine59.TabIndex = 33
        Me.JalnorexLine59.TabStop = False
        '
        'JalnorexLine60
        '
        Me.JalnorexLine60.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine60.Location = New System.Drawing.Point(3, 100)
        Me.JalnorexLine60.Name = "JalnorexLine60"
        Me.JalnorexLine60.Size = New System.Drawing.Size(798, 1)
        Me.JalnorexLine60.TabIndex = 35
        Me.JalnorexLine60.TabStop = False
        '
        'JalnorexLine61
        '
        Me.JalnorexLine61.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine61.Location = New System.Drawing.Point(4, 81)
        Me.JalnorexLine61.Name = "JalnorexLine61"
        Me.JalnorexLine61.Size = New System.Drawing.Size(798, 1)
        Me.JalnorexLine61.TabIndex = 34
        Me.JalnorexLine61.TabStop = False
        '
        'JalnorexLine62
        '
        Me.JalnorexLine62.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine62.Location = New System.Drawing.Point(356, 59)
        Me.JalnorexLine62.Name = "JalnorexLine62"
        Me.JalnorexLine62.Size = New System.Drawing.Size(298, 1)
        Me.JalnorexLine62.TabIndex = 37
        Me.JalnorexLine62.TabStop = False
        '
        'JalnorexLine63
        '
        Me.JalnorexLine63.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine63.Location = New System.Drawing.Point(504, 59)
        Me.JalnorexLine63.Name = "JalnorexLine63"
        Me.JalnorexLine63.Size = New System.Drawing.Size(1, 81)
        Me.JalnorexLine63.TabIndex = 38
        Me.JalnorexLine63.TabStop = False
        '
        'JalnorexLine64
        '
        Me.JalnorexLine64.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine64.Location = New System.Drawing.Point(356, 33)
        Me.JalnorexLine64.Name = "JalnorexLine64"
        Me.JalnorexLine64.Size = New System.Drawing.Size(1, 109)
        Me.JalnorexLine64.TabIndex = 36
        Me.JalnorexLine64.TabStop = False
        '
        'JalnorexLine1
        '
        Me.JalnorexLine1.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine1.Location = New System.Drawing.Point(5, 160)
        Me.JalnorexLine1.Name = "JalnorexLine1"
        Me.JalnorexLine1.Size = New System.Drawing.Size(801, 1)
        Me.JalnorexLine1.TabIndex = LineHeight
        Me.JalnorexLine1.TabStop = False
        '
        'btnReCalc
        '
        Me.btnReCalc.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnReCalc.ExecuteEnterClick = False
        Me.btnReCalc.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnReCalc.Location = New System.Drawing.Point(659, 32)
        Me.btnReCalc.MoveShiftEnter = True
        Me.btnReCalc.Name = "btnReCalc"
        Me.btnReCalc.Size = New System.Drawing.Size(150, 26)
        Me.btnReCalc.TabIndex = 0
        Me.btnReCalc.TabStop = False
        Me.btnReCalc.Text = "再計算・再表示"
        Me.btnReCalc.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'DetailAccumulationForm
        '
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.Controls.Add(Me.btnReCalc)
        Me.Controls.Add(Me.JalnorexLine1)
        Me.Controls.Add(Me.JalnorexPanel1)
        Me.Controls.Add(Me.gpbKoteiGuide)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.pnlHtsHojinTsumitate1)
        Me.Name = "frmHtsB05x01"
        Me.ReportClassName = New String() {"HtsB05x01Edit"}
        Me.Controls.SetChildIndex(Me.pnlHtsHojinTsumitate1, 0)
        Me.Controls.SetChildIndex(Me.lblTitle, 0)
        Me.Controls.SetChildIndex(Me.gpbKoteiGuide, 0)
        Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
        Me.Controls.SetChildIndex(Me.JalnorexPanel1, 0)
        Me.Controls.SetChildIndex(Me.JalnorexLine1, 0)
        Me.Controls.SetChildIndex(Me.btnReCalc, 0)
        Me.pnlHtsHojinTsumitate1.ResumeLayout(False)
        Me.dgdRiekiTsumitateKeisanMeisaisho.ResumeLayout(False)
        CType(Me.shtRiekiTsumitateKeisanMeisaisho, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlRiekiTsumitateKeisanMeisaisho2.ResumeLayout(False)
        CType(Me.txtKurikoshiSoneki4Uchi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKurikoshiSoneki3Uchi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMinoShityosonKakutei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMinoShityosonChukan, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMinoTodofukenKakutei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMinoTodofukenChukan, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMinoHojinKakutei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMinoHojinChukan, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKurikoshiSoneki1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKurikoshiSoneki2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKurikoshiSoneki3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKurikoshiSoneki4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNozeiJyuto1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNozeiJyuto2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNozeiJyuto3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNozeiJyuto4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMinoHojinzei1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMinoHojinzei2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMinoHojinzei4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMinoTodofuken1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMinoTodofuken2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMinoTodofuken4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMinoShityoson1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMinoShityoson2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMinoShityoson4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRiekiSashihikiGokei1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRiekiSashihikiGokei2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRiekiSashihikiGokei3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRiekiSashihikiGokei4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlShihonTsumitateKeisanMeisaisho.ResumeLayout(False)
        Me.pnlShihonTsumitateKeisanMeisaisho.PerformLayout()
        CType(Me.txtShihonShusshikin4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShihonShusshikin3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShihonShusshikin2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShihonShusshikin1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShihonSashihikiGokei1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShihonJyunbikin1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShihonJyunbikin2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShihonJyunbikin3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShihonJyunbikin4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKbnSpaceName25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKbnSpace25Kin1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKbnSpace25Kin2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKbnSpace25Kin3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKbnSpace25Kin4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKbnSpaceName26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKbnSpace26Kin1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKbnSpace26Kin2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKbnSpace26Kin3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKbnSpace26Kin4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShihonSashihikiGokei2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShihonSashihikiGokei3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShihonSashihikiGokei4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlRiekiTsumitateKeisanMeisaisho1.ResumeLayout(False)
        Me.pnlRiekiTsumitateKeisanMeisaisho1.PerformLayout()
        CType(Me.txtRiekiJyunbikin1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRiekiJyunbikin4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRiekiJyunbikin3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRiekiJyunbikin2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gpbKoteiGuide, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbKoteiGuide.ResumeLayout(False)
        Me.JalnorexPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class

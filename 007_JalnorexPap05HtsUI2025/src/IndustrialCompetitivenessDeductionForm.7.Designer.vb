Partial Class frmHtsB06x06f
    Inherits frmHtsTreePageBase

    '注意: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance41 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance42 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance

        '
        'pnlMeisai
        '
        Me.pnlMeisai.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlMeisai.Location = New System.Drawing.Point(4, 89)
        Me.pnlMeisai.Name = "pnlMeisai"
        Me.pnlMeisai.Size = New System.Drawing.Size(841, 411)
        Me.pnlMeisai.TabIndex = 1
        '
        'JalnorexLine65
        '
        Me.JalnorexLine65.LineType = Framework.UI.JalnorexLine.LineTypes.LineStyleSolid
        Me.JalnorexLine65.LineWidth = 2
        Me.JalnorexLine65.Location = New System.Drawing.Point(0, 1230)
        Me.JalnorexLine65.Name = "JalnorexLine65"
        Me.JalnorexLine65.Size = New System.Drawing.Size(824, 2)
        Me.JalnorexLine65.TabIndex = 0
        Me.JalnorexLine65.TabStop = False
        '
        'pnlFukkoSangyoKikaiShutoku
        '
        Me.pnlFukkoSangyoKikaiShutoku.Controls.Add(Me.lblFukkoSangyoKikaiShutokuNo5)
        Me.pnlFukkoSangyoKikaiShutoku.Controls.Add(Me.lblFukkoSangyoKikaiShutokuNo4)
        Me.pnlFukkoSangyoKikaiShutoku.Controls.Add(Me.lblFukkoSangyoKikaiShutokuNo3)
        Me.pnlFukkoSangyoKikaiShutoku.Controls.Add(Me.lblFukkoSangyoKikaiShutokuNo2)
        Me.pnlFukkoSangyoKikaiShutoku.Controls.Add(Me.lblFukkoSangyoKikaiShutokuNo1)
        Me.pnlFukkoSangyoKikaiShutoku.Controls.Add(Me.lblFukkoSangyoKikaiShutoku2)
        Me.pnlFukkoSangyoKikaiShutoku.Controls.Add(Me.JalnorexLine2)
        Me.pnlFukkoSangyoKikaiShutoku.Controls.Add(Me.lblFukkoSangyoKikaiShutoku1)
        Me.pnlFukkoSangyoKikaiShutoku.Controls.Add(Me.lblFukkoSangyoKikaiShutokuGokei2)
        Me.pnlFukkoSangyoKikaiShutoku.Controls.Add(Me.txtFukkoSangyoKikaiShutokuChokaKoseigakuZenkiKei)
        Me.pnlFukkoSangyoKikaiShutoku.Controls.Add(Me.txtFukkoSangyoKikaiShutokuKojoKanogakuZenkiKei)
        Me.pnlFukkoSangyoKikaiShutoku.Controls.Add(Me.lblFukkoSangyoKikaiShutokuGokei1)
        Me.pnlFukkoSangyoKikaiShutoku.Controls.Add(Me.txtFukkoSangyoKikaiShutokuTokiKojoKanogaku4)
        Me.pnlFukkoSangyoKikaiShutoku.Controls.Add(Me.txtFukkoSangyoKikaiShutokuChokaKoseigaku4)
        Me.pnlFukkoSangyoKikaiShutoku.Controls.Add(Me.txtFukkoSangyoKikaiShutokuJigyonendoTo4)
        Me.pnlFukkoSangyoKikaiShutoku.Controls.Add(Me.txtFukkoSangyoKikaiShutokuJigyonendoFrom4)
        Me.pnlFukkoSangyoKikaiShutoku.Controls.Add(Me.lblFukkoSangyoKikaiShutokuHakei4)
        Me.pnlFukkoSangyoKikaiShutoku.Controls.Add(Me.txtFukkoSangyoKikaiShutokuTokiKojoKanogaku3)
        Me.pnlFukkoSangyoKikaiShutoku.Controls.Add(Me.txtFukkoSangyoKikaiShutokuChokaKoseigaku3)
        Me.pnlFukkoSangyoKikaiShutoku.Controls.Add(Me.txtFukkoSangyoKikaiShutokuJigyonendoTo3)
        Me.pnlFukkoSangyoKikaiShutoku.Controls.Add(Me.txtFukkoSangyoKikaiShutokuJigyonendoFrom3)
        Me.pnlFukkoSangyoKikaiShutoku.Controls.Add(Me.lblFukkoSangyoKikaiShutokuHakei3)
        Me.pnlFukkoSangyoKikaiShutoku.Controls.Add(Me.txtFukkoSangyoKikaiShutokuTokiKojoKanogaku2)
        Me.pnlFukkoSangyoKikaiShutoku.Controls.Add(Me.txtFukkoSangyoKikaiShutokuChokaKoseigaku2)
        Me.pnlFukkoSangyoKikaiShutoku.Controls.Add(Me.txtFukkoSangyoKikaiShutokuJigyonendoTo2)
        Me.pnlFukkoSangyoKikaiShutoku.Controls.Add(Me.txtFukkoSangyoKikaiShutokuJigyonendoFrom2)
        Me.pnlFukkoSangyoKikaiShutoku.Controls.Add(Me.lblFukkoSangyoKikaiShutokuHakei2)
        Me.pnlFukkoSangyoKikaiShutoku.Controls.Add(Me.JalnorexLine114)
        Me.pnlFukkoSangyoKikaiShutoku.Controls.Add(Me.JalnorexLine113)
        Me.pnlFukkoSangyoKikaiShutoku.Controls.Add(Me.JalnorexLine112)
        Me.pnlFukkoSangyoKikaiShutoku.Controls.Add(Me.JalnorexLine110)
        Me.pnlFukkoSangyoKikaiShutoku.Controls.Add(Me.JalnorexLine123)
        Me.pnlFukkoSangyoKikaiShutoku.Controls.Add(Me.JalnorexLine122)
        Me.pnlFukkoSangyoKikaiShutoku.Controls.Add(Me.txtFukkoSangyoKikaiShutokuTokiKojoKanogaku1)
        Me.pnlFukkoSangyoKikaiShutoku.Controls.Add(Me.txtFukkoSangyoKikaiShutokuChokaKoseigaku1)
        Me.pnlFukkoSangyoKikaiShutoku.Controls.Add(Me.txtFukkoSangyoKikaiShutokuJigyonendoTo1)
        Me.pnlFukkoSangyoKikaiShutoku.Controls.Add(Me.lblFukkoSangyoKikaiShutokuHakei1)
        Me.pnlFukkoSangyoKikaiShutoku.Controls.Add(Me.txtFukkoSangyoKikaiShutokuJigyonendoFrom1)
        Me.pnlFukkoSangyoKikaiShutoku.Controls.Add(Me.JalnorexLine121)
        Me.pnlFukkoSangyoKikaiShutoku.Controls.Add(Me.JalnorexLine119)
        Me.pnlFukkoSangyoKikaiShutoku.Controls.Add(Me.JalnorexLine118)
        Me.pnlFukkoSangyoKikaiShutoku.Controls.Add(Me.JalnorexLine109)
        Me.pnlFukkoSangyoKikaiShutoku.Location = New System.Drawing.Point(0, 1065)
        Me.pnlFukkoSangyoKikaiShutoku.Name = "pnlFukkoSangyoKikaiShutoku"
        Me.pnlFukkoSangyoKikaiShutoku.Size = New System.Drawing.Size(824, 166)
        Me.pnlFukkoSangyoKikaiShutoku.TabIndex = 38
        '
        'lblFukkoSangyoKikaiShutokuNo5
        '
        Me.lblFukkoSangyoKikaiShutokuNo5.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFukkoSangyoKikaiShutokuNo5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblFukkoSangyoKikaiShutokuNo5.IsEllipse = True
        Me.lblFukkoSangyoKikaiShutokuNo5.Location = New System.Drawing.Point(528, 135)
        Me.lblFukkoSangyoKikaiShutokuNo5.Name = "lblFukkoSangyoKikaiShutokuNo5"
        Me.lblFukkoSangyoKikaiShutokuNo5.Size = New System.Drawing.Size(14, 14)
        Me.lblFukkoSangyoKikaiShutokuNo5.TabIndex = 2317
        Me.lblFukkoSangyoKikaiShutokuNo5.TabStop = False
        Me.lblFukkoSangyoKikaiShutokuNo5.Text = "31"
        Me.lblFukkoSangyoKikaiShutokuNo5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFukkoSangyoKikaiShutokuNo4
        '
        Me.lblFukkoSangyoKikaiShutokuNo4.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFukkoSangyoKikaiShutokuNo4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblFukkoSangyoKikaiShutokuNo4.IsEllipse = True
        Me.lblFukkoSangyoKikaiShutokuNo4.Location = New System.Drawing.Point(528, 98)
        Me.lblFukkoSangyoKikaiShutokuNo4.Name = "lblFukkoSangyoKikaiShutokuNo4"
        Me.lblFukkoSangyoKikaiShutokuNo4.Size = New System.Drawing.Size(14, 14)
        Me.lblFukkoSangyoKikaiShutokuNo4.TabIndex = 2316
        Me.lblFukkoSangyoKikaiShutokuNo4.TabStop = False
        Me.lblFukkoSangyoKikaiShutokuNo4.Text = "30"
        Me.lblFukkoSangyoKikaiShutokuNo4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFukkoSangyoKikaiShutokuNo3
        '
        Me.lblFukkoSangyoKikaiShutokuNo3.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFukkoSangyoKikaiShutokuNo3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblFukkoSangyoKikaiShutokuNo3.IsEllipse = True
        Me.lblFukkoSangyoKikaiShutokuNo3.Location = New System.Drawing.Point(528, 68)
        Me.lblFukkoSangyoKikaiShutokuNo3.Name = "lblFukkoSangyoKikaiShutokuNo3"
        Me.lblFukkoSangyoKikaiShutokuNo3.Size = New System.Drawing.Size(14, 14)
        Me.lblFukkoSangyoKikaiShutokuNo3.TabIndex = 2315
        Me.lblFukkoSangyoKikaiShutokuNo3.TabStop = False
        Me.lblFukkoSangyoKikaiShutokuNo3.Text = "29"
        Me.lblFukkoSangyoKikaiShutokuNo3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFukkoSangyoKikaiShutokuNo2
        '
        Me.lblFukkoSangyoKikaiShutokuNo2.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFukkoSangyoKikaiShutokuNo2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblFukkoSangyoKikaiShutokuNo2.IsEllipse = True
        Me.lblFukkoSangyoKikaiShutokuNo2.Location = New System.Drawing.Point(528, 38)
        Me.lblFukkoSangyoKikaiShutokuNo2.Name = "lblFukkoSangyoKikaiShutokuNo2"
        Me.lblFukkoSangyoKikaiShutokuNo2.Size = New System.Drawing.Size(14, 14)
        Me.lblFukkoSangyoKikaiShutokuNo2.TabIndex = 2314
        Me.lblFukkoSangyoKikaiShutokuNo2.TabStop = False
        Me.lblFukkoSangyoKikaiShutokuNo2.Text = "28"
        Me.lblFukkoSangyoKikaiShutokuNo2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFukkoSangyoKikaiShutokuNo1
        '
        Me.lblFukkoSangyoKikaiShutokuNo1.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFukkoSangyoKikaiShutokuNo1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblFukkoSangyoKikaiShutokuNo1.IsEllipse = True
        Me.lblFukkoSangyoKikaiShutokuNo1.Location = New System.Drawing.Point(528, 8)
        Me.lblFukkoSangyoKikaiShutokuNo1.Name = "lblFukkoSangyoKikaiShutokuNo1"
        Me.lblFukkoSangyoKikaiShutokuNo1.Size = New System.Drawing.Size(14, 14)
        Me.lblFukkoSangyoKikaiShutokuNo1.TabIndex = 2313
        Me.lblFukkoSangyoKikaiShutokuNo1.TabStop = False
        Me.lblFukkoSangyoKikaiShutokuNo1.Text = "27"
        Me.lblFukkoSangyoKikaiShutokuNo1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFukkoSangyoKikaiShutoku2
        '
        appearance2.TextVAlignAsString = "Middle"
        Me.lblFukkoSangyoKikaiShutoku2.Appearance = appearance2
        Me.lblFukkoSangyoKikaiShutoku2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFukkoSangyoKikaiShutoku2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFukkoSangyoKikaiShutoku2.JustifyFull = True
        Me.lblFukkoSangyoKikaiShutoku2.JustifyPaddingLeft = 5
        Me.lblFukkoSangyoKikaiShutoku2.JustifyPaddingRight = 5
        Me.lblFukkoSangyoKikaiShutoku2.Location = New System.Drawing.Point(6, 76)
        Me.lblFukkoSangyoKikaiShutoku2.Name = "lblFukkoSangyoKikaiShutoku2"
        Me.lblFukkoSangyoKikaiShutoku2.Size = New System.Drawing.Size(244, 22)
        Me.lblFukkoSangyoKikaiShutoku2.TabIndex = 2099
        Me.lblFukkoSangyoKikaiShutoku2.Text = "取得した場合の法人税額の特別控除"
        '
        'JalnorexLine2
        '
        Me.JalnorexLine2.LineType = Framework.UI.JalnorexLine.LineTypes.LineStyleDot
        Me.JalnorexLine2.Location = New System.Drawing.Point(684, 0)
        Me.JalnorexLine2.Name = "JalnorexLine2"
        Me.JalnorexLine2.Size = New System.Drawing.Size(1, 171)
        Me.JalnorexLine2.TabIndex = 2098
        Me.JalnorexLine2.TabStop = False
        '
        'lblFukkoSangyoKikaiShutoku1
        '
        appearance3.TextVAlignAsString = "Middle"
        Me.lblFukkoSangyoKikaiShutoku1.Appearance = appearance3
        Me.lblFukkoSangyoKikaiShutoku1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFukkoSangyoKikaiShutoku1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFukkoSangyoKikaiShutoku1.JustifyFull = True
        Me.lblFukkoSangyoKikaiShutoku1.JustifyPaddingLeft = 5
        Me.lblFukkoSangyoKikaiShutoku1.JustifyPaddingRight = 5
        Me.lblFukkoSangyoKikaiShutoku1.Location = New System.Drawing.Point(6, 56)
        Me.lblFukkoSangyoKikaiShutoku1.Name = "lblFukkoSangyoKikaiShutoku1"
        Me.lblFukkoSangyoKikaiShutoku1.Size = New System.Drawing.Size(244, 22)
        Me.lblFukkoSangyoKikaiShutoku1.TabIndex = 0
        Me.lblFukkoSangyoKikaiShutoku1.Text = "特定復興産業集積区域等において機械等を"
        '
        'lblFukkoSangyoKikaiShutokuGokei2
        '
        appearance40.TextVAlignAsString = "Middle"
        Me.lblFukkoSangyoKikaiShutokuGokei2.Appearance = appearance40
        Me.lblFukkoSangyoKikaiShutokuGokei2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblFukkoSangyoKikaiShutokuGokei2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFukkoSangyoKikaiShutokuGokei2.Location = New System.Drawing.Point(550, 124)
        Me.lblFukkoSangyoKikaiShutokuGokei2.Name = "lblFukkoSangyoKikaiShutokuGokei2"
        Me.lblFukkoSangyoKikaiShutokuGokei2.Size = New System.Drawing.Size(122, 12)
        Me.lblFukkoSangyoKikaiShutokuGokei2.TabIndex = 0
        Me.lblFukkoSangyoKikaiShutokuGokei2.Text = "別表六(二十八)｢25」"
        '
        'txtFukkoSangyoKikaiShutokuChokaKoseigakuZenkiKei
        '
        Me.txtFukkoSangyoKikaiShutokuChokaKoseigakuZenkiKei.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFukkoSangyoKikaiShutokuChokaKoseigakuZenkiKei.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFukkoSangyoKikaiShutokuChokaKoseigakuZenkiKei.ClearAction = GrapeCity.Win.Input.ClearAction.SetValueNull
        Me.txtFukkoSangyoKikaiShutokuChokaKoseigakuZenkiKei.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtFukkoSangyoKikaiShutokuChokaKoseigakuZenkiKei.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFukkoSangyoKikaiShutokuChokaKoseigakuZenkiKei.DisabledForeColor = System.Drawing.Color.Black
        Me.txtFukkoSangyoKikaiShutokuChokaKoseigakuZenkiKei.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtFukkoSangyoKikaiShutokuChokaKoseigakuZenkiKei.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFukkoSangyoKikaiShutokuChokaKoseigakuZenkiKei.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFukkoSangyoKikaiShutokuChokaKoseigakuZenkiKei.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtFukkoSangyoKikaiShutokuChokaKoseigakuZenkiKei.Location = New System.Drawing.Point(691, 137)
        Me.txtFukkoSangyoKikaiShutokuChokaKoseigakuZenkiKei.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtFukkoSangyoKikaiShutokuChokaKoseigakuZenkiKei.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtFukkoSangyoKikaiShutokuChokaKoseigakuZenkiKei.Name = "txtFukkoSangyoKikaiShutokuChokaKoseigakuZenkiKei"
        Me.txtFukkoSangyoKikaiShutokuChokaKoseigakuZenkiKei.ReadOnly = True
        Me.txtFukkoSangyoKikaiShutokuChokaKoseigakuZenkiKei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.CombineDateTime, GrapeCity.Win.Input.KeyActions.CombineDateTime, GrapeCity.Win.Input.KeyActions.CombineDateTime, GrapeCity.Win.Input.KeyActions.CombineDateTime, GrapeCity.Win.Input.KeyActions.RaiseExited, GrapeCity.Win.Input.KeyActions.RaiseEntered})
        Me.txtFukkoSangyoKikaiShutokuChokaKoseigakuZenkiKei.Size = New System.Drawing.Size(126, 22)
        Me.txtFukkoSangyoKikaiShutokuChokaKoseigakuZenkiKei.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFukkoSangyoKikaiShutokuChokaKoseigakuZenkiKei.TabIndex = 0
        Me.txtFukkoSangyoKikaiShutokuChokaKoseigakuZenkiKei.TabStop = False
        Me.txtFukkoSangyoKikaiShutokuChokaKoseigakuZenkiKei.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFukkoSangyoKikaiShutokuChokaKoseigakuZenkiKei.Value = Nothing
        '
        'txtFukkoSangyoKikaiShutokuKojoKanogakuZenkiKei
        '
        Me.txtFukkoSangyoKikaiShutokuKojoKanogakuZenkiKei.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFukkoSangyoKikaiShutokuKojoKanogakuZenkiKei.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFukkoSangyoKikaiShutokuKojoKanogakuZenkiKei.ClearAction = GrapeCity.Win.Input.ClearAction.SetValueNull
        Me.txtFukkoSangyoKikaiShutokuKojoKanogakuZenkiKei.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtFukkoSangyoKikaiShutokuKojoKanogakuZenkiKei.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFukkoSangyoKikaiShutokuKojoKanogakuZenkiKei.DisabledForeColor = System.Drawing.Color.Black
        Me.txtFukkoSangyoKikaiShutokuKojoKanogakuZenkiKei.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtFukkoSangyoKikaiShutokuKojoKanogakuZenkiKei.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFukkoSangyoKikaiShutokuKojoKanogakuZenkiKei.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFukkoSangyoKikaiShutokuKojoKanogakuZenkiKei.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtFukkoSangyoKikaiShutokuKojoKanogakuZenkiKei.Location = New System.Drawing.Point(551, 137)
        Me.txtFukkoSangyoKikaiShutokuKojoKanogakuZenkiKei.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtFukkoSangyoKikaiShutokuKojoKanogakuZenkiKei.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtFukkoSangyoKikaiShutokuKojoKanogakuZenkiKei.Name = "txtFukkoSangyoKikaiShutokuKojoKanogakuZenkiKei"
        Me.txtFukkoSangyoKikaiShutokuKojoKanogakuZenkiKei.ReadOnly = True
        Me.txtFukkoSangyoKikaiShutokuKojoKanogakuZenkiKei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.CombineDateTime, GrapeCity.Win.Input.KeyActions.CombineDateTime, GrapeCity.Win.Input.KeyActions.CombineDateTime, GrapeCity.Win.Input.KeyActions.CombineDateTime, GrapeCity.Win.Input.KeyActions.RaiseExited, GrapeCity.Win.Input.KeyActions.RaiseEntered})
        Me.txtFukkoSangyoKikaiShutokuKojoKanogakuZenkiKei.Size = New System.Drawing.Size(126, 22)
        Me.txtFukkoSangyoKikaiShutokuKojoKanogakuZenkiKei.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFukkoSangyoKikaiShutokuKojoKanogakuZenkiKei.TabIndex = 0
        Me.txtFukkoSangyoKikaiShutokuKojoKanogakuZenkiKei.TabStop = False
        Me.txtFukkoSangyoKikaiShutokuKojoKanogakuZenkiKei.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFukkoSangyoKikaiShutokuKojoKanogakuZenkiKei.Value = Nothing
        '
        'lblFukkoSangyoKikaiShutokuGokei1
        '
        appearance41.TextHAlignAsString = "Center"
        appearance41.TextVAlignAsString = "Middle"
        Me.lblFukkoSangyoKikaiShutokuGokei1.Appearance = appearance41
        Me.lblFukkoSangyoKikaiShutokuGokei1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFukkoSangyoKikaiShutokuGokei1.Location = New System.Drawing.Point(257, 123)
        Me.lblFukkoSangyoKikaiShutokuGokei1.Name = "lblFukkoSangyoKikaiShutokuGokei1"
        Me.lblFukkoSangyoKikaiShutokuGokei1.Size = New System.Drawing.Size(265, 41)
        Me.lblFukkoSangyoKikaiShutokuGokei1.TabIndex = 0
        Me.lblFukkoSangyoKikaiShutokuGokei1.Text = "計"
        '
        'txtFukkoSangyoKikaiShutokuTokiKojoKanogaku4
        '
        Me.txtFukkoSangyoKikaiShutokuTokiKojoKanogaku4.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFukkoSangyoKikaiShutokuTokiKojoKanogaku4.ClearAction = GrapeCity.Win.Input.ClearAction.SetValueNull
        Me.txtFukkoSangyoKikaiShutokuTokiKojoKanogaku4.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtFukkoSangyoKikaiShutokuTokiKojoKanogaku4.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFukkoSangyoKikaiShutokuTokiKojoKanogaku4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFukkoSangyoKikaiShutokuTokiKojoKanogaku4.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtFukkoSangyoKikaiShutokuTokiKojoKanogaku4.Location = New System.Drawing.Point(551, 94)
        Me.txtFukkoSangyoKikaiShutokuTokiKojoKanogaku4.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtFukkoSangyoKikaiShutokuTokiKojoKanogaku4.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtFukkoSangyoKikaiShutokuTokiKojoKanogaku4.Name = "txtFukkoSangyoKikaiShutokuTokiKojoKanogaku4"
        Me.txtFukkoSangyoKikaiShutokuTokiKojoKanogaku4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.CombineDateTime, GrapeCity.Win.Input.KeyActions.CombineDateTime, GrapeCity.Win.Input.KeyActions.CombineDateTime, GrapeCity.Win.Input.KeyActions.CombineDateTime, GrapeCity.Win.Input.KeyActions.RaiseExited, GrapeCity.Win.Input.KeyActions.RaiseEntered})
        Me.txtFukkoSangyoKikaiShutokuTokiKojoKanogaku4.Size = New System.Drawing.Size(126, 22)
        Me.txtFukkoSangyoKikaiShutokuTokiKojoKanogaku4.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFukkoSangyoKikaiShutokuTokiKojoKanogaku4.TabIndex = 77
        Me.txtFukkoSangyoKikaiShutokuTokiKojoKanogaku4.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFukkoSangyoKikaiShutokuTokiKojoKanogaku4.Value = Nothing
        '
        'txtFukkoSangyoKikaiShutokuChokaKoseigaku4
        '
        Me.txtFukkoSangyoKikaiShutokuChokaKoseigaku4.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFukkoSangyoKikaiShutokuChokaKoseigaku4.ClearAction = GrapeCity.Win.Input.ClearAction.SetValueNull
        Me.txtFukkoSangyoKikaiShutokuChokaKoseigaku4.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtFukkoSangyoKikaiShutokuChokaKoseigaku4.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFukkoSangyoKikaiShutokuChokaKoseigaku4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFukkoSangyoKikaiShutokuChokaKoseigaku4.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtFukkoSangyoKikaiShutokuChokaKoseigaku4.Location = New System.Drawing.Point(691, 94)
        Me.txtFukkoSangyoKikaiShutokuChokaKoseigaku4.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtFukkoSangyoKikaiShutokuChokaKoseigaku4.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtFukkoSangyoKikaiShutokuChokaKoseigaku4.Name = "txtFukkoSangyoKikaiShutokuChokaKoseigaku4"
        Me.txtFukkoSangyoKikaiShutokuChokaKoseigaku4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.CombineDateTime, GrapeCity.Win.Input.KeyActions.CombineDateTime, GrapeCity.Win.Input.KeyActions.CombineDateTime, GrapeCity.Win.Input.KeyActions.CombineDateTime, GrapeCity.Win.Input.KeyActions.RaiseExited, GrapeCity.Win.Input.KeyActions.RaiseEntered})
        Me.txtFukkoSangyoKikaiShutokuChokaKoseigaku4.Size = New System.Drawing.Size(126, 22)
        Me.txtFukkoSangyoKikaiShutokuChokaKoseigaku4.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFukkoSangyoKikaiShutokuChokaKoseigaku4.TabIndex = 78
        Me.txtFukkoSangyoKikaiShutokuChokaKoseigaku4.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFukkoSangyoKikaiShutokuChokaKoseigaku4.Value = Nothing
        '
        'txtFukkoSangyoKikaiShutokuJigyonendoTo4
        '
        Me.txtFukkoSangyoKikaiShutokuJigyonendoTo4.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.txtFukkoSangyoKikaiShutokuJigyonendoTo4.ButtonWidth = 10
        Me.txtFukkoSangyoKikaiShutokuJigyonendoTo4.Day = 0
        Me.txtFukkoSangyoKikaiShutokuJigyonendoTo4.DefaultValue = New Date(CType(0, Long))
        Me.txtFukkoSangyoKikaiShutokuJigyonendoTo4.Era = "令和"
        Me.txtFukkoSangyoKikaiShutokuJigyonendoTo4.EraNumber = 5
        Me.txtFukkoSangyoKikaiShutokuJigyonendoTo4.EraRangeDate = New Date(CType(0, Long))
        Me.txtFukkoSangyoKikaiShutokuJigyonendoTo4.EraSetting = True
        Me.txtFukkoSangyoKikaiShutokuJigyonendoTo4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFukkoSangyoKikaiShutokuJigyonendoTo4.Location = New System.Drawing.Point(404, 94)
        Me.txtFukkoSangyoKikaiShutokuJigyonendoTo4.Month = 0
        Me.txtFukkoSangyoKikaiShutokuJigyonendoTo4.Name = "txtFukkoSangyoKikaiShutokuJigyonendoTo4"
        Me.txtFukkoSangyoKikaiShutokuJigyonendoTo4.Size = New System.Drawing.Size(114, 23)
        Me.txtFukkoSangyoKikaiShutokuJigyonendoTo4.TabIndex = 76
        Me.txtFukkoSangyoKikaiShutokuJigyonendoTo4.Value = New Date(CType(0, Long))
        Me.txtFukkoSangyoKikaiShutokuJigyonendoTo4.Year = 0
        '
        'txtFukkoSangyoKikaiShutokuJigyonendoFrom4
        '
        Me.txtFukkoSangyoKikaiShutokuJigyonendoFrom4.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.txtFukkoSangyoKikaiShutokuJigyonendoFrom4.ButtonWidth = 10
        Me.txtFukkoSangyoKikaiShutokuJigyonendoFrom4.Day = 0
        Me.txtFukkoSangyoKikaiShutokuJigyonendoFrom4.DefaultValue = New Date(CType(0, Long))
        Me.txtFukkoSangyoKikaiShutokuJigyonendoFrom4.Era = "令和"
        Me.txtFukkoSangyoKikaiShutokuJigyonendoFrom4.EraNumber = 5
        Me.txtFukkoSangyoKikaiShutokuJigyonendoFrom4.EraRangeDate = New Date(CType(0, Long))
        Me.txtFukkoSangyoKikaiShutokuJigyonendoFrom4.EraSetting = True
        Me.txtFukkoSangyoKikaiShutokuJigyonendoFrom4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFukkoSangyoKikaiShutokuJigyonendoFrom4.Location = New System.Drawing.Point(262, 94)
        Me.txtFukkoSangyoKikaiShutokuJigyonendoFrom4.Month = 0
        Me.txtFukkoSangyoKikaiShutokuJigyonendoFrom4.Name = "txtFukkoSangyoKikaiShutokuJigyonendoFrom4"
        Me.txtFukkoSangyoKikaiShutokuJigyonendoFrom4.Size = New System.Drawing.Size(114, 23)
        Me.txtFukkoSangyoKikaiShutokuJigyonendoFrom4.TabIndex = 75
        Me.txtFukkoSangyoKikaiShutokuJigyonendoFrom4.Value = New Date(CType(0, Long))
        Me.txtFukkoSangyoKikaiShutokuJigyonendoFrom4.Year = 0
        '
        'lblFukkoSangyoKikaiShutokuHakei4
        '
        appearance42.TextHAlignAsString = "Center"
        appearance42.TextVAlignAsString = "Middle"
        Me.lblFukkoSangyoKikaiShutokuHakei4.Appearance = appearance42
        Me.lblFukkoSangyoKikaiShutokuHakei4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFukkoSangyoKikaiShutokuHakei4.Location = New System.Drawing.Point(384, 100)
        Me.lblFukkoSangyoKikaiShutokuHakei4.Name = "lblFukkoSangyoKikaiShutokuHakei4"
        Me.lblFukkoSangyoKikaiShutokuHakei4.Size = New System.Drawing.Size(12, 12)
        Me.lblFukkoSangyoKikaiShutokuHakei4.TabIndex = 0
        Me.lblFukkoSangyoKikaiShutokuHakei4.Text = "～"
        '
        'txtFukkoSangyoKikaiShutokuTokiKojoKanogaku3
        '
        Me.txtFukkoSangyoKikaiShutokuTokiKojoKanogaku3.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFukkoSangyoKikaiShutokuTokiKojoKanogaku3.ClearAction = GrapeCity.Win.Input.ClearAction.SetValueNull
        Me.txtFukkoSangyoKikaiShutokuTokiKojoKanogaku3.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtFukkoSangyoKikaiShutokuTokiKojoKanogaku3.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFukkoSangyoKikaiShutokuTokiKojoKanogaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFukkoSangyoKikaiShutokuTokiKojoKanogaku3.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtFukkoSangyoKikaiShutokuTokiKojoKanogaku3.Location = New System.Drawing.Point(551, 64)
        Me.txtFukkoSangyoKikaiShutokuTokiKojoKanogaku3.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtFukkoSangyoKikaiShutokuTokiKojoKanogaku3.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtFukkoSangyoKikaiShutokuTokiKojoKanogaku3.Name = "txtFukkoSangyoKikaiShutokuTokiKojoKanogaku3"
        Me.txtFukkoSangyoKikaiShutokuTokiKojoKanogaku3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.CombineDateTime, GrapeCity.Win.Input.KeyActions.CombineDateTime, GrapeCity.Win.Input.KeyActions.CombineDateTime, GrapeCity.Win.Input.KeyActions.CombineDateTime, GrapeCity.Win.Input.KeyActions.RaiseExited, GrapeCity.Win.Input.KeyActions.RaiseEntered})
        Me.txtFukkoSangyoKikaiShutokuTokiKojoKanogaku3.Size = New System.Drawing.Size(126, 22)
        Me.txtFukkoSangyoKikaiShutokuTokiKojoKanogaku3.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFukkoSangyoKikaiShutokuTokiKojoKanogaku3.TabIndex = 73
        Me.txtFukkoSangyoKikaiShutokuTokiKojoKanogaku3.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFukkoSangyoKikaiShutokuTokiKojoKanogaku3.Value = Nothing
        '
        'txtFukkoSangyoKikaiShutokuChokaKoseigaku3
        '
        Me.txtFukkoSangyoKikaiShutokuChokaKoseigaku3.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFukkoSangyoKikaiShutokuChokaKoseigaku3.ClearAction = GrapeCity.Win.Input.ClearAction.SetValueNull
        Me.txtFukkoSangyoKikaiShutokuChokaKoseigaku3.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtFukkoSangyoKikaiShutokuChokaKoseigaku3.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFukkoSangyoKikaiShutokuChokaKoseigaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFukkoSangyoKikaiShutokuChokaKoseigaku3.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtFukkoSangyoKikaiShutokuChokaKoseigaku3.Location = New System.Drawing.Point(691, 64)
        Me.txtFukkoSangyoKikaiShutokuChokaKoseigaku3.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtFukkoSangyoKikaiShutokuChokaKoseigaku3.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtFukkoSangyoKikaiShutokuChokaKoseigaku3.Name = "txtFukkoSangyoKikaiShutokuChokaKoseigaku3"
        Me.txtFukkoSangyoKikaiShutokuChokaKoseigaku3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.CombineDateTime, GrapeCity.Win.Input.KeyActions.CombineDateTime, GrapeCity.Win.Input.KeyActions.CombineDateTime, GrapeCity.Win.Input.KeyActions.CombineDateTime, GrapeCity.Win.Input.KeyActions.RaiseExited, GrapeCity.Win.Input.KeyActions.RaiseEntered})
        Me.txtFukkoSangyoKikaiShutokuChokaKoseigaku3.Size = New System.Drawing.Size(126, 22)
        Me.txtFukkoSangyoKikaiShutokuChokaKoseigaku3.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFukkoSangyoKikaiShutokuChokaKoseigaku3.TabIndex = 74
        Me.txtFukkoSangyoKikaiShutokuChokaKoseigaku3.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFukkoSangyoKikaiShutokuChokaKoseigaku3.Value = Nothing
        '
        'txtFukkoSangyoKikaiShutokuJigyonendoTo3
        '
        Me.txtFukkoSangyoKikaiShutokuJigyonendoTo3.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.txtFukkoSangyoKikaiShutokuJigyonendoTo3.ButtonWidth = 10
        Me.txtFukkoSangyoKikaiShutokuJigyonendoTo3.Day = 0
        Me.txtFukkoSangyoKikaiShutokuJigyonendoTo3.DefaultValue = New Date(CType(0, Long))
        Me.txtFukkoSangyoKikaiShutokuJigyonendoTo3.Era = "令和"
        Me.txtFukkoSangyoKikaiShutokuJigyonendoTo3.EraNumber = 5
        Me.txtFukkoSangyoKikaiShutokuJigyonendoTo3.EraRangeDate = New Date(CType(0, Long))
        Me.txtFukkoSangyoKikaiShutokuJigyonendoTo3.EraSetting = True
        Me.txtFukkoSangyoKikaiShutokuJigyonendoTo3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFukkoSangyoKikaiShutokuJigyonendoTo3.Location = New System.Drawing.Point(404, 64)
        Me.txtFukkoSangyoKikaiShutokuJigyonendoTo3.Month = 0
        Me.txtFukkoSangyoKikaiShutokuJigyonendoTo3.Name = "txtFukkoSangyoKikaiShutokuJigyonendoTo3"
        Me.txtFukkoSangyoKikaiShutokuJigyonendoTo3.Size = New System.Drawing.Size(114, 23)
        Me.txtFukkoSangyoKikaiShutokuJigyonendoTo3.TabIndex = 72
        Me.txtFukkoSangyoKikaiShutokuJigyonendoTo3.Value = New Date(CType(0, Long))
        Me.txtFukkoSangyoKikaiShutokuJigyonendoTo3.Year = 0
        '
        'txtFukkoSangyoKikaiShutokuJigyonendoFrom3
        '
        Me.txtFukkoSangyoKikaiShutokuJigyonendoFrom3.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.txtFukkoSangyoKikaiShutokuJigyonendoFrom3.ButtonWidth = 10
    End Sub


End Class

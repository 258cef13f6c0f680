Option Strict Off
Option Explicit On

Partial Public Class frmHtsC06x02x05
	Inherits frmHtsTreePageBase
	
	'Windows フォーム デザイナで必要です。
	'次のプロシージャは Windows フォーム デザイナで必要です。
	'Windows フォーム デザイナを使用して変更できます。  
	'コード エディタを使って変更しないでくだい。
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart8()
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()

        '
        'CorporateTaxRefundDeduction04
        '
        Me.CorporateTaxRefundDeduction04.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.CorporateTaxRefundDeduction04.Size = New System.Drawing.Size(114, 20)
        Me.CorporateTaxRefundDeduction04.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.CorporateTaxRefundDeduction04.TabIndex = 15
        Me.CorporateTaxRefundDeduction04.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.CorporateTaxRefundDeduction04.Value = Nothing
        '
        'CorporateTaxRefundDeduction03
        '
        Me.CorporateTaxRefundDeduction03.BackColor = System.Drawing.Color.White
        Me.CorporateTaxRefundDeduction03.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.CorporateTaxRefundDeduction03.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.CorporateTaxRefundDeduction03.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.CorporateTaxRefundDeduction03.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.CorporateTaxRefundDeduction03.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.CorporateTaxRefundDeduction03.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.CorporateTaxRefundDeduction03.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!)
        Me.CorporateTaxRefundDeduction03.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.CorporateTaxRefundDeduction03.Location = New System.Drawing.Point(188, 108)
        Me.CorporateTaxRefundDeduction03.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.CorporateTaxRefundDeduction03.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.CorporateTaxRefundDeduction03.Name = "txtKojoKampuHojinZei03"
        Me.CorporateTaxRefundDeduction03.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.CorporateTaxRefundDeduction03.Size = New System.Drawing.Size(114, 20)
        Me.CorporateTaxRefundDeduction03.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.CorporateTaxRefundDeduction03.TabIndex = 11
        Me.CorporateTaxRefundDeduction03.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.CorporateTaxRefundDeduction03.Value = Nothing
        '
        'YenLabel05
        '
        Appearance19.TextVAlignAsString = "Middle"
        Me.YenLabel05.Appearance = Appearance19
        Me.YenLabel05.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.YenLabel05.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.YenLabel05.Location = New System.Drawing.Point(790, 47)
        Me.YenLabel05.Name = "lblYen5"
        Me.YenLabel05.Size = New System.Drawing.Size(14, 16)
        Me.YenLabel05.TabIndex = 0
        Me.YenLabel05.Text = "円"
        '
        'YenLabel04
        '
        Appearance20.TextVAlignAsString = "Middle"
        Me.YenLabel04.Appearance = Appearance20
        Me.YenLabel04.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.YenLabel04.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.YenLabel04.Location = New System.Drawing.Point(665, 1)
        Me.YenLabel04.Name = "lblYen4"
        Me.YenLabel04.Size = New System.Drawing.Size(14, 16)
        Me.YenLabel04.TabIndex = 0
        Me.YenLabel04.Text = "円"
        '
        'JalnorexLine18
        '
        Me.JalnorexLine18.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine18.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.HorizontalDouble
        Me.JalnorexLine18.Location = New System.Drawing.Point(681, 1)
        Me.JalnorexLine18.Name = "JalnorexLine18"
        Me.JalnorexLine18.Size = New System.Drawing.Size(127, 47)
        Me.JalnorexLine18.TabIndex = 0
        Me.JalnorexLine18.TabStop = False
        '
        'CorporateTaxRefundDeduction02
        '
        Me.CorporateTaxRefundDeduction02.BackColor = System.Drawing.Color.White
        Me.CorporateTaxRefundDeduction02.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.CorporateTaxRefundDeduction02.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.CorporateTaxRefundDeduction02.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.CorporateTaxRefundDeduction02.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.CorporateTaxRefundDeduction02.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.CorporateTaxRefundDeduction02.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.CorporateTaxRefundDeduction02.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!)
        Me.CorporateTaxRefundDeduction02.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.CorporateTaxRefundDeduction02.Location = New System.Drawing.Point(188, 62)
        Me.CorporateTaxRefundDeduction02.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.CorporateTaxRefundDeduction02.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.CorporateTaxRefundDeduction02.Name = "txtKojoKampuHojinZei02"
        Me.CorporateTaxRefundDeduction02.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.CorporateTaxRefundDeduction02.Size = New System.Drawing.Size(114, 20)
        Me.CorporateTaxRefundDeduction02.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.CorporateTaxRefundDeduction02.TabIndex = 7
        Me.CorporateTaxRefundDeduction02.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.CorporateTaxRefundDeduction02.Value = Nothing
        '
        'JalnorexLine33
        '
        Me.JalnorexLine33.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine33.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.HorizontalDouble
        Me.JalnorexLine33.Location = New System.Drawing.Point(307, 517)
        Me.JalnorexLine33.Name = "JalnorexLine33"
        Me.JalnorexLine33.Size = New System.Drawing.Size(128, 47)
        Me.JalnorexLine33.TabIndex = 0
        Me.JalnorexLine33.TabStop = False
        '
        'YenLabel
        '
        Appearance17.TextVAlignAsString = "Middle"
        Me.YenLabel.Appearance = Appearance17
        Me.YenLabel.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.YenLabel.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.YenLabel.Location = New System.Drawing.Point(289, 1)
        Me.YenLabel.Name = "lblYen1"
        Me.YenLabel.Size = New System.Drawing.Size(14, 16)
        Me.YenLabel.TabIndex = 0
        Me.YenLabel.Text = "円"
        '
        'lblYen2
        '
        Appearance18.TextVAlignAsString = "Middle"
        Me.lblYen2.Appearance = Appearance18
        Me.lblYen2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblYen2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYen2.Location = New System.Drawing.Point(414, 1)
        Me.lblYen2.Name = "lblYen2"
        Me.lblYen2.Size = New System.Drawing.Size(14, 16)
        Me.lblYen2.TabIndex = 0
        Me.lblYen2.Text = "円"
        '
        'lblSubTotal
        '
        Appearance13.TextHAlignAsString = "Center"
        Appearance13.TextVAlignAsString = "Middle"
        Me.lblSubTotal.Appearance = Appearance13
        Me.lblSubTotal.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSubTotal.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblSubTotal.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSubTotal.Location = New System.Drawing.Point(2, 471)
        Me.lblSubTotal.Name = "lblSubTotal"
        Me.lblSubTotal.Size = New System.Drawing.Size(186, 46)
        Me.lblSubTotal.TabIndex = 47
        Me.lblSubTotal.Text = "計"
        Me.lblSubTotal.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'JalnorexLine24
        '
        Me.JalnorexLine24.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine24.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.HorizontalDouble
        Me.JalnorexLine24.Location = New System.Drawing.Point(307, 564)
        Me.JalnorexLine24.Name = "JalnorexLine24"
        Me.JalnorexLine24.Size = New System.Drawing.Size(128, 47)
        Me.JalnorexLine24.TabIndex = 2548
        Me.JalnorexLine24.TabStop = False
        '
        'JalnorexLine36
        '
        Me.JalnorexLine36.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine36.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.HorizontalDouble
        Me.JalnorexLine36.Location = New System.Drawing.Point(558, 611)
        Me.JalnorexLine36.Name = "JalnorexLine36"
        Me.JalnorexLine36.Size = New System.Drawing.Size(127, 47)
        Me.JalnorexLine36.TabIndex = 2550
        Me.JalnorexLine36.TabStop = False
        '
        'JalnorexLine35
        '
        Me.JalnorexLine35.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine35.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.HorizontalDouble
        Me.JalnorexLine35.Location = New System.Drawing.Point(307, 611)
        Me.JalnorexLine35.Name = "JalnorexLine35"
        Me.JalnorexLine35.Size = New System.Drawing.Size(128, 47)
        Me.JalnorexLine35.TabIndex = 2549
        Me.JalnorexLine35.TabStop = False
        '
        'lblKojoKampuHojinZei4
        '
        Appearance6.TextHAlignAsString = "Right"
        Appearance6.TextVAlignAsString = "Middle"
        Me.lblKojoKampuHojinZei4.Appearance = Appearance6
        Me.lblKojoKampuHojinZei4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKojoKampuHojinZei4.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKojoKampuHojinZei4.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKojoKampuHojinZei4.Location = New System.Drawing.Point(286, 53)
        Me.lblKojoKampuHojinZei4.Name = "lblKojoKampuHojinZei4"
        Me.lblKojoKampuHojinZei4.Size = New System.Drawing.Size(16, 22)
        Me.lblKojoKampuHojinZei4.TabIndex = 0
        Me.lblKojoKampuHojinZei4.Text = "①"
        Me.lblKojoKampuHojinZei4.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'pnlHeader
        '
        Me.pnlHeader.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlHeader.Controls.Add(Me.JalnorexLine20)
        Me.pnlHeader.Controls.Add(Me.PeriodDeductionLabel3)
        Me.pnlHeader.Controls.Add(Me.PeriodDeductionLabel1)
        Me.pnlHeader.Controls.Add(Me.PeriodDeductionLabel2)
        Me.pnlHeader.Controls.Add(Me.lblYokukiKurikoshiGaku2)
        Me.pnlHeader.Controls.Add(Me.lblTokiKojoGaku2)
        Me.pnlHeader.Controls.Add(Me.lblTokiKojoGaku1)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine25)
        Me.pnlHeader.Controls.Add(Me.lblKojoKampuHojinZei1)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine23)
        Me.pnlHeader.Controls.Add(Me.lblKojoMisaiGaku3)
        Me.pnlHeader.Controls.Add(Me.lblKojoMisaiGaku1)
        Me.pnlHeader.Controls.Add(Me.lblKojoMisaiGaku2)
        Me.pnlHeader.Controls.Add(Me.lblJigyoNendo)
        Me.pnlHeader.Controls.Add(Me.lblKojoKampuHojinZei3)
        Me.pnlHeader.Controls.Add(Me.lblKojoKampuHojinZei2)
        Me.pnlHeader.Controls.Add(Me.lblKojoKampuHojinZei4)
        Me.pnlHeader.Controls.Add(Me.lblYokukiKurikoshiGaku1)
        Me.pnlHeader.Location = New System.Drawing.Point(4, 53)
        Me.pnlHeader.Name = "pnlHeader"
        Me.pnlHeader.Size = New System.Drawing.Size(809, 78)
        Me.pnlHeader.TabIndex = 0
        '
        'JalnorexLine20
        '
        Me.JalnorexLine20.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.JalnorexLine20.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine20.Location = New System.Drawing.Point(434, 0)
        Me.JalnorexLine20.Name = "JalnorexLine20"
        Me.JalnorexLine20.Size = New System.Drawing.Size(1, 150)
        Me.JalnorexLine20.TabIndex = 0
        Me.JalnorexLine20.TabStop = False
        '
        'PeriodDeductionLabel3
        '
        Appearance21.TextHAlignAsString = "Right"
        Appearance21.TextVAlignAsString = "Middle"
        Me.PeriodDeductionLabel3.Appearance = Appearance21
        Me.PeriodDeductionLabel3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.PeriodDeductionLabel3.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.PeriodDeductionLabel3.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.PeriodDeductionLabel3.Location = New System.Drawing.Point(410, 53)
        Me.PeriodDeductionLabel3.Name = "lblKiKojoGaku3"
        Me.PeriodDeductionLabel3.Size = New System.Drawing.Size(16, 22)
        Me.PeriodDeductionLabel3.TabIndex = 0
        Me.PeriodDeductionLabel3.Text = "②"
        Me.PeriodDeductionLabel3.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'PeriodDeductionLabel1
        '
        Appearance30.TextVAlignAsString = "Middle"
        Me.PeriodDeductionLabel1.Appearance = Appearance30
        Me.PeriodDeductionLabel1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.PeriodDeductionLabel1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.PeriodDeductionLabel1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.PeriodDeductionLabel1.JustifyFull = True
        Me.PeriodDeductionLabel1.JustifyPaddingLeft = 10
        Me.PeriodDeductionLabel1.JustifyPaddingRight = 10
        Me.PeriodDeductionLabel1.Location = New System.Drawing.Point(321, 14)
        Me.PeriodDeductionLabel1.Name = "lblKiKojoGaku1"
        Me.PeriodDeductionLabel1.Size = New System.Drawing.Size(100, 18)
        Me.PeriodDeductionLabel1.TabIndex = 0
        Me.PeriodDeductionLabel1.Text = "既に控除を"
        Me.PeriodDeductionLabel1.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'PeriodDeductionLabel2
        '
        Appearance3.TextVAlignAsString = "Middle"
        Me.PeriodDeductionLabel2.Appearance = Appearance3
        Me.PeriodDeductionLabel2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.PeriodDeductionLabel2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.PeriodDeductionLabel2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.PeriodDeductionLabel2.JustifyFull = True
        Me.PeriodDeductionLabel2.JustifyPaddingLeft = 10
        Me.PeriodDeductionLabel2.JustifyPaddingRight = 10
        Me.PeriodDeductionLabel2.Location = New System.Drawing.Point(321, 32)
        Me.PeriodDeductionLabel2.Name = "lblKiKojoGaku2"
        Me.PeriodDeductionLabel2.Size = New System.Drawing.Size(100, 18)
        Me.PeriodDeductionLabel2.TabIndex = 1681
        Me.PeriodDeductionLabel2.Text = "受けた額"
        Me.PeriodDeductionLabel2.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'lblYokukiKurikoshiGaku2
        '
        Appearance14.TextHAlignAsString = "Right"
        Appearance14.TextVAlignAsString = "Middle"
        Me.lblYokukiKurikoshiGaku2.Appearance = Appearance14
        Me.lblYokukiKurikoshiGaku2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblYokukiKurikoshiGaku2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblYokukiKurikoshiGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYokukiKurikoshiGaku2.Location = New System.Drawing.Point(790, 53)
        Me.lblYokukiKurikoshiGaku2.Name = "lblYokukiKurikoshiGaku2"
        Me.lblYokukiKurikoshiGaku2.Size = New System.Drawing.Size(16, 22)
        Me.lblYokukiKurikoshiGaku2.TabIndex = 0
        Me.lblYokukiKurikoshiGaku2.Text = "⑤"
        Me.lblYokukiKurikoshiGaku2.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'lblTokiKojoGaku2
        '
        Appearance5.TextHAlignAsString = "Right"
        Appearance5.TextVAlignAsString = "Middle"
        Me.lblTokiKojoGaku2.Appearance = Appearance5
        Me.lblTokiKojoGaku2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTokiKojoGaku2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblTokiKojoGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokiKojoGaku2.Location = New System.Drawing.Point(665, 53)
        Me.lblTokiKojoGaku2.Name = "lblTokiKojoGaku2"
        Me.lblTokiKojoGaku2.Size = New System.Drawing.Size(16, 22)
        Me.lblTokiKojoGaku2.TabIndex = 0
        Me.lblTokiKojoGaku2.Text = "④"
        Me.lblTokiKojoGaku2.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'lblTokiKojoGaku1
        '
        Appearance10.TextVAlignAsString = "Middle"
        Me.lblTokiKojoGaku1.Appearance = Appearance10
        Me.lblTokiKojoGaku1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTokiKojoGaku1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblTokiKojoGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokiKojoGaku1.JustifyFull = True
        Me.lblTokiKojoGaku1.JustifyPaddingLeft = 10
        Me.lblTokiKojoGaku1.JustifyPaddingRight = 10
        Me.lblTokiKojoGaku1.Location = New System.Drawing.Point(572, 14)
        Me.lblTokiKojoGaku1.Name = "lblTokiKojoGaku1"
        Me.lblTokiKojoGaku1.Size = New System.Drawing.Size(100, 18)
        Me.lblTokiKojoGaku1.TabIndex = 0
        Me.lblTokiKojoGaku1.Text = "当期控除額"
        Me.lblTokiKojoGaku1.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'JalnorexLine25
        '
        Me.JalnorexLine25.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.JalnorexLine25.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine25.Location = New System.Drawing.Point(684, 0)
        Me.JalnorexLine25.Name = "JalnorexLine25"
        Me.JalnorexLine25.Size = New System.Drawing.Size(1, 150)
        Me.JalnorexLine25.TabIndex = 0
        Me.JalnorexLine25.TabStop = False
        '
        'JalnorexLine23
        '
        Me.JalnorexLine23.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.JalnorexLine23.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine23.Location = New System.Drawing.Point(559, 0)
        Me.JalnorexLine23.Name = "JalnorexLine23"
        Me.JalnorexLine23.Size = New System.Drawing.Size(1, 150)
        Me.JalnorexLine23.TabIndex = 0
        Me.JalnorexLine23.TabStop = False
        '
        'lblKojoMisaiGaku3
        '
        Appearance7.TextHAlignAsString = "Right"
        Appearance7.TextVAlignAsString = "Middle"
        Me.lblKojoMisaiGaku3.Appearance = Appearance7
        Me.lblKojoMisaiGaku3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKojoMisaiGaku3.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKojoMisaiGaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKojoMisaiGaku3.Location = New System.Drawing.Point(535, 53)
        Me.lblKojoMisaiGaku3.Name = "lblKojoMisaiGaku3"
        Me.lblKojoMisaiGaku3.Size = New System.Drawing.Size(16, 22)
        Me.lblKojoMisaiGaku3.TabIndex = 0
        Me.lblKojoMisaiGaku3.Text = "③"
        Me.lblKojoMisaiGaku3.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'lblKojoMisaiGaku1
        '
        Appearance11.TextVAlignAsString = "Middle"
        Me.lblKojoMisaiGaku1.Appearance = Appearance11
        Me.lblKojoMisaiGaku1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKojoMisaiGaku1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKojoMisaiGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKojoMisaiGaku1.JustifyFull = True
        Me.lblKojoMisaiGaku1.JustifyPaddingLeft = 10
        Me.lblKojoMisaiGaku1.JustifyPaddingRight = 10
        Me.lblKojoMisaiGaku1.Location = New System.Drawing.Point(447, 14)
        Me.lblKojoMisaiGaku1.Name = "lblKojoMisaiGaku1"
        Me.lblKojoMisaiGaku1.Size = New System.Drawing.Size(100, 18)
        Me.lblKojoMisaiGaku1.TabIndex = 0
        Me.lblKojoMisaiGaku1.Text = "控除未済額"
        Me.lblKojoMisaiGaku1.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'lblKojoMisaiGaku2
        '
        Appearance8.TextVAlignAsString = "Middle"
        Me.lblKojoMisaiGaku2.Appearance = Appearance8
        Me.lblKojoMisaiGaku2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKojoMisaiGaku2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKojoMisaiGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKojoMisaiGaku2.JustifyFull = True
        Me.lblKojoMisaiGaku2.JustifyPaddingLeft = 20
        Me.lblKojoMisaiGaku2.JustifyPaddingRight = 20
        Me.lblKojoMisaiGaku2.Location = New System.Drawing.Point(447, 32)
        Me.lblKojoMisaiGaku2.Name = "lblKojoMisaiGaku2"
        Me.lblKojoMisaiGaku2.Size = New System.Drawing.Size(100, 18)
        Me.lblKojoMisaiGaku2.TabIndex = 0
        Me.lblKojoMisaiGaku2.Text = "①－②"
        Me.lblKojoMisaiGaku2.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'lblYokukiKurikoshiGaku1
        '
        Appearance4.TextVAlignAsString = "Middle"
        Me.lblYokukiKurikoshiGaku1.Appearance = Appearance4
        Me.lblYokukiKurikoshiGaku1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblYokukiKurikoshiGaku1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblYokukiKurikoshiGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYokukiKurikoshiGaku1.JustifyFull = True
        Me.lblYokukiKurikoshiGaku1.JustifyPaddingLeft = 10
        Me.lblYokukiKurikoshiGaku1.JustifyPaddingRight = 10
        Me.lblYokukiKurikoshiGaku1.Location = New System.Drawing.Point(697, 14)
        Me.lblYokukiKurikoshiGaku1.Name = "lblYokukiKurikoshiGaku1"
        Me.lblYokukiKurikoshiGaku1.Size = New System.Drawing.Size(100, 18)
        Me.lblYokukiKurikoshiGaku1.TabIndex = 0
        Me.lblYokukiKurikoshiGaku1.Text = "翌期繰越額"
        Me.lblYokukiKurikoshiGaku1.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'BusinessYearTaxDeductionForm
        '
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.Controls.Add(Me.JalnorexLine27)
        Me.Controls.Add(Me.JalnorexLine1)
        Me.Controls.Add(Me.JalnorexLine7)
        Me.Controls.Add(Me.pnlMeisai)
        Me.Controls.Add(Me.JalnorexLine31)
        Me.Controls.Add(Me.JalnorexLine32)
        Me.Controls.Add(Me.JalnorexLine28)
        Me.Controls.Add(Me.lblFrmTitle)
        Me.Controls.Add(Me.grpKoteiGuide)
        Me.Controls.Add(Me.pnlHeader)
        Me.Name = "frmHtsC06x02x05"
        Me.ReportClassName = New String() {"HtsC06x02x05Edit", "HtsC20x02x05Edit"}
        Me.Controls.SetChildIndex(Me.pnlHeader, 0)
        Me.Controls.SetChildIndex(Me.grpKoteiGuide, 0)
        Me.Controls.SetChildIndex(Me.lblFrmTitle, 0)
        Me.Controls.SetChildIndex(Me.JalnorexLine28, 0)
        Me.Controls.SetChildIndex(Me.JalnorexLine32, 0)
        Me.Controls.SetChildIndex(Me.JalnorexLine31, 0)
        Me.Controls.SetChildIndex(Me.pnlMeisai, 0)
        Me.Controls.SetChildIndex(Me.JalnorexLine7, 0)
        Me.Controls.SetChildIndex(Me.JalnorexLine1, 0)
        Me.Controls.SetChildIndex(Me.JalnorexLine27, 0)
        Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
        CType(Me.grpKoteiGuide, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpKoteiGuide.ResumeLayout(False)
        Me.pnlMeisai.ResumeLayout(False)
        CType(Me.txtTotalYokukiKurikoshiGakuDojoSoto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalKojoMisaiGakuDojoSoto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalKojoKampuHojinZeiDojoSoto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalYokukiKurikoshiGakuDojo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalKojoMisaiGakuDojo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalTokiKojoGakuDojo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalKojoKampuHojinZeiDojo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokiKojoTokiKojoGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSubTotalTokiKojoGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSubTotalKojoMisaiGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSubTotalKiKojoGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSubTotalKojoKampuHojinZei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSubTotalYokukiKurikoshiGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PeriodDeductionAmount01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PriorPeriodDeductionAmount10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PeriodDeductionAmount09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PeriodDeductionAmount08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PeriodDeductionAmount07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PeriodDeductionAmount06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PeriodDeductionAmount05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PeriodDeductionAmount04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PeriodDeductionAmount03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PeriodDeductionAmount02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalKiKojoGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokiYokukiKurikoshiGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalYokukiKurikoshiGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtYokukiKurikoshiGaku10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtYokukiKurikoshiGaku09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtYokukiKurikoshiGaku08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtYokukiKurikoshiGaku05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtYokukiKurikoshiGaku06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtYokukiKurikoshiGaku07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtYokukiKurikoshiGaku02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtYokukiKurikoshiGaku03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtYokukiKurikoshiGaku04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokiKojoGaku01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalTokiKojoGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokiKojoGaku10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokiKojoGaku09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokiKojoGaku08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokiKojoGaku05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokiKojoGaku06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokiKojoGaku07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokiKojoGaku02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokiKojoGaku03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokiKojoGaku04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKojoMisaiGaku01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalKojoMisaiGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokiKojoMisaiGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKojoMisaiGaku10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKojoMisaiGaku09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKojoMisaiGaku08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKojoMisaiGaku05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKojoMisaiGaku06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKojoMisaiGaku07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKojoMisaiGaku02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKojoMisaiGaku03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKojoMisaiGaku04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokiKojoKampuHojinZei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CorporateTaxRefundDeduction01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalKojoKampuHojinZei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CorporateTaxRefundDeduction10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CorporateTaxRefundDeduction09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CorporateTaxRefundDeduction08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CorporateTaxRefundDeduction07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CorporateTaxRefundDeduction06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CorporateTaxRefundDeduction05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CorporateTaxRefundDeduction04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CorporateTaxRefundDeduction03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CorporateTaxRefundDeduction02, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlHeader.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
	
End Class

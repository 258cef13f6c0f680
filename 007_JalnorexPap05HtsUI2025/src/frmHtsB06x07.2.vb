Option Explicit On

Partial Public Class frmHtsB06x07
    Inherits frmHtsTreePageBase

#Region " Windows フォーム デザイナで生成されたコード "

    '※以下は分割コードであり、Windowsフォームデザイナで生成されたコードを含んでいる。

    'メモ: 以下のプロシージャは Windows Form Designer で必要です。
    'Windows Form デザイナを使用して変更できます。  コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim Appearance108 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance109 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance110 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance111 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance112 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance113 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance117 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance118 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance96 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance97 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance106 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'lblKeizokuKoyoshaKingaku2
        '
        Me.lblKeizokuKoyoshaKingaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKeizokuKoyoshaKingaku2.JustifyFull = True
        Me.lblKeizokuKoyoshaKingaku2.JustifyPaddingLeft = 1
        Me.lblKeizokuKoyoshaKingaku2.JustifyPaddingRight = 1
        Me.lblKeizokuKoyoshaKingaku2.Location = New System.Drawing.Point(2, 242)
        Me.lblKeizokuKoyoshaKingaku2.Name = "lblKeizokuKoyoshaKingaku2"
        Me.lblKeizokuKoyoshaKingaku2.Size = New System.Drawing.Size(82, 28)
        Me.lblKeizokuKoyoshaKingaku2.TabIndex = 2328
        Me.lblKeizokuKoyoshaKingaku2.Text = "を受ける金額"
        '
        'lblSashihikiGaku2
        '
        Appearance108.TextVAlignAsString = "Middle"
        Me.lblSashihikiGaku2.Appearance = Appearance108
        Me.lblSashihikiGaku2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSashihikiGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSashihikiGaku2.JustifyFull = True
        Me.lblSashihikiGaku2.JustifyPaddingLeft = 1
        Me.lblSashihikiGaku2.JustifyPaddingRight = 1
        Me.lblSashihikiGaku2.Location = New System.Drawing.Point(63, 367)
        Me.lblSashihikiGaku2.Name = "lblSashihikiGaku2"
        Me.lblSashihikiGaku2.Size = New System.Drawing.Size(125, 20)
        Me.lblSashihikiGaku2.TabIndex = 2327
        Me.lblSashihikiGaku2.Text = "(18) - (19) + (20)"
        '
        'lblSashihikiGaku1
        '
        Appearance109.TextVAlignAsString = "Middle"
        Me.lblSashihikiGaku1.Appearance = Appearance109
        Me.lblSashihikiGaku1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSashihikiGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSashihikiGaku1.JustifyFull = True
        Me.lblSashihikiGaku1.JustifyPaddingLeft = 1
        Me.lblSashihikiGaku1.JustifyPaddingRight = 1
        Me.lblSashihikiGaku1.Location = New System.Drawing.Point(77, 341)
        Me.lblSashihikiGaku1.Name = "lblSashihikiGaku1"
        Me.lblSashihikiGaku1.Size = New System.Drawing.Size(97, 20)
        Me.lblSashihikiGaku1.TabIndex = 2326
        Me.lblSashihikiGaku1.Text = "差引"
        '
        'lblKoyoAnteiJoseiGaku
        '
        Appearance110.TextVAlignAsString = "Middle"
        Me.lblKoyoAnteiJoseiGaku.Appearance = Appearance110
        Me.lblKoyoAnteiJoseiGaku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKoyoAnteiJoseiGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoyoAnteiJoseiGaku.JustifyFull = True
        Me.lblKoyoAnteiJoseiGaku.JustifyPaddingLeft = 1
        Me.lblKoyoAnteiJoseiGaku.JustifyPaddingRight = 1
        Me.lblKoyoAnteiJoseiGaku.Location = New System.Drawing.Point(2, 271)
        Me.lblKoyoAnteiJoseiGaku.Name = "lblKoyoAnteiJoseiGaku"
        Me.lblKoyoAnteiJoseiGaku.Size = New System.Drawing.Size(246, 60)
        Me.lblKoyoAnteiJoseiGaku.TabIndex = 2325
        Me.lblKoyoAnteiJoseiGaku.Text = "同上のうち雇用安定助成金額"
        '
        'txtTokuteiKoyoAnteiJoseiGaku
        '
        Me.txtTokuteiKoyoAnteiJoseiGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTokuteiKoyoAnteiJoseiGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtTokuteiKoyoAnteiJoseiGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtTokuteiKoyoAnteiJoseiGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTokuteiKoyoAnteiJoseiGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTokuteiKoyoAnteiJoseiGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtTokuteiKoyoAnteiJoseiGaku.Location = New System.Drawing.Point(672, 292)
        Me.txtTokuteiKoyoAnteiJoseiGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTokuteiKoyoAnteiJoseiGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTokuteiKoyoAnteiJoseiGaku.Name = "txtTokuteiKoyoAnteiJoseiGaku"
        Me.txtTokuteiKoyoAnteiJoseiGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtTokuteiKoyoAnteiJoseiGaku.Size = New System.Drawing.Size(126, 20)
        Me.txtTokuteiKoyoAnteiJoseiGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTokuteiKoyoAnteiJoseiGaku.TabIndex = 34
        Me.txtTokuteiKoyoAnteiJoseiGaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtTokuteiKoyoAnteiJoseiGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtTokuteiKoyoAnteiJoseiGaku.Value = Nothing
        '
        'txtZenJigyoNendoKoyoAnteiJoseiGaku
        '
        Me.txtZenJigyoNendoKoyoAnteiJoseiGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtZenJigyoNendoKoyoAnteiJoseiGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtZenJigyoNendoKoyoAnteiJoseiGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtZenJigyoNendoKoyoAnteiJoseiGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtZenJigyoNendoKoyoAnteiJoseiGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZenJigyoNendoKoyoAnteiJoseiGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtZenJigyoNendoKoyoAnteiJoseiGaku.Location = New System.Drawing.Point(490, 292)
        Me.txtZenJigyoNendoKoyoAnteiJoseiGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtZenJigyoNendoKoyoAnteiJoseiGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtZenJigyoNendoKoyoAnteiJoseiGaku.Name = "txtZenJigyoNendoKoyoAnteiJoseiGaku"
        Me.txtZenJigyoNendoKoyoAnteiJoseiGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtZenJigyoNendoKoyoAnteiJoseiGaku.Size = New System.Drawing.Size(126, 20)
        Me.txtZenJigyoNendoKoyoAnteiJoseiGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtZenJigyoNendoKoyoAnteiJoseiGaku.TabIndex = 27
        Me.txtZenJigyoNendoKoyoAnteiJoseiGaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtZenJigyoNendoKoyoAnteiJoseiGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtZenJigyoNendoKoyoAnteiJoseiGaku.Value = Nothing
        '
        'txtTekiyoKoyoAnteiJoseiGaku
        '
        Me.txtTekiyoKoyoAnteiJoseiGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTekiyoKoyoAnteiJoseiGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtTekiyoKoyoAnteiJoseiGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtTekiyoKoyoAnteiJoseiGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTekiyoKoyoAnteiJoseiGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTekiyoKoyoAnteiJoseiGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtTekiyoKoyoAnteiJoseiGaku.Location = New System.Drawing.Point(302, 292)
        Me.txtTekiyoKoyoAnteiJoseiGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTekiyoKoyoAnteiJoseiGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTekiyoKoyoAnteiJoseiGaku.Name = "txtTekiyoKoyoAnteiJoseiGaku"
        Me.txtTekiyoKoyoAnteiJoseiGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtTekiyoKoyoAnteiJoseiGaku.Size = New System.Drawing.Size(126, 20)
        Me.txtTekiyoKoyoAnteiJoseiGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTekiyoKoyoAnteiJoseiGaku.TabIndex = 20
        Me.txtTekiyoKoyoAnteiJoseiGaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtTekiyoKoyoAnteiJoseiGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtTekiyoKoyoAnteiJoseiGaku.Value = Nothing
        '
        'lblSashihikiGakuNo
        '
        Appearance117.TextHAlignAsString = "Center"
        Appearance117.TextVAlignAsString = "Middle"
        Me.lblSashihikiGakuNo.Appearance = Appearance117
        Me.lblSashihikiGakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSashihikiGakuNo.Location = New System.Drawing.Point(250, 333)
        Me.lblSashihikiGakuNo.Name = "lblSashihikiGakuNo"
        Me.lblSashihikiGakuNo.Size = New System.Drawing.Size(20, 60)
        Me.lblSashihikiGakuNo.TabIndex = 2318
        Me.lblSashihikiGakuNo.Text = "21"
        '
        'lblKoyoAnteiJoseiGakuNo
        '
        Appearance118.TextHAlignAsString = "Center"
        Appearance118.TextVAlignAsString = "Middle"
        Me.lblKoyoAnteiJoseiGakuNo.Appearance = Appearance118
        Me.lblKoyoAnteiJoseiGakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoyoAnteiJoseiGakuNo.Location = New System.Drawing.Point(250, 271)
        Me.lblKoyoAnteiJoseiGakuNo.Name = "lblKoyoAnteiJoseiGakuNo"
        Me.lblKoyoAnteiJoseiGakuNo.Size = New System.Drawing.Size(20, 60)
        Me.lblKoyoAnteiJoseiGakuNo.TabIndex = 2317
        Me.lblKoyoAnteiJoseiGakuNo.Text = "20"
        '
        'JalnorexLine45
        '
        Me.JalnorexLine45.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine45.Location = New System.Drawing.Point(1, 332)
        Me.JalnorexLine45.Name = "JalnorexLine45"
        Me.JalnorexLine45.Size = New System.Drawing.Size(819, 1)
        Me.JalnorexLine45.TabIndex = 2316
        Me.JalnorexLine45.TabStop = False
        '
        'JalnorexLine44
        '
        Me.JalnorexLine44.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine44.Location = New System.Drawing.Point(1, 393)
        Me.JalnorexLine44.Name = "JalnorexLine44"
        Me.JalnorexLine44.Size = New System.Drawing.Size(819, 1)
        Me.JalnorexLine44.TabIndex = 2315
        Me.JalnorexLine44.TabStop = False
        '
        'txtZenJigyoNendoKoyoshaKyuyoShikyuGaku
        '
        Me.txtZenJigyoNendoKoyoshaKyuyoShikyuGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtZenJigyoNendoKoyoshaKyuyoShikyuGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtZenJigyoNendoKoyoshaKyuyoShikyuGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtZenJigyoNendoKoyoshaKyuyoShikyuGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtZenJigyoNendoKoyoshaKyuyoShikyuGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZenJigyoNendoKoyoshaKyuyoShikyuGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtZenJigyoNendoKoyoshaKyuyoShikyuGaku.Location = New System.Drawing.Point(490, 168)
        Me.txtZenJigyoNendoKoyoshaKyuyoShikyuGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtZenJigyoNendoKoyoshaKyuyoShikyuGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtZenJigyoNendoKoyoshaKyuyoShikyuGaku.Name = "txtZenJigyoNendoKoyoshaKyuyoShikyuGaku"
        Me.txtZenJigyoNendoKoyoshaKyuyoShikyuGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtZenJigyoNendoKoyoshaKyuyoShikyuGaku.Size = New System.Drawing.Size(126, 20)
        Me.txtZenJigyoNendoKoyoshaKyuyoShikyuGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtZenJigyoNendoKoyoshaKyuyoShikyuGaku.TabIndex = 25
        Me.txtZenJigyoNendoKoyoshaKyuyoShikyuGaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtZenJigyoNendoKoyoshaKyuyoShikyuGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtZenJigyoNendoKoyoshaKyuyoShikyuGaku.Value = Nothing
        '
        'txtTekiyoKoyoshaKyuyoShikyuGaku
        '
        Me.txtTekiyoKoyoshaKyuyoShikyuGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTekiyoKoyoshaKyuyoShikyuGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtTekiyoKoyoshaKyuyoShikyuGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtTekiyoKoyoshaKyuyoShikyuGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTekiyoKoyoshaKyuyoShikyuGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTekiyoKoyoshaKyuyoShikyuGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtTekiyoKoyoshaKyuyoShikyuGaku.Location = New System.Drawing.Point(302, 168)
        Me.txtTekiyoKoyoshaKyuyoShikyuGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTekiyoKoyoshaKyuyoShikyuGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTekiyoKoyoshaKyuyoShikyuGaku.Name = "txtTekiyoKoyoshaKyuyoShikyuGaku"
        Me.txtTekiyoKoyoshaKyuyoShikyuGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtTekiyoKoyoshaKyuyoShikyuGaku.Size = New System.Drawing.Size(126, 20)
        Me.txtTekiyoKoyoshaKyuyoShikyuGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTekiyoKoyoshaKyuyoShikyuGaku.TabIndex = 18
        Me.txtTekiyoKoyoshaKyuyoShikyuGaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtTekiyoKoyoshaKyuyoShikyuGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtTekiyoKoyoshaKyuyoShikyuGaku.Value = Nothing
        '
        'JalnorexLine31
        '
        Me.JalnorexLine31.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine31.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine31.Name = "JalnorexLine31"
        Me.JalnorexLine31.Size = New System.Drawing.Size(820, 1)
        Me.JalnorexLine31.TabIndex = 2280
        Me.JalnorexLine31.TabStop = False
        '
        'JalnorexLine62
        '
        Me.JalnorexLine62.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine62.Location = New System.Drawing.Point(662, 543)
        Me.JalnorexLine62.Name = "JalnorexLine62"
        Me.JalnorexLine62.Size = New System.Drawing.Size(1, 127)
        Me.JalnorexLine62.TabIndex = 2314
        Me.JalnorexLine62.TabStop = False
        '
        'JalnorexLine63
        '
        Me.JalnorexLine63.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine63.Location = New System.Drawing.Point(640, 543)
        Me.JalnorexLine63.Name = "JalnorexLine63"
        Me.JalnorexLine63.Size = New System.Drawing.Size(1, 127)
        Me.JalnorexLine63.TabIndex = 2313
        Me.JalnorexLine63.TabStop = False
        '
        'txtTokubetsuShokyakuJumbikinTsumitateGaku
        '
        Me.txtTokubetsuShokyakuJumbikinTsumitateGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTokubetsuShokyakuJumbikinTsumitateGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtTokubetsuShokyakuJumbikinTsumitateGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtTokubetsuShokyakuJumbikinTsumitateGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTokubetsuShokyakuJumbikinTsumitateGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTokubetsuShokyakuJumbikinTsumitateGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtTokubetsuShokyakuJumbikinTsumitateGaku.Location = New System.Drawing.Point(268, 627)
        Me.txtTokubetsuShokyakuJumbikinTsumitateGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTokubetsuShokyakuJumbikinTsumitateGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTokubetsuShokyakuJumbikinTsumitateGaku.Name = "txtTokubetsuShokyakuJumbikinTsumitateGaku"
        Me.txtTokubetsuShokyakuJumbikinTsumitateGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtTokubetsuShokyakuJumbikinTsumitateGaku.Size = New System.Drawing.Size(126, 20)
        Me.txtTokubetsuShokyakuJumbikinTsumitateGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTokubetsuShokyakuJumbikinTsumitateGaku.TabIndex = 40
        Me.txtTokubetsuShokyakuJumbikinTsumitateGaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtTokubetsuShokyakuJumbikinTsumitateGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtTokubetsuShokyakuJumbikinTsumitateGaku.Value = Nothing
        '
        'txtSonEkiGenkaShokyakuhi
        '
        Me.txtSonEkiGenkaShokyakuhi.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSonEkiGenkaShokyakuhi.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtSonEkiGenkaShokyakuhi.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSonEkiGenkaShokyakuhi.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSonEkiGenkaShokyakuhi.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSonEkiGenkaShokyakuhi.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSonEkiGenkaShokyakuhi.Location = New System.Drawing.Point(268, 565)
        Me.txtSonEkiGenkaShokyakuhi.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSonEkiGenkaShokyakuhi.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSonEkiGenkaShokyakuhi.Name = "txtSonEkiGenkaShokyakuhi"
        Me.txtSonEkiGenkaShokyakuhi.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtSonEkiGenkaShokyakuhi.Size = New System.Drawing.Size(126, 20)
        Me.txtSonEkiGenkaShokyakuhi.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSonEkiGenkaShokyakuhi.TabIndex = 39
        Me.txtSonEkiGenkaShokyakuhi.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtSonEkiGenkaShokyakuhi.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtSonEkiGenkaShokyakuhi.Value = Nothing
        '
        'JalnorexLine58
        '
        Me.JalnorexLine58.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine58.Location = New System.Drawing.Point(1, 605)
        Me.JalnorexLine58.Name = "JalnorexLine58"
        Me.JalnorexLine58.Size = New System.Drawing.Size(410, 1)
        Me.JalnorexLine58.TabIndex = 2308
        Me.JalnorexLine58.TabStop = False
        '
        'JalnorexLine47
        '
        Me.JalnorexLine47.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine47.Location = New System.Drawing.Point(252, 543)
        Me.JalnorexLine47.Name = "JalnorexLine47"
        Me.JalnorexLine47.Size = New System.Drawing.Size(1, 127)
        Me.JalnorexLine47.TabIndex = 2307
        Me.JalnorexLine47.TabStop = False
        '
        'JalnorexLine43
        '
        Me.JalnorexLine43.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine43.Location = New System.Drawing.Point(230, 543)
        Me.JalnorexLine43.Name = "JalnorexLine43"
        Me.JalnorexLine43.Size = New System.Drawing.Size(1, 127)
        Me.JalnorexLine43.TabIndex = 2306
        Me.JalnorexLine43.TabStop = False
        '
        'lblTokubetsuShokyakuJumbikinTsumitateGaku3
        '
        Appearance96.TextVAlignAsString = "Middle"
        Me.lblTokubetsuShokyakuJumbikinTsumitateGaku3.Appearance = Appearance96
        Me.lblTokubetsuShokyakuJumbikinTsumitateGaku3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTokubetsuShokyakuJumbikinTsumitateGaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokubetsuShokyakuJumbikinTsumitateGaku3.JustifyFull = True
        Me.lblTokubetsuShokyakuJumbikinTsumitateGaku3.JustifyPaddingLeft = 1
        Me.lblTokubetsuShokyakuJumbikinTsumitateGaku3.JustifyPaddingRight = 1
        Me.lblTokubetsuShokyakuJumbikinTsumitateGaku3.Location = New System.Drawing.Point(18, 645)
        Me.lblTokubetsuShokyakuJumbikinTsumitateGaku3.Name = "lblTokubetsuShokyakuJumbikinTsumitateGaku3"
        Me.lblTokubetsuShokyakuJumbikinTsumitateGaku3.Size = New System.Drawing.Size(200, 20)
        Me.lblTokubetsuShokyakuJumbikinTsumitateGaku3.TabIndex = 2305
        Me.lblTokubetsuShokyakuJumbikinTsumitateGaku3.Text = "金額その他上記以外の金額"
        '
        'lblTokubetsuShokyakuJumbikinTsumitateGaku2
        '
        Appearance97.TextVAlignAsString = "Middle"
        Me.lblTokubetsuShokyakuJumbikinTsumitateGaku2.Appearance = Appearance97
        Me.lblTokubetsuShokyakuJumbikinTsumitateGaku2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTokubetsuShokyakuJumbikinTsumitateGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokubetsuShokyakuJumbikinTsumitateGaku2.JustifyFull = True
        Me.lblTokubetsuShokyakuJumbikinTsumitateGaku2.JustifyPaddingLeft = 1
        Me.lblTokubetsuShokyakuJumbikinTsumitateGaku2.JustifyPaddingRight = 1
        Me.lblTokubetsuShokyakuJumbikinTsumitateGaku2.Location = New System.Drawing.Point(18, 627)
        Me.lblTokubetsuShokyakuJumbikinTsumitateGaku2.Name = "lblTokubetsuShokyakuJumbikinTsumitateGaku2"
        Me.lblTokubetsuShokyakuJumbikinTsumitateGaku2.Size = New System.Drawing.Size(200, 20)
        Me.lblTokubetsuShokyakuJumbikinTsumitateGaku2.TabIndex = 2305
        Me.lblTokubetsuShokyakuJumbikinTsumitateGaku2.Text = "償却準備金として積み立てた"
        '
        'lblSonEkiGenkaShokyakuhi2
        '
        Appearance106.TextVAlignAsString = "Middle"
        Me.lblSonEkiGenkaShokyakuhi2.Appearance = Appearance106
        Me.lblSonEkiGenkaShokyakuhi2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSonEkiGenkaShokyakuhi2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSonEkiGenkaShokyakuhi2.JustifyFull = True
        Me.lblSonEkiGenkaShokyakuhi2.JustifyPaddingLeft = 1
        Me.lblSonEkiGenkaShokyakuhi2.JustifyPaddingRight = 1
        Me.lblSonEkiGenkaShokyakuhi2.Location = New System.Drawing.Point(18, 577)
        Me.lblSonEkiGenkaShokyakuhi2.Name = "lblSonEkiGenkaShokyakuhi2"
        Me.lblSonEkiGenkaShokyakuhi2.Size = New System.Drawing.Size(200, 20)
        Me.lblSonEkiGenkaShokyakuhi2.TabIndex = 2305
        Me.lblSonEkiGenkaShokyakuhi2.Text = "減価償却費の額"
        '
        'lblTokubetsuShokyakuJumbikinTsumitateGaku1
        '
        Appearance112.TextVAlignAsString = "Middle"
        Me.lblTokubetsuShokyakuJumbikinTsumitateGaku1.Appearance = Appearance112
        Me.lblTokubetsuShokyakuJumbikinTsumitateGaku1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTokubetsuShokyakuJumbikinTsumitateGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokubetsuShokyakuJumbikinTsumitateGaku1.JustifyFull = True
        Me.lblTokubetsuShokyakuJumbikinTsumitateGaku1.JustifyPaddingLeft = 1
        Me.lblTokubetsuShokyakuJumbikinTsumitateGaku1.JustifyPaddingRight = 1
        Me.lblTokubetsuShokyakuJumbikinTsumitateGaku1.Location = New System.Drawing.Point(18, 609)
        Me.lblTokubetsuShokyakuJumbikinTsumitateGaku1.Name = "lblTokubetsuShokyakuJumbikinTsumitateGaku1"
        Me.lblTokubetsuShokyakuJumbikinTsumitateGaku1.Size = New System.Drawing.Size(200, 20)
        Me.lblTokubetsuShokyakuJumbikinTsumitateGaku1.TabIndex = 2305
        Me.lblTokubetsuShokyakuJumbikinTsumitateGaku1.Text = "剰余金の処分の方法により特別"
        '
        'lblSonEkiGenkaShokyakuhi1
        '
        Appearance113.TextVAlignAsString = "Middle"
        Me.lblSonEkiGenkaShokyakuhi1.Appearance = Appearance113
        Me.lblSonEkiGenkaShokyakuhi1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSonEkiGenkaShokyakuhi1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSonEkiGenkaShokyakuhi1.JustifyFull = True
        Me.lblSonEkiGenkaShokyakuhi1.JustifyPaddingLeft = 1
        Me.lblSonEkiGenkaShokyakuhi1.JustifyPaddingRight = 1
        Me.lblSonEkiGenkaShokyakuhi1.Location = New System.Drawing.Point(18, 553)
        Me.lblSonEkiGenkaShokyakuhi1.Name = "lblSonEkiGenkaShokyakuhi1"
        Me.lblSonEkiGenkaShokyakuhi1.Size = New System.Drawing.Size(200, 20)
        Me.lblSonEkiGenkaShokyakuhi1.TabIndex = 2305
        Me.lblSonEkiGenkaShokyakuhi1.Text = "損益計算書に計上された"
        '
        'JalnorexLine42
        '
        Me.JalnorexLine42.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine42.Location = New System.Drawing.Point(410, 543)
        Me.JalnorexLine42.Name = "JalnorexLine42"
        Me.JalnorexLine42.Size = New System.Drawing.Size(1, 127)
        Me.JalnorexLine42.TabIndex = 2304
        Me.JalnorexLine42.TabStop = False
        '
        'txtGenkaShokyakuhiTotal
        '
        Me.txtGenkaShokyakuhiTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtGenkaShokyakuhiTotal.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtGenkaShokyakuhiTotal.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtGenkaShokyakuhiTotal.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtGenkaShokyakuhiTotal.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtGenkaShokyakuhiTotal.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtGenkaShokyakuhiTotal.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtGenkaShokyakuhiTotal.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtGenkaShokyakuhiTotal.Location = New System.Drawing.Point(678, 595)
        Me.txtGenkaShokyakuhiTotal.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtGenkaShokyakuhiTotal.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtGenkaShokyakuhiTotal.Name = "txtGenkaShokyakuhiTotal"
        Me.txtGenkaShokyakuhiTotal.ReadOnly = True
        Me.txtGenkaShokyakuhiTotal.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtGenkaShokyakuhiTotal.Size = New System.Drawing.Size(126, 20)
        Me.txtGenkaShokyakuhiTotal.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtGenkaShokyakuhiTotal.TabIndex = 41
        Me.txtGenkaShokyakuhiTotal.TabStop = False
        Me.txtGenkaShokyakuhiTotal.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtGenkaShokyakuhiTotal.Value = Nothing
        '
        'lblGenkaShokyakuhiTotalYen
        '
        Me.lblGenkaShokyakuhiTotalYen.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Appearance111.TextHAlignAsString = "Center"
        Appearance111.TextVAlignAsString = "Middle"
        Me.lblGenkaShokyakuhiTotalYen.Appearance = Appearance111
        Me.lblGenkaShokyakuhiTotalYen.AutoSize = True
        Me.lblGenkaShokyakuhiTotalYen.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGenkaShokyakuhiTotalYen.Location = New System.Drawing.Point(796, 547)
        Me.lblGenkaShokyakuhiTotalYen.Name = "lblGenkaShokyakuhiTotalYen"
        Me.lblGenkaShokyakuhiTotalYen.Size = New System.Drawing.Size(21, 17)
        Me.lblGenkaShokyakuhiTotalYen.TabIndex = 2298
        Me.lblGenkaShokyakuhiTotalYen.Text = "円"

    End Sub

#End Region

End Class

Imports Jalnorex.Pap05.Hts.UI2025
Namespace Global.Jalnorex.Pap05.Hts.UI2025
Partial Public Class frmHtsC06x04x03
    Inherits frmHtsTreePageBase

#Region "Windows コンポーネント デザイナで生成されたコード "

    'メモ: 以下のプロシージャは Windows コンポーネント デザイナで必要です。
    'Windows コンポーネント デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()

        Dim Appearance59 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance60 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance61 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance62 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance63 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance64 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance65 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance66 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance67 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance69 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance70 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance71 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance72 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance73 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance74 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance75 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()

        'txtJugyoshaTotal01
        '
        Me.txtJugyoshaTotal01.Size = New System.Drawing.Size(63, 24)
        Me.txtJugyoshaTotal01.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJugyoshaTotal01.TabIndex = 13
        Me.txtJugyoshaTotal01.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtJugyoshaTotal01.Value = Nothing
        '
        'PeopleLabel2
        '
        Appearance59.TextHAlignAsString = "Center"
        Appearance59.TextVAlignAsString = "Middle"
        Me.PeopleLabel2.Appearance = Appearance59
        Me.PeopleLabel2.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.PeopleLabel2.Location = New System.Drawing.Point(386, 174)
        Me.PeopleLabel2.Name = "PeopleLabel2"
        Me.PeopleLabel2.Size = New System.Drawing.Size(13, 13)
        Me.PeopleLabel2.TabIndex = 47
        Me.PeopleLabel2.Text = "人"
        '
        'PersonCountLabel1
        '
        Appearance60.TextHAlignAsString = "Center"
        Appearance60.TextVAlignAsString = "Middle"
        Me.PersonCountLabel1.Appearance = Appearance60
        Me.PersonCountLabel1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.PersonCountLabel1.Location = New System.Drawing.Point(381, 64)
        Me.PersonCountLabel1.Name = "PersonCountLabel1"
        Me.PersonCountLabel1.Size = New System.Drawing.Size(16, 15)
        Me.PersonCountLabel1.TabIndex = 46
        Me.PersonCountLabel1.Text = "人"
        '
        'lblTsuki1
        '
        Appearance61.TextHAlignAsString = "Center"
        Appearance61.TextVAlignAsString = "Middle"
        Me.lblTsuki1.Appearance = Appearance61
        Me.lblTsuki1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTsuki1.Location = New System.Drawing.Point(320, 64)
        Me.lblTsuki1.Name = "lblTsuki1"
        Me.lblTsuki1.Size = New System.Drawing.Size(16, 15)
        Me.lblTsuki1.TabIndex = 45
        Me.lblTsuki1.Text = "月"
        '
        'txtShuName
        '
        Me.txtShuName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShuName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShuName.HighlightText = True
        Me.txtShuName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtShuName.Location = New System.Drawing.Point(7, 92)
        Me.txtShuName.MaxLength = 10
        Me.txtShuName.Name = "txtShuName"
        Me.txtShuName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ForwardCellOrLine, GrapeCity.Win.Input.KeyActions.BackwardCellOrLine})
        Me.txtShuName.Size = New System.Drawing.Size(88, 21)
        Me.txtShuName.TabIndex = 2
        Me.txtShuName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'optShuKbn2
        '
        Me.optShuKbn2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optShuKbn2.Location = New System.Drawing.Point(9, 75)
        Me.optShuKbn2.Name = "optShuKbn2"
        Me.optShuKbn2.Size = New System.Drawing.Size(88, 18)
        Me.optShuKbn2.TabIndex = 1
        Me.optShuKbn2.TabStop = True
        Me.optShuKbn2.Text = "市(町村)"
        '
        'optShuKbn1
        '
        Me.optShuKbn1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optShuKbn1.Location = New System.Drawing.Point(9, 59)
        Me.optShuKbn1.Name = "optShuKbn1"
        Me.optShuKbn1.Size = New System.Drawing.Size(31, 18)
        Me.optShuKbn1.TabIndex = 0
        Me.optShuKbn1.TabStop = True
        Me.optShuKbn1.Text = "区"
        '
        'JalnorexLine6
        '
        Me.JalnorexLine6.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine6.Location = New System.Drawing.Point(268, 33)
        Me.JalnorexLine6.Name = "JalnorexLine6"
        Me.JalnorexLine6.Size = New System.Drawing.Size(1, 94)
        Me.JalnorexLine6.TabIndex = 5
        Me.JalnorexLine6.TabStop = False
        '
        'JalnorexLine7
        '
        Me.JalnorexLine7.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine7.Location = New System.Drawing.Point(337, 33)
        Me.JalnorexLine7.Name = "JalnorexLine7"
        Me.JalnorexLine7.Size = New System.Drawing.Size(1, 94)
        Me.JalnorexLine7.TabIndex = 6
        Me.JalnorexLine7.TabStop = False
        '
        'txtShuAddressGo
        '
        Me.txtShuAddressGo.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtShuAddressGo.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShuAddressGo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShuAddressGo.HighlightText = True
        Me.txtShuAddressGo.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtShuAddressGo.Location = New System.Drawing.Point(210, 107)
        Me.txtShuAddressGo.MaxLength = 5
        Me.txtShuAddressGo.Name = "txtShuAddressGo"
        Me.txtShuAddressGo.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ForwardCellOrLine, GrapeCity.Win.Input.KeyActions.BackwardCellOrLine})
        Me.txtShuAddressGo.Size = New System.Drawing.Size(45, 18)
        Me.txtShuAddressGo.TabIndex = 6
        Me.txtShuAddressGo.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtShuAddressGo.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtShuAddressBan
        '
        Me.txtShuAddressBan.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShuAddressBan.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShuAddressBan.HighlightText = True
        Me.txtShuAddressBan.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtShuAddressBan.Location = New System.Drawing.Point(158, 107)
        Me.txtShuAddressBan.MaxLength = 4
        Me.txtShuAddressBan.Name = "txtShuAddressBan"
        Me.txtShuAddressBan.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ForwardCellOrLine, GrapeCity.Win.Input.KeyActions.BackwardCellOrLine})
        Me.txtShuAddressBan.Size = New System.Drawing.Size(36, 18)
        Me.txtShuAddressBan.TabIndex = 5
        Me.txtShuAddressBan.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtShuAddressChome
        '
        Me.txtShuAddressChome.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShuAddressChome.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShuAddressChome.HighlightText = True
        Me.txtShuAddressChome.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtShuAddressChome.Location = New System.Drawing.Point(100, 107)
        Me.txtShuAddressChome.MaxLength = 3
        Me.txtShuAddressChome.Name = "txtShuAddressChome"
        Me.txtShuAddressChome.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ForwardCellOrLine, GrapeCity.Win.Input.KeyActions.BackwardCellOrLine})
        Me.txtShuAddressChome.Size = New System.Drawing.Size(28, 18)
        Me.txtShuAddressChome.TabIndex = 4
        Me.txtShuAddressChome.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'lblShuAddressGo
        '
        Appearance62.TextHAlignAsString = "Center"
        Appearance62.TextVAlignAsString = "Middle"
        Me.lblShuAddressGo.Appearance = Appearance62
        Me.lblShuAddressGo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShuAddressGo.Location = New System.Drawing.Point(254, 111)
        Me.lblShuAddressGo.Name = "lblShuAddressGo"
        Me.lblShuAddressGo.Size = New System.Drawing.Size(16, 15)
        Me.lblShuAddressGo.TabIndex = 38
        Me.lblShuAddressGo.Text = "号"
        '
        'lblShuAddressBan
        '
        Appearance63.TextHAlignAsString = "Center"
        Appearance63.TextVAlignAsString = "Middle"
        Me.lblShuAddressBan.Appearance = Appearance63
        Me.lblShuAddressBan.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShuAddressBan.Location = New System.Drawing.Point(194, 111)
        Me.lblShuAddressBan.Name = "lblShuAddressBan"
        Me.lblShuAddressBan.Size = New System.Drawing.Size(16, 15)
        Me.lblShuAddressBan.TabIndex = 37
        Me.lblShuAddressBan.Text = "番"
        '
        'lblShuAddressChome
        '
        Appearance64.TextHAlignAsString = "Center"
        Appearance64.TextVAlignAsString = "Middle"
        Me.lblShuAddressChome.Appearance = Appearance64
        Me.lblShuAddressChome.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShuAddressChome.Location = New System.Drawing.Point(126, 111)
        Me.lblShuAddressChome.Name = "lblShuAddressChome"
        Me.lblShuAddressChome.Size = New System.Drawing.Size(32, 15)
        Me.lblShuAddressChome.TabIndex = 36
        Me.lblShuAddressChome.Text = "丁目"
        '
        'lblTokubetsukunai
        '
        Appearance65.TextHAlignAsString = "Center"
        Appearance65.TextVAlignAsString = "Middle"
        Me.lblTokubetsukunai.Appearance = Appearance65
        Me.lblTokubetsukunai.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokubetsukunai.JustifyFull = True
        Me.lblTokubetsukunai.Location = New System.Drawing.Point(93, 131)
        Me.lblTokubetsukunai.Name = "lblTokubetsukunai"
        Me.lblTokubetsukunai.Size = New System.Drawing.Size(224, 15)
        Me.lblTokubetsukunai.TabIndex = 35
        Me.lblTokubetsukunai.Text = "特別区内における従たる事務所等"
        '
        'JalnorexLine11
        '
        Me.JalnorexLine11.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine11.Location = New System.Drawing.Point(96, 147)
        Me.JalnorexLine11.Name = "JalnorexLine11"
        Me.JalnorexLine11.Size = New System.Drawing.Size(1, 900)
        Me.JalnorexLine11.TabIndex = 10
        Me.JalnorexLine11.TabStop = False
        '
        'RowNumberLabel23
        '
        Appearance66.TextHAlignAsString = "Center"
        Appearance66.TextVAlignAsString = "Middle"
        Me.RowNumberLabel23.Appearance = Appearance66
        Me.RowNumberLabel23.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RowNumberLabel23.Location = New System.Drawing.Point(3, 1021)
        Me.RowNumberLabel23.Name = "RowNumberLabel23"
        Me.RowNumberLabel23.Size = New System.Drawing.Size(21, 15)
        Me.RowNumberLabel23.TabIndex = 33
        Me.RowNumberLabel23.Text = "23"
        '
        'RowNumberLabel2
        '
        Appearance67.TextHAlignAsString = "Center"
        Appearance67.TextVAlignAsString = "Middle"
        Me.RowNumberLabel2.Appearance = Appearance67
        Me.RowNumberLabel2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RowNumberLabel2.Location = New System.Drawing.Point(4, 223)
        Me.RowNumberLabel2.Name = "RowNumberLabel2"
        Me.RowNumberLabel2.Size = New System.Drawing.Size(21, 15)
        Me.RowNumberLabel2.TabIndex = 32
        Me.RowNumberLabel2.Text = "2"
        '
        'RowNumberLabel1
        '
        Appearance69.TextHAlignAsString = "Center"
        Appearance69.TextVAlignAsString = "Middle"
        Me.RowNumberLabel1.Appearance = Appearance69
        Me.RowNumberLabel1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RowNumberLabel1.Location = New System.Drawing.Point(4, 185)
        Me.RowNumberLabel1.Name = "RowNumberLabel1"
        Me.RowNumberLabel1.Size = New System.Drawing.Size(21, 15)
        Me.RowNumberLabel1.TabIndex = 31
        Me.RowNumberLabel1.Text = "1"
        '
        'WardLabel
        '
        Appearance70.TextHAlignAsString = "Center"
        Appearance70.TextVAlignAsString = "Middle"
        Me.WardLabel.Appearance = Appearance70
        Me.WardLabel.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.WardLabel.Location = New System.Drawing.Point(31, 185)
        Me.WardLabel.Name = "WardLabel"
        Me.WardLabel.Size = New System.Drawing.Size(58, 15)
        Me.WardLabel.TabIndex = 30
        Me.WardLabel.Text = "千代田区"
        '
        'txtJimushoName01
        '
        Me.txtJimushoName01.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJimushoName01.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJimushoName01.HighlightText = True
        Me.txtJimushoName01.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtJimushoName01.Location = New System.Drawing.Point(99, 175)
        Me.txtJimushoName01.MaxLength = 24
        Me.txtJimushoName01.Name = "txtJimushoName01"
        Me.txtJimushoName01.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ForwardCellOrLine, GrapeCity.Win.Input.KeyActions.BackwardCellOrLine})
        Me.txtJimushoName01.Size = New System.Drawing.Size(198, 19)
        Me.txtJimushoName01.TabIndex = 10
        Me.txtJimushoName01.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtTsuki01
        '
        Me.txtTsuki01.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTsuki01.ClearAction = GrapeCity.Win.Input.ClearAction.ValueToMin
        Me.txtTsuki01.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "", "", "", "")
        Me.txtTsuki01.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTsuki01.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTsuki01.Format = New GrapeCity.Win.Input.NumberFormat("##", "", "", "", "", "", "")
        Me.txtTsuki01.Location = New System.Drawing.Point(303, 185)
        Me.txtTsuki01.MaxValue = New Decimal(New Integer() {12, 0, 0, 0})
        Me.txtTsuki01.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTsuki01.Name = "txtTsuki01"
        Me.txtTsuki01.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.[Default], GrapeCity.Win.Input.KeyActions.[Default], GrapeCity.Win.Input.KeyActions.[Default], GrapeCity.Win.Input.KeyActions.[Default], GrapeCity.Win.Input.KeyActions.ForwardCellOrLine, GrapeCity.Win.Input.KeyActions.BackwardCellOrLine})
        Me.txtTsuki01.Size = New System.Drawing.Size(24, 24)
        Me.txtTsuki01.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTsuki01.TabIndex = 12
        Me.txtTsuki01.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtTsuki01.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtTsuki01.Value = Nothing
        '
        'lblTokubetsuJugyoshaTotal
        '
        Appearance71.TextHAlignAsString = "Center"
        Appearance71.TextVAlignAsString = "Middle"
        Me.lblTokubetsuJugyoshaTotal.Appearance = Appearance71
        Me.lblTokubetsuJugyoshaTotal.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokubetsuJugyoshaTotal.Location = New System.Drawing.Point(337, 149)
        Me.lblTokubetsuJugyoshaTotal.Name = "lblTokubetsuJugyoshaTotal"
        Me.lblTokubetsuJugyoshaTotal.Size = New System.Drawing.Size(54, 24)
        Me.lblTokubetsuJugyoshaTotal.TabIndex = 27
        Me.lblTokubetsuJugyoshaTotal.Text = "従業者数の合計数"
        '
        'txtShuTsuki
        '
        Me.txtShuTsuki.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShuTsuki.ClearAction = GrapeCity.Win.Input.ClearAction.ValueToMin
        Me.txtShuTsuki.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "", "", "", "")
        Me.txtShuTsuki.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShuTsuki.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShuTsuki.Format = New GrapeCity.Win.Input.NumberFormat("##", "", "", "", "", "", "")
        Me.txtShuTsuki.Location = New System.Drawing.Point(284, 83)
        Me.txtShuTsuki.MaxValue = New Decimal(New Integer() {12, 0, 0, 0})
        Me.txtShuTsuki.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShuTsuki.Name = "txtShuTsuki"
        Me.txtShuTsuki.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.[Default], GrapeCity.Win.Input.KeyActions.[Default], GrapeCity.Win.Input.KeyActions.[Default], GrapeCity.Win.Input.KeyActions.[Default], GrapeCity.Win.Input.KeyActions.ForwardCellOrLine, GrapeCity.Win.Input.KeyActions.BackwardCellOrLine})
        Me.txtShuTsuki.Size = New System.Drawing.Size(37, 24)
        Me.txtShuTsuki.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShuTsuki.TabIndex = 7
        Me.txtShuTsuki.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtShuTsuki.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtShuTsuki.Value = Nothing
        '
        'txtShuJugyoshaTotal
        '
        Me.txtShuJugyoshaTotal.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShuJugyoshaTotal.ClearAction = GrapeCity.Win.Input.ClearAction.ValueToMin
        Me.txtShuJugyoshaTotal.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###", "", "", "", "", "", "")
        Me.txtShuJugyoshaTotal.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShuJugyoshaTotal.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShuJugyoshaTotal.Format = New GrapeCity.Win.Input.NumberFormat("##,###", "", "", "", "", "", "")
        Me.txtShuJugyoshaTotal.Location = New System.Drawing.Point(340, 83)
        Me.txtShuJugyoshaTotal.MaxValue = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.txtShuJugyoshaTotal.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShuJugyoshaTotal.Name = "txtShuJugyoshaTotal"
        Me.txtShuJugyoshaTotal.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.[Default], GrapeCity.Win.Input.KeyActions.[Default], GrapeCity.Win.Input.KeyActions.[Default], GrapeCity.Win.Input.KeyActions.[Default], GrapeCity.Win.Input.KeyActions.ForwardCellOrLine, GrapeCity.Win.Input.KeyActions.BackwardCellOrLine})
        Me.txtShuJugyoshaTotal.Size = New System.Drawing.Size(56, 24)
        Me.txtShuJugyoshaTotal.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShuJugyoshaTotal.TabIndex = 8
        Me.txtShuJugyoshaTotal.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtShuJugyoshaTotal.Value = Nothing
        '
        'lblShuJugyoshaTotal
        '
        Appearance72.TextHAlignAsString = "Center"
        Appearance72.TextVAlignAsString = "Middle"
        Me.lblShuJugyoshaTotal.Appearance = Appearance72
        Me.lblShuJugyoshaTotal.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShuJugyoshaTotal.Location = New System.Drawing.Point(344, 34)
        Me.lblShuJugyoshaTotal.Name = "lblShuJugyoshaTotal"
        Me.lblShuJugyoshaTotal.Size = New System.Drawing.Size(54, 24)
        Me.lblShuJugyoshaTotal.TabIndex = 23
        Me.lblShuJugyoshaTotal.Text = "従業者数の合計数"
        '
        'lblShuTsuki
        '
        Appearance73.TextHAlignAsString = "Center"
        Appearance73.TextVAlignAsString = "Middle"
        Me.lblShuTsuki.Appearance = Appearance73
        Me.lblShuTsuki.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShuTsuki.Location = New System.Drawing.Point(268, 35)
        Me.lblShuTsuki.Name = "lblShuTsuki"
        Me.lblShuTsuki.Size = New System.Drawing.Size(72, 23)
        Me.lblShuTsuki.TabIndex = 22
        Me.lblShuTsuki.Text = "事務所等を有していた月数"
        '
        'lblJimushoAddress
        '
        Appearance74.TextHAlignAsString = "Center"
        Appearance74.TextVAlignAsString = "Middle"
        Me.lblJimushoAddress.Appearance = Appearance74
        Me.lblJimushoAddress.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJimushoAddress.JustifyFull = True
        Me.lblJimushoAddress.Location = New System.Drawing.Point(8, 40)
        Me.lblJimushoAddress.Name = "lblJimushoAddress"
        Me.lblJimushoAddress.Size = New System.Drawing.Size(257, 12)
        Me.lblJimushoAddress.TabIndex = 21
        Me.lblJimushoAddress.Text = "東京都内における主たる事務所等の所在地"
        '
        'lblJugyoshaMeisai
        '
        Appearance75.TextHAlignAsString = "Center"
        Appearance75.TextVAlignAsString = "Middle"
        Me.lblJugyoshaMeisai.Appearance = Appearance75
        Me.lblJugyoshaMeisai.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJugyoshaMeisai.JustifyFull = True
        Me.lblJugyoshaMeisai.Location = New System.Drawing.Point(38, 15)
        Me.lblJugyoshaMeisai.Name = "lblJugyoshaMeisai"
        Me.lblJugyoshaMeisai.Size = New System.Drawing.Size(327, 15)
        Me.lblJugyoshaMeisai.TabIndex = 20
        Me.lblJugyoshaMeisai.Text = "事務所、事業所又は寮等（事務所等）の従業者数の明細"
        '
        'JalnorexLine12
        '
        Me.JalnorexLine12.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine12.Location = New System.Drawing.Point(299, 147)
        Me.JalnorexLine12.Name = "JalnorexLine12"
        Me.JalnorexLine12.Size = New System.Drawing.Size(1, 900)
        Me.JalnorexLine12.TabIndex = 11
        Me.JalnorexLine12.TabStop = False
        '
        'JalnorexLine9
        '
        Me.JalnorexLine9.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine9.Location = New System.Drawing.Point(4, 127)
        Me.JalnorexLine9.Name = "JalnorexLine9"
        Me.JalnorexLine9.Size = New System.Drawing.Size(394, 1)
        Me.JalnorexLine9.TabIndex = 8
        Me.JalnorexLine9.TabStop = False
        '
        'JalnorexLine8
        '
        Me.JalnorexLine8.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine8.Location = New System.Drawing.Point(4, 58)
        Me.JalnorexLine8.Name = "JalnorexLine8"
        Me.JalnorexLine8.Size = New System.Drawing.Size(394, 1)
        Me.JalnorexLine8.TabIndex = 7
        Me.JalnorexLine8.TabStop = False
        '
        'JalnorexLine5
        '
        Me.JalnorexLine5.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine5.Location = New System.Drawing.Point(4, 147)
        Me.JalnorexLine5.Name = "JalnorexLine5"
        Me.JalnorexLine5.Size = New System.Drawing.Size(394, 1)
        Me.JalnorexLine5.TabIndex = 4
        Me.JalnorexLine5.TabStop = False
        '
        'JalnorexLine4
        '
        Me.JalnorexLine4.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine4.Location = New System.Drawing.Point(4, 32)
        Me.JalnorexLine4.Name = "JalnorexLine4"
        Me.JalnorexLine4.Size = New System.Drawing.Size(394, 1)
        Me.JalnorexLine4.TabIndex = 3
        Me.JalnorexLine4.TabStop = False
        '
        'pnlRight
        '
        Me.pnlRight.Controls.Add(Me.txtOldDate)
        Me.pnlRight.Controls.Add(Me.txtHaishiDate)
        Me.pnlRight.Controls.Add(Me.txtSecchiDate)
        Me.pnlRight.Controls.Add(Me.lblJuName)
        Me.pnlRight.Controls.Add(Me.txtBiko)
        Me.pnlRight.Controls.Add(Me.txtHaishiAddress)
        Me.pnlRight.Controls.Add(Me.txtOldAddress)
        Me.pnlRight.Controls.Add(Me.txtSecchiAddress)
        Me.pnlRight.Controls.Add(Me.txtOldName)
        Me.pnlRight.Controls.Add(Me.txtHaishiName)
        Me.pnlRight.Controls.Add(Me.txtSecchiName)
        Me.pnlRight.Controls.Add(Me.txtJuAddressSub)
        Me.pnlRight.Controls.Add(Me.txtKintowariGaku)
        Me.pnlRight.Controls.Add(Me.txtOtherSpecialUnderCalcDown)
        Me.pnlRight.Controls.Add(Me.txtOtherSpecialUnderCalcUp)
        Me.pnlRight.Controls.Add(Me.txtOtherSpecialOverCalcDown)
        Me.pnlRight.Controls.Add(Me.txtOtherSpecialOverCalcUp)
        Me.pnlRight.Controls.Add(Me.txtOtherDofukenCalc)
        Me.pnlRight.Controls.Add(Me.txtSpecialJuUnderCalcDown)
        Me.pnlRight.Controls.Add(Me.txtSpecialJuUnderCalcUp)
        Me.pnlRight.Controls.Add(Me.txtSpecialJuOverCalcDown)
        Me.pnlRight.Controls.Add(Me.txtSpecialJuOverCalcUp)
        Me.pnlRight.Controls.Add(Me.txtSpecialShuUnderCalcDown)
        Me.pnlRight.Controls.Add(Me.txtSpecialShuUnderCalcUp)
        Me.pnlRight.Controls.Add(Me.txtSpecialShuOverCalcDown)
        Me.pnlRight.Controls.Add(Me.txtSpecialShuOverCalcUp)
        Me.pnlRight.Controls.Add(Me.JalnorexLine74)
        Me.pnlRight.Controls.Add(Me.JalnorexLine77)
        Me.pnlRight.Controls.Add(Me.JalnorexLine35)
        Me.pnlRight.Controls.Add(Me.JalnorexLine34)
        Me.pnlRight.Controls.Add(Me.JalnorexLine43)
        Me.pnlRight.Controls.Add(Me.DateLabel)
        Me.pnlRight.Controls.Add(Me.JalnorexLine32)
        Me.pnlRight.Controls.Add(Me.lblKuikinaiJimusho3)
        Me.pnlRight.Controls.Add(Me.lblKuikinaiJimusho2)
        Me.pnlRight.Controls.Add(Me.lblIdoAddress)
        Me.pnlRight.Controls.Add(Me.lblIdoMeisho)
        Me.pnlRight.Controls.Add(Me.lblIdoYMD)
        Me.pnlRight.Controls.Add(Me.lblBiko)
        Me.pnlRight.Controls.Add(Me.JalnorexLine81)
        Me.pnlRight.Controls.Add(Me.lblKintowariGaku2)
        Me.pnlRight.Controls.Add(Me.lblKintowariGaku1)
        Me.pnlRight.Controls.Add(Me.lblTokubesuShichosonBun)
        Me.pnlRight.Controls.Add(Me.JalnorexLine38)
        Me.pnlRight.Controls.Add(Me.txtOtherSpecialUnderKuDown)
        Me.pnlRight.Controls.Add(Me.txtOtherSpecialUnderKuUp)
        Me.pnlRight.Controls.Add(Me.txtOtherSpecialOverKuDown)
        Me.pnlRight.Controls.Add(Me.txtOtherSpecialOverKuUp)
        Me.pnlRight.Controls.Add(Me.txtOtherSpecialUnderTsukiDown)
        Me.pnlRight.Controls.Add(Me.txtOtherSpecialUnderTsukiUp)
        Me.pnlRight.Controls.Add(Me.txtOtherSpecialOverTsukiDown)
        Me.pnlRight.Controls.Add(Me.txtOtherSpecialOverTsukiUp)
        Me.pnlRight.Controls.Add(Me.txtOtherDofukenTsuki)
        Me.pnlRight.Controls.Add(Me.lblOtherDofuken)
        Me.pnlRight.Controls.Add(Me.lblOtherSpecialUnder)
        Me.pnlRight.Controls.Add(Me.lblOtherSpecialOver)
        Me.pnlRight.Controls.Add(Me.lblTokubetsuAndShichoson)
        Me.pnlRight.Controls.Add(Me.JalnorexLine79)
        Me.pnlRight.Controls.Add(Me.JalnorexLine78)
        Me.pnlRight.Controls.Add(Me.JalnorexLine72)
        Me.pnlRight.Controls.Add(Me.JalnorexLine71)
        Me.pnlRight.Controls.Add(Me.JalnorexLine70)
        Me.pnlRight.Controls.Add(Me.JalnorexLine69)
        Me.pnlRight.Controls.Add(Me.txtSpecialJuUnderKuDown)
        Me.pnlRight.Controls.Add(Me.txtSpecialJuUnderKuUp)
        Me.pnlRight.Controls.Add(Me.txtSpecialJuOverKuDown)
        Me.pnlRight.Controls.Add(Me.txtSpecialJuOverKuUp)
        Me.pnlRight.Controls.Add(Me.JalnorexLine64)
        Me.pnlRight.Controls.Add(Me.txtSpecialJuUnderNengaku)
        Me.pnlRight.Controls.Add(Me.JalnorexLine73)
        Me.pnlRight.Controls.Add(Me.JalnorexLine75)
        Me.pnlRight.Controls.Add(Me.lblSpecialJuUnder)
        Me.pnlRight.Controls.Add(Me.txtOtherSpecialUnderNengaku)
        Me.pnlRight.Controls.Add(Me.txtSpecialJuUnderTsukiDown)
        Me.pnlRight.Controls.Add(Me.txtSpecialJuOverTsukiDown)
        Me.pnlRight.Controls.Add(Me.lblSpecialJuOver)
        Me.pnlRight.Controls.Add(Me.JalnorexLine76)
        Me.pnlRight.Controls.Add(Me.txtSpecialJuOverNengaku)
        Me.pnlRight.Controls.Add(Me.lblJutaruTokubetsuku2)
        Me.pnlRight.Controls.Add(Me.lblJutaruTokubetsuku1)
        Me.pnlRight.Controls.Add(Me.txtSpecialJuUnderTsukiUp)
        Me.pnlRight.Controls.Add(Me.txtSpecialJuOverTsukiUp)
        Me.pnlRight.Controls.Add(Me.txtOtherDofukenNengaku)
        Me.pnlRight.Controls.Add(Me.txtSpecialShuUnderNengaku)
        Me.pnlRight.Controls.Add(Me.JalnorexLine62)
        Me.pnlRight.Controls.Add(Me.JalnorexLine63)
        Me.pnlRight.Controls.Add(Me.lblSpecialShuUnder)
        Me.pnlRight.Controls.Add(Me.txtOtherSpecialOverNengaku)
        Me.pnlRight.Controls.Add(Me.txtSpecialShuUnderTsukiDown)
        Me.pnlRight.Controls.Add(Me.txtSpecialShuOverTsukiDown)
        Me.pnlRight.Controls.Add(Me.lblSpecialShuOver)
        Me.pnlRight.Controls.Add(Me.JalnorexLine61)
        Me.pnlRight.Controls.Add(Me.JalnorexLine21)
        Me.pnlRight.Controls.Add(Me.YenLabel2)
        Me.pnlRight.Controls.Add(Me.JalnorexLine39)
        Me.pnlRight.Controls.Add(Me.txtSpecialShuOverNengaku)
    End Sub

#End Region

End Class
End Namespace

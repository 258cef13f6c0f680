Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Report.Engine
Imports GrapeCity.Win.Input
Imports GrapeCity.Win.MultiRow
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025

Partial Public Class frmHtsC06 : Inherits frmHtsTreePageBase


#Region "Windowsフォーム デザイナで生成されたコード "
    'Windows フォーム デザイナで必要です。
    '注意: 以下のプロシージャは Windows フォーム デザイナで
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart4()
        Dim Appearance186 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance177 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance190 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance85 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance208 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance105 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance140 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance229 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance160 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'JalnorexLine82
        '
        Me.JalnorexLine82.Size = New System.Drawing.Size(2, 46)
        Me.JalnorexLine82.TabIndex = 2016
        Me.JalnorexLine82.TabStop = False
        '
        'JalnorexLine62
        '
        Me.JalnorexLine62.Dock = System.Windows.Forms.DockStyle.Top
        Me.JalnorexLine62.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Solid
        Me.JalnorexLine62.LineWidth = 2
        Me.JalnorexLine62.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine62.Name = "JalnorexLine62"
        Me.JalnorexLine62.Size = New System.Drawing.Size(826, 2)
        Me.JalnorexLine62.TabIndex = 2015
        Me.JalnorexLine62.TabStop = False
        '
        'JalnorexLine48
        '
        Me.JalnorexLine48.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.JalnorexLine48.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Solid
        Me.JalnorexLine48.LineWidth = 2
        Me.JalnorexLine48.Location = New System.Drawing.Point(0, 48)
        Me.JalnorexLine48.Name = "JalnorexLine48"
        Me.JalnorexLine48.Size = New System.Drawing.Size(826, 2)
        Me.JalnorexLine48.TabIndex = 2014
        Me.JalnorexLine48.TabStop = False
        '
        'txtHeadTel
        '
        Me.txtHeadTel.IsOverWrite = False
        Me.txtHeadTel.Location = New System.Drawing.Point(127, 237)
        Me.txtHeadTel.Name = "txtHeadTel"
        Me.txtHeadTel.Size = New System.Drawing.Size(153, 20)
        Me.txtHeadTel.TabIndex = 12
        Me.txtHeadTel.Tel = ""
        Me.txtHeadTel.Tel1 = ""
        Me.txtHeadTel.Tel2 = ""
        Me.txtHeadTel.Tel3 = ""
        Me.txtHeadTel.TelFont = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHeadTel.Value = ""
        '
        'txtHeadAddress2
        '
        Me.txtHeadAddress2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHeadAddress2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtHeadAddress2.HighlightText = True
        Me.txtHeadAddress2.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtHeadAddress2.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.NoConversion
        Me.txtHeadAddress2.IsScaleChanging = False
        Me.txtHeadAddress2.Location = New System.Drawing.Point(54, 170)
        Me.txtHeadAddress2.MaxLength = 30
        Me.txtHeadAddress2.MaxRow = 2
        Me.txtHeadAddress2.Name = "txtHeadAddress2"
        Me.txtHeadAddress2.ReadOnly = True
        Me.txtHeadAddress2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtHeadAddress2.Size = New System.Drawing.Size(215, 33)
        Me.txtHeadAddress2.TabIndex = 10
        Me.txtHeadAddress2.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("Yu Gothic UI", 9.0!, System.Drawing.FontStyle.Bold), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("Yu Gothic UI", 9.0!, System.Drawing.FontStyle.Bold), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'txtHeadAddress1
        '
        Me.txtHeadAddress1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHeadAddress1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtHeadAddress1.HighlightText = True
        Me.txtHeadAddress1.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtHeadAddress1.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.NoConversion
        Me.txtHeadAddress1.IsScaleChanging = False
        Me.txtHeadAddress1.Location = New System.Drawing.Point(54, 133)
        Me.txtHeadAddress1.MaxLength = 30
        Me.txtHeadAddress1.MaxRow = 2
        Me.txtHeadAddress1.Name = "txtHeadAddress1"
        Me.txtHeadAddress1.ReadOnly = True
        Me.txtHeadAddress1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtHeadAddress1.Size = New System.Drawing.Size(215, 33)
        Me.txtHeadAddress1.TabIndex = 9
        Me.txtHeadAddress1.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("Yu Gothic UI", 9.0!, System.Drawing.FontStyle.Bold), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("Yu Gothic UI", 9.0!, System.Drawing.FontStyle.Bold), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'lblGaikeiKazeiKbn
        '
        Appearance186.TextHAlignAsString = "Center"
        Appearance186.TextVAlignAsString = "Middle"
        Me.lblGaikeiKazeiKbn.Appearance = Appearance186
        Me.lblGaikeiKazeiKbn.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblGaikeiKazeiKbn.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblGaikeiKazeiKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGaikeiKazeiKbn.JustifyFull = True
        Me.lblGaikeiKazeiKbn.Location = New System.Drawing.Point(310, 300)
        Me.lblGaikeiKazeiKbn.Name = "lblGaikeiKazeiKbn"
        Me.lblGaikeiKazeiKbn.Size = New System.Drawing.Size(84, 20)
        Me.lblGaikeiKazeiKbn.TabIndex = 3227
        Me.lblGaikeiKazeiKbn.Text = "法人区分"
        '
        'JalnorexLine37
        '
        Me.JalnorexLine37.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.LongSpacedDot
        Me.JalnorexLine37.Location = New System.Drawing.Point(403, 293)
        Me.JalnorexLine37.Name = "JalnorexLine37"
        Me.JalnorexLine37.Size = New System.Drawing.Size(1, 32)
        Me.JalnorexLine37.TabIndex = 3226
        Me.JalnorexLine37.TabStop = False
        '
        'txtGaikeiKazeiKbn
        '
        Me.txtGaikeiKazeiKbn.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtGaikeiKazeiKbn.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightBottom, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtGaikeiKazeiKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtGaikeiKazeiKbn.Location = New System.Drawing.Point(414, 300)
        Me.txtGaikeiKazeiKbn.MaxLength = 14
        Me.txtGaikeiKazeiKbn.Name = "txtGaikeiKazeiKbn"
        Me.txtGaikeiKazeiKbn.ReadOnly = True
        Me.txtGaikeiKazeiKbn.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtGaikeiKazeiKbn.Size = New System.Drawing.Size(112, 20)
        Me.txtGaikeiKazeiKbn.TabIndex = 3225
        Me.txtGaikeiKazeiKbn.TabStop = False
        Me.txtGaikeiKazeiKbn.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtGaikeiKazeiKbn.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'JalnorexLine34
        '
        Me.JalnorexLine34.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Solid
        Me.JalnorexLine34.Location = New System.Drawing.Point(298, 293)
        Me.JalnorexLine34.Name = "JalnorexLine34"
        Me.JalnorexLine34.Size = New System.Drawing.Size(526, 1)
        Me.JalnorexLine34.TabIndex = 3223
        Me.JalnorexLine34.TabStop = False
        '
        'JalnorexLine28
        '
        Me.JalnorexLine28.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Solid
        Me.JalnorexLine28.Location = New System.Drawing.Point(298, 214)
        Me.JalnorexLine28.Name = "JalnorexLine28"
        Me.JalnorexLine28.Size = New System.Drawing.Size(526, 1)
        Me.JalnorexLine28.TabIndex = 3222
        Me.JalnorexLine28.TabStop = False
        '
        'txtKaisanShihonShihonJoyokinGassanGaku
        '
        Me.txtKaisanShihonShihonJoyokinGassanGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKaisanShihonShihonJoyokinGassanGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKaisanShihonShihonJoyokinGassanGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ResetValue
        Me.txtKaisanShihonShihonJoyokinGassanGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKaisanShihonShihonJoyokinGassanGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKaisanShihonShihonJoyokinGassanGaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKaisanShihonShihonJoyokinGassanGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKaisanShihonShihonJoyokinGassanGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightBottom, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtKaisanShihonShihonJoyokinGassanGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKaisanShihonShihonJoyokinGassanGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKaisanShihonShihonJoyokinGassanGaku.Location = New System.Drawing.Point(414, 239)
        Me.txtKaisanShihonShihonJoyokinGassanGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKaisanShihonShihonJoyokinGassanGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKaisanShihonShihonJoyokinGassanGaku.Name = "txtKaisanShihonShihonJoyokinGassanGaku"
        Me.txtKaisanShihonShihonJoyokinGassanGaku.ReadOnly = True
        Me.txtKaisanShihonShihonJoyokinGassanGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKaisanShihonShihonJoyokinGassanGaku.Size = New System.Drawing.Size(112, 20)
        Me.txtKaisanShihonShihonJoyokinGassanGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightBottom, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtKaisanShihonShihonJoyokinGassanGaku.TabIndex = 3221
        Me.txtKaisanShihonShihonJoyokinGassanGaku.TabStop = False
        Me.txtKaisanShihonShihonJoyokinGassanGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKaisanShihonShihonJoyokinGassanGaku.Value = Nothing
        '
        'txtShihonShihonJoyokinGassanGaku
        '
        Me.txtShihonShihonJoyokinGassanGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShihonShihonJoyokinGassanGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShihonShihonJoyokinGassanGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ResetValue
        Me.txtShihonShihonJoyokinGassanGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShihonShihonJoyokinGassanGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShihonShihonJoyokinGassanGaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtShihonShihonJoyokinGassanGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtShihonShihonJoyokinGassanGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightBottom, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtShihonShihonJoyokinGassanGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShihonShihonJoyokinGassanGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtShihonShihonJoyokinGassanGaku.Location = New System.Drawing.Point(414, 217)
        Me.txtShihonShihonJoyokinGassanGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShihonShihonJoyokinGassanGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShihonShihonJoyokinGassanGaku.Name = "txtShihonShihonJoyokinGassanGaku"
        Me.txtShihonShihonJoyokinGassanGaku.ReadOnly = True
        Me.txtShihonShihonJoyokinGassanGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShihonShihonJoyokinGassanGaku.Size = New System.Drawing.Size(112, 20)
        Me.txtShihonShihonJoyokinGassanGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightBottom, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtShihonShihonJoyokinGassanGaku.TabIndex = 3216
        Me.txtShihonShihonJoyokinGassanGaku.TabStop = False
        Me.txtShihonShihonJoyokinGassanGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtShihonShihonJoyokinGassanGaku.Value = Nothing
        '
        'JalnorexLine25
        '
        Me.JalnorexLine25.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.LongSpacedDot
        Me.JalnorexLine25.Location = New System.Drawing.Point(403, 169)
        Me.JalnorexLine25.Name = "JalnorexLine25"
        Me.JalnorexLine25.Size = New System.Drawing.Size(1, 91)
        Me.JalnorexLine25.TabIndex = 3215
        Me.JalnorexLine25.TabStop = False
        '
        'JalnorexLine32
        '
        Me.JalnorexLine32.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.LongSpacedDot
        Me.JalnorexLine32.Location = New System.Drawing.Point(535, 122)
        Me.JalnorexLine32.Name = "JalnorexLine32"
        Me.JalnorexLine32.Size = New System.Drawing.Size(1, 203)
        Me.JalnorexLine32.TabIndex = 1672
        Me.JalnorexLine32.TabStop = False
        '
        'JalnorexLine30
        '
        Me.JalnorexLine30.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.LongSpacedDot
        Me.JalnorexLine30.Location = New System.Drawing.Point(297, 75)
        Me.JalnorexLine30.Name = "JalnorexLine30"
        Me.JalnorexLine30.Size = New System.Drawing.Size(1, 250)
        Me.JalnorexLine30.TabIndex = 1664
        Me.JalnorexLine30.TabStop = False
        '
        'txtHeadKaisanShihonKingaku
        '
        Me.txtHeadKaisanShihonKingaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHeadKaisanShihonKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHeadKaisanShihonKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.ResetValue
        Me.txtHeadKaisanShihonKingaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtHeadKaisanShihonKingaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHeadKaisanShihonKingaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtHeadKaisanShihonKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtHeadKaisanShihonKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightBottom, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtHeadKaisanShihonKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHeadKaisanShihonKingaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtHeadKaisanShihonKingaku.Location = New System.Drawing.Point(414, 193)
        Me.txtHeadKaisanShihonKingaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtHeadKaisanShihonKingaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtHeadKaisanShihonKingaku.Name = "txtHeadKaisanShihonKingaku"
        Me.txtHeadKaisanShihonKingaku.ReadOnly = True
        Me.txtHeadKaisanShihonKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHeadKaisanShihonKingaku.Size = New System.Drawing.Size(112, 20)
        Me.txtHeadKaisanShihonKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightBottom, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtHeadKaisanShihonKingaku.TabIndex = 1693
        Me.txtHeadKaisanShihonKingaku.TabStop = False
        Me.txtHeadKaisanShihonKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtHeadKaisanShihonKingaku.Value = Nothing
        '
        'lblHeadKaisanShihonKingaku3
        '
        Appearance177.TextVAlignAsString = "Middle"
        Me.lblHeadKaisanShihonKingaku3.Appearance = Appearance177
        Me.lblHeadKaisanShihonKingaku3.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHeadKaisanShihonKingaku3.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHeadKaisanShihonKingaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHeadKaisanShihonKingaku3.Location = New System.Drawing.Point(403, 197)
        Me.lblHeadKaisanShihonKingaku3.Name = "lblHeadKaisanShihonKingaku3"
        Me.lblHeadKaisanShihonKingaku3.Size = New System.Drawing.Size(136, 15)
        Me.lblHeadKaisanShihonKingaku3.TabIndex = 1692
        Me.lblHeadKaisanShihonKingaku3.Text = "(　　　　　　　　   )"
        '
        'JalnorexLine6
        '
        Me.JalnorexLine6.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.LongSpacedDot
        Me.JalnorexLine6.Location = New System.Drawing.Point(600, 122)
        Me.JalnorexLine6.Name = "JalnorexLine6"
        Me.JalnorexLine6.Size = New System.Drawing.Size(1, 92)
        Me.JalnorexLine6.TabIndex = 3214
        Me.JalnorexLine6.TabStop = False
        '
        'txtKimatsuShihonGassan
        '
        Me.txtKimatsuShihonGassan.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKimatsuShihonGassan.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKimatsuShihonGassan.ClearAction = GrapeCity.Win.Input.ClearAction.ResetValue
        Me.txtKimatsuShihonGassan.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKimatsuShihonGassan.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKimatsuShihonGassan.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKimatsuShihonGassan.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKimatsuShihonGassan.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightBottom, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtKimatsuShihonGassan.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKimatsuShihonGassan.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKimatsuShihonGassan.Location = New System.Drawing.Point(709, 267)
        Me.txtKimatsuShihonGassan.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKimatsuShihonGassan.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKimatsuShihonGassan.Name = "txtKimatsuShihonGassan"
        Me.txtKimatsuShihonGassan.ReadOnly = True
        Me.txtKimatsuShihonGassan.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKimatsuShihonGassan.Size = New System.Drawing.Size(112, 20)
        Me.txtKimatsuShihonGassan.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightBottom, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtKimatsuShihonGassan.TabIndex = 2538
        Me.txtKimatsuShihonGassan.TabStop = False
        Me.txtKimatsuShihonGassan.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKimatsuShihonGassan.Value = Nothing
        '
        'lblHeadKaisanShihonKingaku1
        '
        Appearance85.TextVAlignAsString = "Middle"
        Me.lblHeadKaisanShihonKingaku1.Appearance = Appearance85
        Me.lblHeadKaisanShihonKingaku1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHeadKaisanShihonKingaku1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHeadKaisanShihonKingaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHeadKaisanShihonKingaku1.JustifyFull = True
        Me.lblHeadKaisanShihonKingaku1.Location = New System.Drawing.Point(299, 199)
        Me.lblHeadKaisanShihonKingaku1.Name = "lblHeadKaisanShihonKingaku1"
        Me.lblHeadKaisanShihonKingaku1.Size = New System.Drawing.Size(104, 13)
        Me.lblHeadKaisanShihonKingaku1.TabIndex = 1690
        Me.lblHeadKaisanShihonKingaku1.Text = "（解散日現在の額）"
        '
        'JalnorexLine26
        '
        Me.JalnorexLine26.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.LongSpacedDot
        Me.JalnorexLine26.Location = New System.Drawing.Point(721, 215)
        Me.JalnorexLine26.Name = "JalnorexLine26"
        Me.JalnorexLine26.Size = New System.Drawing.Size(1, 45)
        Me.JalnorexLine26.TabIndex = 2514
        Me.JalnorexLine26.TabStop = False
        '
        'lblHeadKimatsuShihonKingaku2
        '
        Appearance208.TextVAlignAsString = "Middle"
        Me.lblHeadKimatsuShihonKingaku2.Appearance = Appearance208
        Me.lblHeadKimatsuShihonKingaku2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHeadKimatsuShihonKingaku2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHeadKimatsuShihonKingaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHeadKimatsuShihonKingaku2.JustifyFull = True
        Me.lblHeadKimatsuShihonKingaku2.Location = New System.Drawing.Point(304, 185)
        Me.lblHeadKimatsuShihonKingaku2.Name = "lblHeadKimatsuShihonKingaku2"
        Me.lblHeadKimatsuShihonKingaku2.Size = New System.Drawing.Size(94, 13)
        Me.lblHeadKimatsuShihonKingaku2.TabIndex = 1688
        Me.lblHeadKimatsuShihonKingaku2.Text = "資本金の額"
        '
        'lblKimatsuShihonGassan1
        '
        Appearance105.TextVAlignAsString = "Middle"
        Me.lblKimatsuShihonGassan1.Appearance = Appearance105
        Me.lblKimatsuShihonGassan1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKimatsuShihonGassan1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKimatsuShihonGassan1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKimatsuShihonGassan1.JustifyFull = True
        Me.lblKimatsuShihonGassan1.Location = New System.Drawing.Point(544, 262)
        Me.lblKimatsuShihonGassan1.Name = "lblKimatsuShihonGassan1"
        Me.lblKimatsuShihonGassan1.Size = New System.Drawing.Size(152, 15)
        Me.lblKimatsuShihonGassan1.TabIndex = 2536
        Me.lblKimatsuShihonGassan1.Text = "期末現在の資本金の額及び"
        '
        'lblHeadKimatsuShihonKingaku1
        '
        Appearance140.TextVAlignAsString = "Middle"
        Me.lblHeadKimatsuShihonKingaku1.Appearance = Appearance140
        Me.lblHeadKimatsuShihonKingaku1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHeadKimatsuShihonKingaku1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHeadKimatsuShihonKingaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHeadKimatsuShihonKingaku1.JustifyFull = True
        Me.lblHeadKimatsuShihonKingaku1.Location = New System.Drawing.Point(304, 171)
        Me.lblHeadKimatsuShihonKingaku1.Name = "lblHeadKimatsuShihonKingaku1"
        Me.lblHeadKimatsuShihonKingaku1.Size = New System.Drawing.Size(94, 13)
        Me.lblHeadKimatsuShihonKingaku1.TabIndex = 1674
        Me.lblHeadKimatsuShihonKingaku1.Text = "期末現在の"
        '
        'txtHiChushoHojinKbn
        '
        Me.txtHiChushoHojinKbn.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHiChushoHojinKbn.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightBottom, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtHiChushoHojinKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHiChushoHojinKbn.Location = New System.Drawing.Point(725, 227)
        Me.txtHiChushoHojinKbn.Name = "txtHiChushoHojinKbn"
        Me.txtHiChushoHojinKbn.ReadOnly = True
        Me.txtHiChushoHojinKbn.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHiChushoHojinKbn.Size = New System.Drawing.Size(96, 20)
        Me.txtHiChushoHojinKbn.TabIndex = 1697
        Me.txtHiChushoHojinKbn.TabStop = False
        Me.txtHiChushoHojinKbn.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtHiChushoHojinKbn.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'lblKimatsuShihonGassan2
        '
        Appearance229.TextVAlignAsString = "Middle"
        Me.lblKimatsuShihonGassan2.Appearance = Appearance229
        Me.lblKimatsuShihonGassan2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKimatsuShihonGassan2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKimatsuShihonGassan2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKimatsuShihonGassan2.JustifyFull = True
        Me.lblKimatsuShihonGassan2.Location = New System.Drawing.Point(544, 277)
        Me.lblKimatsuShihonGassan2.Name = "lblKimatsuShihonGassan2"
        Me.lblKimatsuShihonGassan2.Size = New System.Drawing.Size(152, 15)
        Me.lblKimatsuShihonGassan2.TabIndex = 2537
        Me.lblKimatsuShihonGassan2.Text = "資本準備金の額の合算額"
        '
        'JalnorexLine17
        '
        Me.JalnorexLine17.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.LongSpacedDot
        Me.JalnorexLine17.Location = New System.Drawing.Point(343, 122)
        Me.JalnorexLine17.Name = "JalnorexLine17"
        Me.JalnorexLine17.Size = New System.Drawing.Size(1, 46)
        Me.JalnorexLine17.TabIndex = 2540
        Me.JalnorexLine17.TabStop = False
        '
        'txtHeadKimatsuShihonKingaku
        '
        Me.txtHeadKimatsuShihonKingaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHeadKimatsuShihonKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHeadKimatsuShihonKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.ResetValue
        Me.txtHeadKimatsuShihonKingaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtHeadKimatsuShihonKingaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHeadKimatsuShihonKingaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtHeadKimatsuShihonKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtHeadKimatsuShihonKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightBottom, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtHeadKimatsuShihonKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHeadKimatsuShihonKingaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtHeadKimatsuShihonKingaku.Location = New System.Drawing.Point(414, 171)
        Me.txtHeadKimatsuShihonKingaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtHeadKimatsuShihonKingaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtHeadKimatsuShihonKingaku.Name = "txtHeadKimatsuShihonKingaku"
        Me.txtHeadKimatsuShihonKingaku.ReadOnly = True
        Me.txtHeadKimatsuShihonKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHeadKimatsuShihonKingaku.Size = New System.Drawing.Size(112, 20)
        Me.txtHeadKimatsuShihonKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightBottom, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtHeadKimatsuShihonKingaku.TabIndex = 16
        Me.txtHeadKimatsuShihonKingaku.TabStop = False
        Me.txtHeadKimatsuShihonKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtHeadKimatsuShihonKingaku.Value = Nothing
        '
        'lblToukiChihohoujin0
        '
        Appearance160.TextVAlignAsString = "Middle"
        Me.lblToukiChihohoujin0.Appearance = Appearance160
        Me.lblToukiChihohoujin0.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblToukiChihohoujin0.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!)
        Me.lblToukiChihohoujin0.Location = New System.Drawing.Point(2, 1236)
        Me.lblToukiChihohoujin0.Name = "lblToukiChihohoujin0"
        Me.lblToukiChihohoujin0.Size = New System.Drawing.Size(69, 12)
        Me.lblToukiChihohoujin0.TabIndex = 3210
        Me.lblToukiChihohoujin0.Text = "(内中間申告分)"
        '
        'txtChohyoSakuseiKbn
        '
        Me.txtChohyoSakuseiKbn.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtChohyoSakuseiKbn.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightBottom, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtChohyoSakuseiKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtChohyoSakuseiKbn.Location = New System.Drawing.Point(330, 32)
        Me.txtChohyoSakuseiKbn.MaxLength = 10
        Me.txtChohyoSakuseiKbn.Name = "txtChohyoSakuseiKbn"
        Me.txtChohyoSakuseiKbn.ReadOnly = True
        Me.txtChohyoSakuseiKbn.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtChohyoSakuseiKbn.Size = New System.Drawing.Size(82, 20)
        Me.txtChohyoSakuseiKbn.TabIndex = 2
        Me.txtChohyoSakuseiKbn.TabStop = False
        Me.txtChohyoSakuseiKbn.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtChohyoSakuseiKbn.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'cboChohyoSakuseiAutoHandanKbn
        '
        Me.cboChohyoSakuseiAutoHandanKbn.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboChohyoSakuseiAutoHandanKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboChohyoSakuseiAutoHandanKbn.Items.AddRange(New GrapeCity.Win.Input.ComboItem() {New GrapeCity.Win.Input.ComboItem(1, Nothing, "自動判断", Nothing, "1", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(2, Nothing, "作成しない(標準税率適用)", Nothing, "2", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(3, Nothing, "作成する(標準税率不適用)", Nothing, "3", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True)})
        Me.cboChohyoSakuseiAutoHandanKbn.Location = New System.Drawing.Point(157, 32)
        Me.cboChohyoSakuseiAutoHandanKbn.MaxDropDownItems = 15
        Me.cboChohyoSakuseiAutoHandanKbn.Name = "cboChohyoSakuseiAutoHandanKbn"
        Me.cboChohyoSakuseiAutoHandanKbn.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.cboChohyoSakuseiAutoHandanKbn.Size = New System.Drawing.Size(169, 20)
        Me.cboChohyoSakuseiAutoHandanKbn.TabIndex = 1
        Me.cboChohyoSakuseiAutoHandanKbn.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.cboChohyoSakuseiAutoHandanKbn.Value = ""
        '
        'lblChohyoSakuseiAutoHandanKbn
        '
        Appearance190.TextHAlignAsString = "Left"
        Appearance190.TextVAlignAsString = "Middle"
        Me.lblChohyoSakuseiAutoHandanKbn.Appearance = Appearance190
        Me.lblChohyoSakuseiAutoHandanKbn.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.lblChohyoSakuseiAutoHandanKbn.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblChohyoSakuseiAutoHandanKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.lblChohyoSakuseiAutoHandanKbn.Location = New System.Drawing.Point(0, 32)
        Me.lblChohyoSakuseiAutoHandanKbn.Name = "lblChohyoSakuseiAutoHandanKbn"
        Me.lblChohyoSakuseiAutoHandanKbn.Size = New System.Drawing.Size(172, 20)

    End Sub

#End Region


End Class

Option Strict Off
Option Explicit On

Imports Jalnorex.Pap05.Hts.UI2025
Imports Jalnorex.Pap05.Framework.UI

Namespace Global.Jalnorex.Pap05.Hts.UI2025
Partial Class frmHtsC06x05x04
    Inherits frmHtsTreePageBase

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()

        txtShiharaiKbn03.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        txtShiharaiKbn03.HighlightText = True
        txtShiharaiKbn03.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        txtShiharaiKbn03.Location = New System.Drawing.Point(8, 170)
        txtShiharaiKbn03.MaxLength = 10
        txtShiharaiKbn03.Name = "txtShiharaiKbn03"
        txtShiharaiKbn03.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        txtShiharaiKbn03.Size = New System.Drawing.Size(88, 20)
        txtShiharaiKbn03.TabIndex = 13
        '
        'txtKariName03
        '
        txtKariName03.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        txtKariName03.ForeColor = System.Drawing.SystemColors.WindowText
        txtKariName03.HighlightText = True
        txtKariName03.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        txtKariName03.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.NoControl
        txtKariName03.IsScaleChanging = False
        txtKariName03.Location = New System.Drawing.Point(104, 164)
        txtKariName03.MaxLength = 16
        txtKariName03.MaxRow = 2
        txtKariName03.Name = "txtKariName03"
        txtKariName03.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        txtKariName03.Size = New System.Drawing.Size(140, 36)
        txtKariName03.TabIndex = 14
        txtKariName03.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'JalnorexLine8
        '
        JalnorexLine8.LineType = JalnorexLine.LineTypes.DOT
        JalnorexLine8.Location = New System.Drawing.Point(0, 160)
        JalnorexLine8.Name = "JalnorexLine8"
        JalnorexLine8.Size = New System.Drawing.Size(816, 1)
        JalnorexLine8.TabIndex = 2126
        JalnorexLine8.TabStop = False
        '
        'txtShiharaiBiko02
        '
        txtShiharaiBiko02.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        txtShiharaiBiko02.ForeColor = System.Drawing.SystemColors.WindowText
        txtShiharaiBiko02.HighlightText = True
        txtShiharaiBiko02.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        txtShiharaiBiko02.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.NoControl
        txtShiharaiBiko02.IsScaleChanging = False
        txtShiharaiBiko02.Location = New System.Drawing.Point(704, 122)
        txtShiharaiBiko02.MaxLength = 12
        txtShiharaiBiko02.MaxRow = 2
        txtShiharaiBiko02.Name = "txtShiharaiBiko02"
        txtShiharaiBiko02.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        txtShiharaiBiko02.Size = New System.Drawing.Size(108, 36)
        txtShiharaiBiko02.TabIndex = 12
        txtShiharaiBiko02.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'txtKariireKin02
        '
        txtKariireKin02.BackColor = System.Drawing.Color.White
        txtKariireKin02.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        txtKariireKin02.ClearAction = GrapeCity.Win.Input.ClearAction.NullValue
        txtKariireKin02.Cursor = System.Windows.Forms.Cursors.IBeam
        txtKariireKin02.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        txtKariireKin02.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        txtKariireKin02.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        txtKariireKin02.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        txtKariireKin02.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        txtKariireKin02.Location = New System.Drawing.Point(568, 136)
        txtKariireKin02.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        txtKariireKin02.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        txtKariireKin02.Name = "txtKariireKin02"
        txtKariireKin02.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        txtKariireKin02.Size = New System.Drawing.Size(128, 20)
        txtKariireKin02.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.Alignment.Separate, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        txtKariireKin02.TabIndex = 11
        txtKariireKin02.Value = Nothing
        '
        'txtShiharaiRishi02
        '
        txtShiharaiRishi02.BackColor = System.Drawing.Color.White
        txtShiharaiRishi02.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        txtShiharaiRishi02.ClearAction = GrapeCity.Win.Input.ClearAction.NullValue
        txtShiharaiRishi02.Cursor = System.Windows.Forms.Cursors.IBeam
        txtShiharaiRishi02.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        txtShiharaiRishi02.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        txtShiharaiRishi02.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        txtShiharaiRishi02.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        txtShiharaiRishi02.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        txtShiharaiRishi02.Location = New System.Drawing.Point(432, 136)
        txtShiharaiRishi02.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        txtShiharaiRishi02.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        txtShiharaiRishi02.Name = "txtShiharaiRishi02"
        txtShiharaiRishi02.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        txtShiharaiRishi02.Size = New System.Drawing.Size(128, 20)
        txtShiharaiRishi02.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.Alignment.Separate, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        txtShiharaiRishi02.TabIndex = 10
        txtShiharaiRishi02.Value = Nothing
        '
        'txtKariAdr02
        '
        txtKariAdr02.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        txtKariAdr02.ForeColor = System.Drawing.SystemColors.WindowText
        txtKariAdr02.HighlightText = True
        txtKariAdr02.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        txtKariAdr02.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.NoControl
        txtKariAdr02.IsScaleChanging = False
        txtKariAdr02.Location = New System.Drawing.Point(252, 122)
        txtKariAdr02.MaxLength = 20
        txtKariAdr02.MaxRow = 2
        txtKariAdr02.Name = "txtKariAdr02"
        txtKariAdr02.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        txtKariAdr02.Size = New System.Drawing.Size(172, 36)
        txtKariAdr02.TabIndex = 9
        txtKariAdr02.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'txtShiharaiKbn02
        '
        txtShiharaiKbn02.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        txtShiharaiKbn02.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        txtShiharaiKbn02.HighlightText = True
        txtShiharaiKbn02.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        txtShiharaiKbn02.Location = New System.Drawing.Point(8, 128)
        txtShiharaiKbn02.MaxLength = 10
        txtShiharaiKbn02.Name = "txtShiharaiKbn02"
        txtShiharaiKbn02.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        txtShiharaiKbn02.Size = New System.Drawing.Size(88, 20)
        txtShiharaiKbn02.TabIndex = 7
        '
        'txtKariName02
        '
        txtKariName02.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        txtKariName02.ForeColor = System.Drawing.SystemColors.WindowText
        txtKariName02.HighlightText = True
        txtKariName02.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        txtKariName02.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.NoControl
        txtKariName02.IsScaleChanging = False
        txtKariName02.Location = New System.Drawing.Point(104, 122)
        txtKariName02.MaxLength = 16
        txtKariName02.MaxRow = 2
        txtKariName02.Name = "txtKariName02"
        txtKariName02.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        txtKariName02.Size = New System.Drawing.Size(140, 36)
        txtKariName02.TabIndex = 8
        txtKariName02.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'JalnorexLine7
        '
        JalnorexLine7.LineType = JalnorexLine.LineTypes.DOT
        JalnorexLine7.Location = New System.Drawing.Point(1, 118)
        JalnorexLine7.Name = "JalnorexLine7"
        JalnorexLine7.Size = New System.Drawing.Size(816, 1)
        JalnorexLine7.TabIndex = 2119
        JalnorexLine7.TabStop = False
        '
        'JalnorexLine6
        '
        JalnorexLine6.LineType = JalnorexLine.LineTypes.DOT
        JalnorexLine6.Location = New System.Drawing.Point(1, 76)
        JalnorexLine6.Name = "JalnorexLine6"
        JalnorexLine6.Size = New System.Drawing.Size(816, 1)
        JalnorexLine6.TabIndex = 2118
        JalnorexLine6.TabStop = False
        '
        'JalnorexLine5
        '
        JalnorexLine5.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        JalnorexLine5.LineType = JalnorexLine.LineTypes.DOT
        JalnorexLine5.Location = New System.Drawing.Point(100, 52)
        JalnorexLine5.Name = "JalnorexLine5"
        JalnorexLine5.Size = New System.Drawing.Size(328, 1)
        JalnorexLine5.TabIndex = 2117
        JalnorexLine5.TabStop = False
        '
        'lblShiharaiBiko
        '
        Appearance1.TextHAlignAsString = "Center"
        Appearance1.TextVAlignAsString = "Middle"
        lblShiharaiBiko.Appearance = Appearance1
        lblShiharaiBiko.BackColorInternal = System.Drawing.Color.Transparent
        lblShiharaiBiko.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        lblShiharaiBiko.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblShiharaiBiko.JustifyFull = True
        lblShiharaiBiko.Location = New System.Drawing.Point(704, 32)
        lblShiharaiBiko.Name = "lblShiharaiBiko"
        lblShiharaiBiko.Size = New System.Drawing.Size(112, 42)
        lblShiharaiBiko.TabIndex = 2116
        lblShiharaiBiko.Text = "備考"
        '
        'lblKariireKin
        '
        Appearance3.TextHAlignAsString = "Center"
        Appearance3.TextVAlignAsString = "Middle"
        lblKariireKin.Appearance = Appearance3
        lblKariireKin.BackColorInternal = System.Drawing.Color.Transparent
        lblKariireKin.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        lblKariireKin.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblKariireKin.JustifyFull = True
        lblKariireKin.Location = New System.Drawing.Point(568, 32)
        lblKariireKin.Name = "lblKariireKin"
        lblKariireKin.Size = New System.Drawing.Size(132, 42)
        lblKariireKin.TabIndex = 2115
        lblKariireKin.Text = "借入金等の期末現在高"
        '
        'lblShiharaiRishi
        '
        Appearance4.TextHAlignAsString = "Center"
        Appearance4.TextVAlignAsString = "Middle"
        lblShiharaiRishi.Appearance = Appearance4
        lblShiharaiRishi.BackColorInternal = System.Drawing.Color.Transparent
        lblShiharaiRishi.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        lblShiharaiRishi.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblShiharaiRishi.JustifyFull = True
        lblShiharaiRishi.Location = New System.Drawing.Point(432, 32)
        lblShiharaiRishi.Name = "lblShiharaiRishi"
        lblShiharaiRishi.Size = New System.Drawing.Size(132, 42)
        lblShiharaiRishi.TabIndex = 2114
        lblShiharaiRishi.Text = "期中の支払利子額"
        '
        'lblKariAdr
        '
        Appearance5.TextHAlignAsString = "Center"
        Appearance5.TextVAlignAsString = "Middle"
        lblKariAdr.Appearance = Appearance5
        lblKariAdr.BackColorInternal = System.Drawing.Color.Transparent
        lblKariAdr.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        lblKariAdr.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblKariAdr.JustifyFull = True
        lblKariAdr.Location = New System.Drawing.Point(252, 56)
        lblKariAdr.Name = "lblKariAdr"
        lblKariAdr.Size = New System.Drawing.Size(176, 18)
        lblKariAdr.TabIndex = 2113
        lblKariAdr.Text = "住所又は所在地"
        '
        'lblKariName
        '
        Appearance6.TextHAlignAsString = "Center"
        Appearance6.TextVAlignAsString = "Middle"
        lblKariName.Appearance = Appearance6
        lblKariName.BackColorInternal = System.Drawing.Color.Transparent
        lblKariName.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        lblKariName.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblKariName.JustifyFull = True
        lblKariName.Location = New System.Drawing.Point(104, 56)
        lblKariName.Name = "lblKariName"
        lblKariName.Size = New System.Drawing.Size(144, 18)
        lblKariName.TabIndex = 2112
        lblKariName.Text = "氏名又は名称"
        '
        'lblKariire
        '
        Appearance7.TextHAlignAsString = "Center"
        Appearance7.TextVAlignAsString = "Middle"
        lblKariire.Appearance = Appearance7
        lblKariire.BackColorInternal = System.Drawing.Color.Transparent
        lblKariire.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        lblKariire.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblKariire.JustifyFull = True
        lblKariire.Location = New System.Drawing.Point(104, 32)
        lblKariire.Name = "lblKariire"
        lblKariire.Size = New System.Drawing.Size(324, 18)
        lblKariire.TabIndex = 2111
        lblKariire.Text = "借入先"
        '
        'lblShiharaiKbn
        '
        Appearance8.TextHAlignAsString = "Center"
        Appearance8.TextVAlignAsString = "Middle"
        lblShiharaiKbn.Appearance = Appearance8
        lblShiharaiKbn.BackColorInternal = System.Drawing.Color.Transparent
        lblShiharaiKbn.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        lblShiharaiKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblShiharaiKbn.JustifyFull = True
        lblShiharaiKbn.Location = New System.Drawing.Point(4, 32)
        lblShiharaiKbn.Name = "lblShiharaiKbn"
        lblShiharaiKbn.Size = New System.Drawing.Size(96, 42)
        lblShiharaiKbn.TabIndex = 2110
        lblShiharaiKbn.Text = "区分"
        '
        'JalnorexLine4
        '
        JalnorexLine4.LineType = JalnorexLine.LineTypes.DASH
        JalnorexLine4.Location = New System.Drawing.Point(700, 28)
        JalnorexLine4.Name = "JalnorexLine4"
        JalnorexLine4.Size = New System.Drawing.Size(1, 468)
        JalnorexLine4.TabIndex = 2109
        JalnorexLine4.TabStop = False
        '
        'JalnorexLine3
        '
        JalnorexLine3.LineType = JalnorexLine.LineTypes.DASH
        JalnorexLine3.Location = New System.Drawing.Point(564, 28)
        JalnorexLine3.Name = "JalnorexLine3"
        JalnorexLine3.Size = New System.Drawing.Size(1, 501)
        JalnorexLine3.TabIndex = 2108
        JalnorexLine3.TabStop = False
        '
        'JalnorexLine2
        '
        JalnorexLine2.LineType = JalnorexLine.LineTypes.DASH
        JalnorexLine2.Location = New System.Drawing.Point(428, 28)
        JalnorexLine2.Name = "JalnorexLine2"
        JalnorexLine2.Size = New System.Drawing.Size(1, 500)
        JalnorexLine2.TabIndex = 2107
        JalnorexLine2.TabStop = False
        '
        'txtShiharaiBiko01
        '
        txtShiharaiBiko01.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        txtShiharaiBiko01.ForeColor = System.Drawing.SystemColors.WindowText
        txtShiharaiBiko01.HighlightText = True
        txtShiharaiBiko01.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        txtShiharaiBiko01.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.NoControl
        txtShiharaiBiko01.IsScaleChanging = False
        txtShiharaiBiko01.Location = New System.Drawing.Point(704, 80)
        txtShiharaiBiko01.MaxLength = 12
        txtShiharaiBiko01.MaxRow = 2
        txtShiharaiBiko01.Name = "txtShiharaiBiko01"
        txtShiharaiBiko01.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        txtShiharaiBiko01.Size = New System.Drawing.Size(108, 36)
        txtShiharaiBiko01.TabIndex = 6
        txtShiharaiBiko01.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'txtKariireKin01
        '
        txtKariireKin01.BackColor = System.Drawing.Color.White
        txtKariireKin01.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        txtKariireKin01.ClearAction = GrapeCity.Win.Input.ClearAction.NullValue
        txtKariireKin01.Cursor = System.Windows.Forms.Cursors.IBeam
        txtKariireKin01.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        txtKariireKin01.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        txtKariireKin01.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        txtKariireKin01.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        txtKariireKin01.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        txtKariireKin01.Location = New System.Drawing.Point(568, 94)
        txtKariireKin01.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        txtKariireKin01.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        txtKariireKin01.Name = "txtKariireKin01"
        txtKariireKin01.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        txtKariireKin01.Size = New System.Drawing.Size(128, 20)
        txtKariireKin01.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.Alignment.Separate, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        txtKariireKin01.TabIndex = 5
        txtKariireKin01.Value = Nothing
        '
        'txtShiharaiRishi01
        '
        txtShiharaiRishi01.BackColor = System.Drawing.Color.White
        txtShiharaiRishi01.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        txtShiharaiRishi01.ClearAction = GrapeCity.Win.Input.ClearAction.NullValue
        txtShiharaiRishi01.Cursor = System.Windows.Forms.Cursors.IBeam
        txtShiharaiRishi01.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        txtShiharaiRishi01.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        txtShiharaiRishi01.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        txtShiharaiRishi01.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        txtShiharaiRishi01.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        txtShiharaiRishi01.Location = New System.Drawing.Point(432, 94)
        txtShiharaiRishi01.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        txtShiharaiRishi01.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        txtShiharaiRishi01.Name = "txtShiharaiRishi01"
        txtShiharaiRishi01.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        txtShiharaiRishi01.Size = New System.Drawing.Size(128, 20)
        txtShiharaiRishi01.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.Alignment.Separate, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        txtShiharaiRishi01.TabIndex = 4
        txtShiharaiRishi01.Value = Nothing
        '
        'txtKariAdr01
        '
        txtKariAdr01.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        txtKariAdr01.ForeColor = System.Drawing.SystemColors.WindowText
        txtKariAdr01.HighlightText = True
        txtKariAdr01.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        txtKariAdr01.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.NoControl
        txtKariAdr01.IsScaleChanging = False
        txtKariAdr01.Location = New System.Drawing.Point(252, 80)
        txtKariAdr01.MaxLength = 20
        txtKariAdr01.MaxRow = 2
        txtKariAdr01.Name = "txtKariAdr01"
        txtKariAdr01.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        txtKariAdr01.Size = New System.Drawing.Size(172, 36)
        txtKariAdr01.TabIndex = 3
        txtKariAdr01.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'txtShiharaiKbn01
        '
        txtShiharaiKbn01.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        txtShiharaiKbn01.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        txtShiharaiKbn01.HighlightText = True
        txtShiharaiKbn01.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        txtShiharaiKbn01.Location = New System.Drawing.Point(8, 86)
        txtShiharaiKbn01.MaxLength = 10
        txtShiharaiKbn01.Name = "txtShiharaiKbn01"
        txtShiharaiKbn01.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        txtShiharaiKbn01.Size = New System.Drawing.Size(88, 20)
        txtShiharaiKbn01.TabIndex = 1
        '
        'txtKariName01
        '
        txtKariName01.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        txtKariName01.ForeColor = System.Drawing.SystemColors.WindowText
        txtKariName01.HighlightText = True
        txtKariName01.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        txtKariName01.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.NoControl
        txtKariName01.IsScaleChanging = False
        txtKariName01.Location = New System.Drawing.Point(104, 80)
        txtKariName01.MaxLength = 16
        txtKariName01.MaxRow = 2
        txtKariName01.Name = "txtKariName01"
        txtKariName01.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        txtKariName01.Size = New System.Drawing.Size(140, 36)
        txtKariName01.TabIndex = 2
        txtKariName01.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'JalnorexLine45
        '
        JalnorexLine45.LineType = JalnorexLine.LineTypes.DOT
        JalnorexLine45.Location = New System.Drawing.Point(0, 28)
        JalnorexLine45.Name = "JalnorexLine45"
        JalnorexLine45.Size = New System.Drawing.Size(816, 1)
        JalnorexLine45.TabIndex = 2073
        JalnorexLine45.TabStop = False
        '
        'JalnorexLine46
        '
        JalnorexLine46.LineType = JalnorexLine.LineTypes.DASH
        JalnorexLine46.Location = New System.Drawing.Point(248, 52)
        JalnorexLine46.Name = "JalnorexLine46"
        JalnorexLine46.Size = New System.Drawing.Size(1, 444)
        JalnorexLine46.TabIndex = 2088
        JalnorexLine46.TabStop = False
        '
        'JalnorexLine21
        '
        JalnorexLine21.LineType = JalnorexLine.LineTypes.DASH
        JalnorexLine21.LineWidth = 2
        JalnorexLine21.Location = New System.Drawing.Point(0, 1)
        JalnorexLine21.Name = "JalnorexLine21"
        JalnorexLine21.Size = New System.Drawing.Size(2, 1061)
        JalnorexLine21.TabIndex = 1981
        JalnorexLine21.TabStop = False
        '
        'JalnorexLine11
        '
        JalnorexLine11.LineType = JalnorexLine.LineTypes.DASH
        JalnorexLine11.LineWidth = 2
        JalnorexLine11.Location = New System.Drawing.Point(-4, 0)
        JalnorexLine11.Name = "JalnorexLine11"
        JalnorexLine11.Size = New System.Drawing.Size(2, 682)
        JalnorexLine11.TabIndex = 1980
        JalnorexLine11.TabStop = False
        '
        'JalnorexLine43
        '
        JalnorexLine43.LineType = JalnorexLine.LineTypes.DASH
        JalnorexLine43.Location = New System.Drawing.Point(100, 28)
        JalnorexLine43.Name = "JalnorexLine43"
        JalnorexLine43.Size = New System.Drawing.Size(1, 468)
        JalnorexLine43.TabIndex = 1780
        JalnorexLine43.TabStop = False
        '
        'lblShiharai
        '
        Appearance2.TextHAlignAsString = "Center"
        Appearance2.TextVAlignAsString = "Middle"
        lblShiharai.Appearance = Appearance2
        lblShiharai.BackColorInternal = System.Drawing.Color.Transparent
        lblShiharai.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        lblShiharai.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblShiharai.Location = New System.Drawing.Point(12, 6)
        lblShiharai.Name = "lblShiharai"
        lblShiharai.Size = New System.Drawing.Size(796, 22)
        lblShiharai.TabIndex = 1491
        lblShiharai.Text = "　支　　払　　利　　子　"
        '
        'JalnorexLine92
        '
        JalnorexLine92.LineType = JalnorexLine.LineTypes.DASH
        JalnorexLine92.LineWidth = 2
        JalnorexLine92.Location = New System.Drawing.Point(816, 0)
        JalnorexLine92.Name = "JalnorexLine92"
        JalnorexLine92.Size = New System.Drawing.Size(2, 1062)
        JalnorexLine92.TabIndex = 1426
        JalnorexLine92.TabStop = False
        '
        'JalnorexLine1
        '
        JalnorexLine1.LineType = JalnorexLine.LineTypes.DOT
        JalnorexLine1.LineWidth = 2
        JalnorexLine1.Location = New System.Drawing.Point(0, 0)
        JalnorexLine1.Name = "JalnorexLine1"
        JalnorexLine1.Size = New System.Drawing.Size(816, 2)
        JalnorexLine1.TabIndex = 1176
        JalnorexLine1.TabStop = False
        '
        'lblEn1
        '
        Appearance9.TextHAlignAsString = "Center"
        Appearance9.TextVAlignAsString = "Middle"
        lblEn1.Appearance = Appearance9
        lblEn1.BackColorInternal = System.Drawing.Color.Transparent
        lblEn1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        lblEn1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblEn1.Location = New System.Drawing.Point(546, 73)
        lblEn1.Name = "lblEn1"
        lblEn1.Size = New System.Drawing.Size(20, 26)
        lblEn1.TabIndex = 2309
        lblEn1.Text = "円"
        '
        'lblEn2
        '
        Appearance10.TextHAlignAsString = "Center"
        Appearance10.TextVAlignAsString = "Middle"
        lblEn2.Appearance = Appearance10
        lblEn2.BackColorInternal = System.Drawing.Color.Transparent
        lblEn2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        lblEn2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblEn2.Location = New System.Drawing.Point(682, 73)
        lblEn2.Name = "lblEn2"
        lblEn2.Size = New System.Drawing.Size(20, 26)
        lblEn2.TabIndex = 2310
        lblEn2.Text = "円"
        '
        'lblEn3
        '
        Appearance11.TextHAlignAsString = "Center"
        Appearance11.TextVAlignAsString = "Middle"
        lblEn3.Appearance = Appearance11
        lblEn3.BackColorInternal = System.Drawing.Color.Transparent
        lblEn3.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        lblEn3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblEn3.Location = New System.Drawing.Point(546, 601)
        lblEn3.Name = "lblEn3"
        lblEn3.Size = New System.Drawing.Size(20, 26)
        lblEn3.TabIndex = 2309
        lblEn3.Text = "円"
        '
        'lblEn4
        '
        Appearance12.TextHAlignAsString = "Center"
        Appearance12.TextVAlignAsString = "Middle"
        lblEn4.Appearance = Appearance12
        lblEn4.BackColorInternal = System.Drawing.Color.Transparent
        lblEn4.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        lblEn4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    End Sub

End Class
End Namespace

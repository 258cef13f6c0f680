Imports GrapeCity.Win.Input
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.Report.Engine
Partial Public Class frmHtsB04
    Inherits frmHtsTreePageBase

    '''<summary>
    '''デザイナーサポートに必要なメソッドです。
    '''このメソッドの内容をコード エディターで変更しないでください。
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
   Private Sub InitializeComponentPart6()
    Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
    Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
    Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
    Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
    Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
    Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
    Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
    Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
    Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
    Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
    Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
    '
    'txtChokaRishiSonkinSannyu3
    '
    Me.txtChokaRishiSonkinSannyu3.Name = "txtChokaRishiSonkinSannyu3"
    Me.txtChokaRishiSonkinSannyu3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
    Me.txtChokaRishiSonkinSannyu3.Size = New System.Drawing.Size(102, 20)
    Me.txtChokaRishiSonkinSannyu3.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
    Me.txtChokaRishiSonkinSannyu3.TabIndex = 15
    Me.txtChokaRishiSonkinSannyu3.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
    Me.txtChokaRishiSonkinSannyu3.Value = Nothing
    '
    'lblChokaRishiSonkinSannyuMinus2
    '
    Me.lblChokaRishiSonkinSannyuMinus2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lblChokaRishiSonkinSannyuMinus2.Location = New System.Drawing.Point(696, 1246)
    Me.lblChokaRishiSonkinSannyuMinus2.Name = "lblChokaRishiSonkinSannyuMinus2"
    Me.lblChokaRishiSonkinSannyuMinus2.Size = New System.Drawing.Size(14, 12)
    Me.lblChokaRishiSonkinSannyuMinus2.TabIndex = 1603
    Me.lblChokaRishiSonkinSannyuMinus2.Text = "△"
    '
    'txtChokaRishiSonkinSannyu1
    '
    Me.txtChokaRishiSonkinSannyu1.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
    Me.txtChokaRishiSonkinSannyu1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
    Me.txtChokaRishiSonkinSannyu1.ClearAction = GrapeCity.Win.Input.ClearAction.SetToEmpty
    Me.txtChokaRishiSonkinSannyu1.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.txtChokaRishiSonkinSannyu1.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
    Me.txtChokaRishiSonkinSannyu1.DisabledForeColor = System.Drawing.Color.Black
    Me.txtChokaRishiSonkinSannyu1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
    Me.txtChokaRishiSonkinSannyu1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
    Me.txtChokaRishiSonkinSannyu1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.txtChokaRishiSonkinSannyu1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
    Me.txtChokaRishiSonkinSannyu1.Location = New System.Drawing.Point(366, 1241)
    Me.txtChokaRishiSonkinSannyu1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
    Me.txtChokaRishiSonkinSannyu1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
    Me.txtChokaRishiSonkinSannyu1.Name = "txtChokaRishiSonkinSannyu1"
    Me.txtChokaRishiSonkinSannyu1.ReadOnly = True
    Me.txtChokaRishiSonkinSannyu1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
    Me.txtChokaRishiSonkinSannyu1.Size = New System.Drawing.Size(116, 20)
    Me.txtChokaRishiSonkinSannyu1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
    Me.txtChokaRishiSonkinSannyu1.TabIndex = 0
    Me.txtChokaRishiSonkinSannyu1.TabStop = False
    Me.txtChokaRishiSonkinSannyu1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
    Me.txtChokaRishiSonkinSannyu1.Value = Nothing
    '
    'lblChokaRishiSonkinSannyuMinus1
    '
    Me.lblChokaRishiSonkinSannyuMinus1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lblChokaRishiSonkinSannyuMinus1.Location = New System.Drawing.Point(351, 1246)
    Me.lblChokaRishiSonkinSannyuMinus1.Name = "lblChokaRishiSonkinSannyuMinus1"
    Me.lblChokaRishiSonkinSannyuMinus1.Size = New System.Drawing.Size(14, 12)
    Me.lblChokaRishiSonkinSannyuMinus1.TabIndex = 1601
    Me.lblChokaRishiSonkinSannyuMinus1.Text = "△"
    '
    'lblChokaRishiSonkinSannyuAsterisk
    '
    Appearance4.TextHAlignAsString = "Center"
    Appearance4.TextVAlignAsString = "Middle"
    Me.lblChokaRishiSonkinSannyuAsterisk.Appearance = Appearance4
    Me.lblChokaRishiSonkinSannyuAsterisk.BackColorInternal = System.Drawing.Color.Transparent
    Me.lblChokaRishiSonkinSannyuAsterisk.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
    Me.lblChokaRishiSonkinSannyuAsterisk.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lblChokaRishiSonkinSannyuAsterisk.Location = New System.Drawing.Point(626, 1243)
    Me.lblChokaRishiSonkinSannyuAsterisk.Name = "lblChokaRishiSonkinSannyuAsterisk"
    Me.lblChokaRishiSonkinSannyuAsterisk.Size = New System.Drawing.Size(64, 18)
    Me.lblChokaRishiSonkinSannyuAsterisk.TabIndex = 1600
    Me.lblChokaRishiSonkinSannyuAsterisk.Text = "※"
    '
    'lblChokaRishiSonkinSannyu3
    '
    Appearance5.TextHAlignAsString = "Center"
    Appearance5.TextVAlignAsString = "Middle"
    Me.lblChokaRishiSonkinSannyu3.Appearance = Appearance5
    Me.lblChokaRishiSonkinSannyu3.BackColorInternal = System.Drawing.Color.Transparent
    Me.lblChokaRishiSonkinSannyu3.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
    Me.lblChokaRishiSonkinSannyu3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lblChokaRishiSonkinSannyu3.Location = New System.Drawing.Point(328, 1241)
    Me.lblChokaRishiSonkinSannyu3.Name = "lblChokaRishiSonkinSannyu3"
    Me.lblChokaRishiSonkinSannyu3.Size = New System.Drawing.Size(21, 22)
    Me.lblChokaRishiSonkinSannyu3.TabIndex = 1598
    Me.lblChokaRishiSonkinSannyu3.Text = "25"
    Me.lblChokaRishiSonkinSannyu3.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
    '
    'lblChokaRishiSonkinSannyu1
    '
    Appearance6.TextVAlignAsString = "Middle"
    Me.lblChokaRishiSonkinSannyu1.Appearance = Appearance6
    Me.lblChokaRishiSonkinSannyu1.BackColorInternal = System.Drawing.Color.Transparent
    Me.lblChokaRishiSonkinSannyu1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
    Me.lblChokaRishiSonkinSannyu1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lblChokaRishiSonkinSannyu1.JustifyFull = True
    Me.lblChokaRishiSonkinSannyu1.Location = New System.Drawing.Point(8, 1245)
    Me.lblChokaRishiSonkinSannyu1.Name = "lblChokaRishiSonkinSannyu1"
    Me.lblChokaRishiSonkinSannyu1.Size = New System.Drawing.Size(316, 14)
    Me.lblChokaRishiSonkinSannyu1.TabIndex = 1596
    Me.lblChokaRishiSonkinSannyu1.Text = "超過利子額の損金算入額"
    '
    'txtKanrenshaShiharaiRishiSonkinFusannyu3
    '
    Me.txtKanrenshaShiharaiRishiSonkinFusannyu3.BackColor = System.Drawing.Color.White
    Me.txtKanrenshaShiharaiRishiSonkinFusannyu3.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
    Me.txtKanrenshaShiharaiRishiSonkinFusannyu3.ClearAction = GrapeCity.Win.Input.ClearAction.SetToEmpty
    Me.txtKanrenshaShiharaiRishiSonkinFusannyu3.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.txtKanrenshaShiharaiRishiSonkinFusannyu3.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
    Me.txtKanrenshaShiharaiRishiSonkinFusannyu3.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
    Me.txtKanrenshaShiharaiRishiSonkinFusannyu3.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
    Me.txtKanrenshaShiharaiRishiSonkinFusannyu3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.txtKanrenshaShiharaiRishiSonkinFusannyu3.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
    Me.txtKanrenshaShiharaiRishiSonkinFusannyu3.Location = New System.Drawing.Point(697, 1211)
    Me.txtKanrenshaShiharaiRishiSonkinFusannyu3.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
    Me.txtKanrenshaShiharaiRishiSonkinFusannyu3.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
    Me.txtKanrenshaShiharaiRishiSonkinFusannyu3.Name = "txtKanrenshaShiharaiRishiSonkinFusannyu3"
    Me.txtKanrenshaShiharaiRishiSonkinFusannyu3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
    Me.txtKanrenshaShiharaiRishiSonkinFusannyu3.Size = New System.Drawing.Size(116, 20)
    Me.txtKanrenshaShiharaiRishiSonkinFusannyu3.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
    Me.txtKanrenshaShiharaiRishiSonkinFusannyu3.TabIndex = 14
    Me.txtKanrenshaShiharaiRishiSonkinFusannyu3.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
    Me.txtKanrenshaShiharaiRishiSonkinFusannyu3.Value = Nothing
    '
    'txtKanrenshaShiharaiRishiSonkinFusannyu1
    '
    Me.txtKanrenshaShiharaiRishiSonkinFusannyu1.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
    Me.txtKanrenshaShiharaiRishiSonkinFusannyu1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
    Me.txtKanrenshaShiharaiRishiSonkinFusannyu1.ClearAction = GrapeCity.Win.Input.ClearAction.SetToEmpty
    Me.txtKanrenshaShiharaiRishiSonkinFusannyu1.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.txtKanrenshaShiharaiRishiSonkinFusannyu1.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
    Me.txtKanrenshaShiharaiRishiSonkinFusannyu1.DisabledForeColor = System.Drawing.Color.Black
    Me.txtKanrenshaShiharaiRishiSonkinFusannyu1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
    Me.txtKanrenshaShiharaiRishiSonkinFusannyu1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
    Me.txtKanrenshaShiharaiRishiSonkinFusannyu1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.txtKanrenshaShiharaiRishiSonkinFusannyu1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
    Me.txtKanrenshaShiharaiRishiSonkinFusannyu1.Location = New System.Drawing.Point(354, 1211)
    Me.txtKanrenshaShiharaiRishiSonkinFusannyu1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
    Me.txtKanrenshaShiharaiRishiSonkinFusannyu1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
    Me.txtKanrenshaShiharaiRishiSonkinFusannyu1.Name = "txtKanrenshaShiharaiRishiSonkinFusannyu1"
    Me.txtKanrenshaShiharaiRishiSonkinFusannyu1.ReadOnly = True
    Me.txtKanrenshaShiharaiRishiSonkinFusannyu1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
    Me.txtKanrenshaShiharaiRishiSonkinFusannyu1.Size = New System.Drawing.Size(128, 20)
    Me.txtKanrenshaShiharaiRishiSonkinFusannyu1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
    Me.txtKanrenshaShiharaiRishiSonkinFusannyu1.TabIndex = 0
    Me.txtKanrenshaShiharaiRishiSonkinFusannyu1.TabStop = False
    Me.txtKanrenshaShiharaiRishiSonkinFusannyu1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
    Me.txtKanrenshaShiharaiRishiSonkinFusannyu1.Value = Nothing
    '
    'lblKanrenshaShiharaiRishiSonkinFusannyuOther
    '
    Appearance7.TextHAlignAsString = "Center"
    Appearance7.TextVAlignAsString = "Middle"
    Me.lblKanrenshaShiharaiRishiSonkinFusannyuOther.Appearance = Appearance7
    Me.lblKanrenshaShiharaiRishiSonkinFusannyuOther.BackColorInternal = System.Drawing.Color.Transparent
    Me.lblKanrenshaShiharaiRishiSonkinFusannyuOther.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
    Me.lblKanrenshaShiharaiRishiSonkinFusannyuOther.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lblKanrenshaShiharaiRishiSonkinFusannyuOther.Location = New System.Drawing.Point(626, 1212)
    Me.lblKanrenshaShiharaiRishiSonkinFusannyuOther.Name = "lblKanrenshaShiharaiRishiSonkinFusannyuOther"
    Me.lblKanrenshaShiharaiRishiSonkinFusannyuOther.Size = New System.Drawing.Size(68, 18)
    Me.lblKanrenshaShiharaiRishiSonkinFusannyuOther.TabIndex = 1593
    Me.lblKanrenshaShiharaiRishiSonkinFusannyuOther.Text = "そ の 他"
    '
    'lblKanrenshaShiharaiRishiSonkinFusannyu3
    '
    Appearance8.TextHAlignAsString = "Center"
    Appearance8.TextVAlignAsString = "Middle"
    Me.lblKanrenshaShiharaiRishiSonkinFusannyu3.Appearance = Appearance8
    Me.lblKanrenshaShiharaiRishiSonkinFusannyu3.BackColorInternal = System.Drawing.Color.Transparent
    Me.lblKanrenshaShiharaiRishiSonkinFusannyu3.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
    Me.lblKanrenshaShiharaiRishiSonkinFusannyu3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lblKanrenshaShiharaiRishiSonkinFusannyu3.Location = New System.Drawing.Point(328, 1211)
    Me.lblKanrenshaShiharaiRishiSonkinFusannyu3.Name = "lblKanrenshaShiharaiRishiSonkinFusannyu3"
    Me.lblKanrenshaShiharaiRishiSonkinFusannyu3.Size = New System.Drawing.Size(21, 22)
    Me.lblKanrenshaShiharaiRishiSonkinFusannyu3.TabIndex = 1591
    Me.lblKanrenshaShiharaiRishiSonkinFusannyu3.Text = "24"
    Me.lblKanrenshaShiharaiRishiSonkinFusannyu3.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
    '
    'lblKanrenshaShiharaiRishiSonkinFusannyu1
    '
    Appearance9.TextVAlignAsString = "Middle"
    Me.lblKanrenshaShiharaiRishiSonkinFusannyu1.Appearance = Appearance9
    Me.lblKanrenshaShiharaiRishiSonkinFusannyu1.BackColorInternal = System.Drawing.Color.Transparent
    Me.lblKanrenshaShiharaiRishiSonkinFusannyu1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
    Me.lblKanrenshaShiharaiRishiSonkinFusannyu1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lblKanrenshaShiharaiRishiSonkinFusannyu1.JustifyFull = True
    Me.lblKanrenshaShiharaiRishiSonkinFusannyu1.Location = New System.Drawing.Point(8, 1214)
    Me.lblKanrenshaShiharaiRishiSonkinFusannyu1.Name = "lblKanrenshaShiharaiRishiSonkinFusannyu1"
    Me.lblKanrenshaShiharaiRishiSonkinFusannyu1.Size = New System.Drawing.Size(316, 14)
    Me.lblKanrenshaShiharaiRishiSonkinFusannyu1.TabIndex = 1589
    Me.lblKanrenshaShiharaiRishiSonkinFusannyu1.Text = "対象純支払利子等の損金不算入額"
    '
    'JalnorexLine125
    '
    Me.JalnorexLine125.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horz
    Me.JalnorexLine125.Location = New System.Drawing.Point(0, 1236)
    Me.JalnorexLine125.Name = "JalnorexLine125"
    Me.JalnorexLine125.Size = New System.Drawing.Size(828, 1)
    Me.JalnorexLine125.TabIndex = 1588
    Me.JalnorexLine125.TabStop = False
    '
    'JalnorexLine124
    '
    Me.JalnorexLine124.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horz
    Me.JalnorexLine124.Location = New System.Drawing.Point(0, 1266)
    Me.JalnorexLine124.Name = "JalnorexLine124"
    Me.JalnorexLine124.Size = New System.Drawing.Size(828, 1)
    Me.JalnorexLine124.TabIndex = 1587
    Me.JalnorexLine124.TabStop = False
    '
    'lblKansaiChubuSaitoshiJumbiKinSonkinsannyu6
    '
    Appearance10.TextHAlignAsString = "Center"
    Appearance10.TextVAlignAsString = "Middle"
    Me.lblKansaiChubuSaitoshiJumbiKinSonkinsannyu6.Appearance = Appearance10
    Me.lblKansaiChubuSaitoshiJumbiKinSonkinsannyu6.BackColorInternal = System.Drawing.Color.Transparent
    Me.lblKansaiChubuSaitoshiJumbiKinSonkinsannyu6.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
    Me.lblKansaiChubuSaitoshiJumbiKinSonkinsannyu6.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lblKansaiChubuSaitoshiJumbiKinSonkinsannyu6.Location = New System.Drawing.Point(328, 2075)
    Me.lblKansaiChubuSaitoshiJumbiKinSonkinsannyu6.Name = "lblKansaiChubuSaitoshiJumbiKinSonkinsannyu6"
    Me.lblKansaiChubuSaitoshiJumbiKinSonkinsannyu6.Size = New System.Drawing.Size(21, 50)
    Me.lblKansaiChubuSaitoshiJumbiKinSonkinsannyu6.TabIndex = 1583
    Me.lblKansaiChubuSaitoshiJumbiKinSonkinsannyu6.Text = "48"
    '
    'JalnorexLine66
    '
    Me.JalnorexLine66.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horz
    Me.JalnorexLine66.Location = New System.Drawing.Point(1, 1625)
    Me.JalnorexLine66.Name = "JalnorexLine66"
    Me.JalnorexLine66.Size = New System.Drawing.Size(828, 1)
    Me.JalnorexLine66.TabIndex = 1488
    Me.JalnorexLine66.TabStop = False
    '
    'JalnorexLine88
    '
    Me.JalnorexLine88.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horz
    Me.JalnorexLine88.Location = New System.Drawing.Point(0, 2068)
    Me.JalnorexLine88.Name = "JalnorexLine88"
    Me.JalnorexLine88.Size = New System.Drawing.Size(828, 1)
    Me.JalnorexLine88.TabIndex = 1550
    Me.JalnorexLine88.TabStop = False
    '
    'txtNogyoJumbiKinAndNoyochiAsshukuSonkinsannyuRyuho
    '
    Me.txtNogyoJumbiKinAndNoyochiAsshukuSonkinsannyuRyuho.BackColor = System.Drawing.Color.White
    Me.txtNogyoJumbiKinAndNoyochiAsshukuSonkinsannyuRyuho.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
    Me.txtNogyoJumbiKinAndNoyochiAsshukuSonkinsannyuRyuho.ClearAction = GrapeCity.Win.Input.ClearAction.SetToEmpty
    Me.txtNogyoJumbiKinAndNoyochiAsshukuSonkinsannyuRyuho.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.txtNogyoJumbiKinAndNoyochiAsshukuSonkinsannyuRyuho.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
    Me.txtNogyoJumbiKinAndNoyochiAsshukuSonkinsannyuRyuho.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
    Me.txtNogyoJumbiKinAndNoyochiAsshukuSonkinsannyuRyuho.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.txtNogyoJumbiKinAndNoyochiAsshukuSonkinsannyuRyuho.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
    Me.txtNogyoJumbiKinAndNoyochiAsshukuSonkinsannyuRyuho.Location = New System.Drawing.Point(505, 2043)
    Me.txtNogyoJumbiKinAndNoyochiAsshukuSonkinsannyuRyuho.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
    Me.txtNogyoJumbiKinAndNoyochiAsshukuSonkinsannyuRyuho.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
    Me.txtNogyoJumbiKinAndNoyochiAsshukuSonkinsannyuRyuho.Name = "txtNogyoJumbiKinAndNoyochiAsshukuSonkinsannyuRyuho"
    Me.txtNogyoJumbiKinAndNoyochiAsshukuSonkinsannyuRyuho.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
    Me.txtNogyoJumbiKinAndNoyochiAsshukuSonkinsannyuRyuho.Size = New System.Drawing.Size(113, 20)
    Me.txtNogyoJumbiKinAndNoyochiAsshukuSonkinsannyuRyuho.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
    Me.txtNogyoJumbiKinAndNoyochiAsshukuSonkinsannyuRyuho.TabIndex = 29
    Me.txtNogyoJumbiKinAndNoyochiAsshukuSonkinsannyuRyuho.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
    Me.txtNogyoJumbiKinAndNoyochiAsshukuSonkinsannyuRyuho.Value = Nothing
    '
    'lblNogyoJumbiKinAndNoyochiAsshukuSonkinsannyuMinus2
    '
    Me.lblNogyoJumbiKinAndNoyochiAsshukuSonkinsannyuMinus2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lblNogyoJumbiKinAndNoyochiAsshukuSonkinsannyuMinus2.Location = New System.Drawing.Point(489, 2048)
    Me.lblNogyoJumbiKinAndNoyochiAsshukuSonkinsannyuMinus2.Name = "lblNogyoJumbiKinAndNoyochiAsshukuSonkinsannyuMinus2"
    Me.lblNogyoJumbiKinAndNoyochiAsshukuSonkinsannyuMinus2.Size = New System.Drawing.Size(14, 12)
    Me.lblNogyoJumbiKinAndNoyochiAsshukuSonkinsannyuMinus2.TabIndex = 1546
    Me.lblNogyoJumbiKinAndNoyochiAsshukuSonkinsannyuMinus2.Text = "△"
    '
    'txtNogyoJumbiKinAndNoyochiAsshukuSonkinsannyuSogaku
    '
    Me.txtNogyoJumbiKinAndNoyochiAsshukuSonkinsannyuSogaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
    Me.txtNogyoJumbiKinAndNoyochiAsshukuSonkinsannyuSogaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
    Me.txtNogyoJumbiKinAndNoyochiAsshukuSonkinsannyuSogaku.ClearAction = GrapeCity.Win.Input.ClearAction.SetToEmpty
    Me.txtNogyoJumbiKinAndNoyochiAsshukuSonkinsannyuSogaku.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.txtNogyoJumbiKinAndNoyochiAsshukuSonkinsannyuSogaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
    Me.txtNogyoJumbiKinAndNoyochiAsshukuSonkinsannyuSogaku.DisabledForeColor = System.Drawing.Color.Black
    Me.txtNogyoJumbiKinAndNoyochiAsshukuSonkinsannyuSogaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
    Me.txtNogyoJumbiKinAndNoyochiAsshukuSonkinsannyuSogaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
    Me.txtNogyoJumbiKinAndNoyochiAsshukuSonkinsannyuSogaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.txtNogyoJumbiKinAndNoyochiAsshukuSonkinsannyuSogaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
    Me.txtNogyoJumbiKinAndNoyochiAsshukuSonkinsannyuSogaku.Location = New System.Drawing.Point(366, 2043)
    Me.txtNogyoJumbiKinAndNoyochiAsshukuSonkinsannyuSogaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
    Me.txtNogyoJumbiKinAndNoyochiAsshukuSonkinsannyuSogaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
    Me.txtNogyoJumbiKinAndNoyochiAsshukuSonkinsannyuSogaku.Name = "txtNogyoJumbiKinAndNoyochiAsshukuSonkinsannyuSogaku"
    Me.txtNogyoJumbiKinAndNoyochiAsshukuSonkinsannyuSogaku.ReadOnly = True
    Me.txtNogyoJumbiKinAndNoyochiAsshukuSonkinsannyuSogaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
    Me.txtNogyoJumbiKinAndNoyochiAsshukuSonkinsannyuSogaku.Size = New System.Drawing.Size(116, 20)
    Me.txtNogyoJumbiKinAndNoyochiAsshukuSonkinsannyuSogaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
    Me.txtNogyoJumbiKinAndNoyochiAsshukuSonkinsannyuSogaku.TabIndex = 1545
    Me.txtNogyoJumbiKinAndNoyochiAsshukuSonkinsannyuSogaku.TabStop = False
    Me.txtNogyoJumbiKinAndNoyochiAsshukuSonkinsannyuSogaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
    Me.txtNogyoJumbiKinAndNoyochiAsshukuSonkinsannyuSogaku.Value = Nothing
    '
    'lblNogyoJumbiKinAndNoyochiAsshukuSonkinsannyuMinus1
    '
    Me.lblNogyoJumbiKinAndNoyochiAsshukuSonkinsannyuMinus1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lblNogyoJumbiKinAndNoyochiAsshukuSonkinsannyuMinus1.Location = New System.Drawing.Point(351, 2048)
    Me.lblNogyoJumbiKinAndNoyochiAsshukuSonkinsannyuMinus1.Name = "lblNogyoJumbiKinAndNoyochiAsshukuSonkinsannyuMinus1"
    Me.lblNogyoJumbiKinAndNoyochiAsshukuSonkinsannyuMinus1.Size = New System.Drawing.Size(14, 12)
    Me.lblNogyoJumbiKinAndNoyochiAsshukuSonkinsannyuMinus1.TabIndex = 1544
    Me.lblNogyoJumbiKinAndNoyochiAsshukuSonkinsannyuMinus1.Text = "△"
    '
    'lblNogyoJumbiKinAndNoyochiAsshukuSonkinsannyu3
    '
    Appearance11.TextHAlignAsString = "Center"
    Appearance11.TextVAlignAsString = "Middle"
    Me.lblNogyoJumbiKinAndNoyochiAsshukuSonkinsannyu3.Appearance = Appearance11
    Me.lblNogyoJumbiKinAndNoyochiAsshukuSonkinsannyu3.BackColorInternal = System.Drawing.Color.Transparent
    Me.lblNogyoJumbiKinAndNoyochiAsshukuSonkinsannyu3.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
    Me.lblNogyoJumbiKinAndNoyochiAsshukuSonkinsannyu3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lblNogyoJumbiKinAndNoyochiAsshukuSonkinsannyu3.Location = New System.Drawing.Point(328, 2042)
    Me.lblNogyoJumbiKinAndNoyochiAsshukuSonkinsannyu3.Name = "lblNogyoJumbiKinAndNoyochiAsshukuSonkinsannyu3"
    Me.lblNogyoJumbiKinAndNoyochiAsshukuSonkinsannyu3.Size = New System.Drawing.Size(21, 22)
    Me.lblNogyoJumbiKinAndNoyochiAsshukuSonkinsannyu3.TabIndex = 1543
    Me.lblNogyoJumbiKinAndNoyochiAsshukuSonkinsannyu3.Text = "47"
    '
    'lblNogyoJumbiKinAndNoyochiAsshukuSonkinsannyu1
    '
    Appearance12.TextVAlignAsString = "Middle"
    Me.lblNogyoJumbiKinAndNoyochiAsshukuSonkinsannyu1.Appearance = Appearance12
    Me.lblNogyoJumbiKinAndNoyochiAsshukuSonkinsannyu1.BackColorInternal = System.Drawing.Color.Transparent
    Me.lblNogyoJumbiKinAndNoyochiAsshukuSonkinsannyu1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
    Me.lblNogyoJumbiKinAndNoyochiAsshukuSonkinsannyu1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lblNogyoJumbiKinAndNoyochiAsshukuSonkinsannyu1.JustifyFull = True
    Me.lblNogyoJumbiKinAndNoyochiAsshukuSonkinsannyu1.Location = New System.Drawing.Point(8, 2040)
    Me.lblNogyoJumbiKinAndNoyochiAsshukuSonkinsannyu1.Name = "lblNogyoJumbiKinAndNoyochiAsshukuSonkinsannyu1"
    Me.lblNogyoJumbiKinAndNoyochiAsshukuSonkinsannyu1.Size = New System.Drawing.Size(316, 12)
    Me.lblNogyoJumbiKinAndNoyochiAsshukuSonkinsannyu1.TabIndex = 1541
    Me.lblNogyoJumbiKinAndNoyochiAsshukuSonkinsannyu1.Text = "農業経営基盤強化準備金積立額及び農用地"
    '
    'JalnorexLine78
    '
    Me.JalnorexLine78.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horz
    Me.JalnorexLine78.Location = New System.Drawing.Point(0, 2129)
    Me.JalnorexLine78.Name = "JalnorexLine78"
    Me.JalnorexLine78.Size = New System.Drawing.Size(828, 1)
    Me.JalnorexLine78.TabIndex = 1540
    Me.JalnorexLine78.TabStop = False
    '
    'lblKojoShotokuZei1
    '
    Appearance13.TextVAlignAsString = "Middle"
    Me.lblKojoShotokuZei1.Appearance = Appearance13
    Me.lblKojoShotokuZei1.BackColorInternal = System.Drawing.Color.Transparent
    Me.lblKojoShotokuZei1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
    Me.lblKojoShotokuZei1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lblKojoShotokuZei1.JustifyFull = True
    Me.lblKojoShotokuZei1.Location = New System.Drawing.Point(8, 1392)
    Me.lblKojoShotokuZei1.Name = "lblKojoShotokuZei1"
    Me.lblKojoShotokuZei1.Size = New System.Drawing.Size(314, 27)
    Me.lblKojoShotokuZei1.TabIndex = 190
    Me.lblKojoShotokuZei1.Text = "法人税額から控除される所得税額"
    '
    'txtKojoShotokuZei3
    '
    Me.txtKojoShotokuZei3.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
    Me.txtKojoShotokuZei3.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
    Me.txtKojoShotokuZei3.ClearAction = GrapeCity.Win.Input.ClearAction.SetToEmpty
    Me.txtKojoShotokuZei3.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.txtKojoShotokuZei3.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
    Me.txtKojoShotokuZei3.DisabledForeColor = System.Drawing.Color.Black
    Me.txtKojoShotokuZei3.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
    Me.txtKojoShotokuZei3.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
    Me.txtKojoShotokuZei3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.txtKojoShotokuZei3.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
    Me.txtKojoShotokuZei3.Location = New System.Drawing.Point(697, 1395)
    Me.txtKojoShotokuZei3.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
    Me.txtKojoShotokuZei3.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
    Me.txtKojoShotokuZei3.Name = "txtKojoShotokuZei3"
    Me.txtKojoShotokuZei3.ReadOnly = True
    Me.txtKojoShotokuZei3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
    Me.txtKojoShotokuZei3.Size = New System.Drawing.Size(116, 20)
    Me.txtKojoShotokuZei3.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
    Me.txtKojoShotokuZei3.TabIndex = 17
    Me.txtKojoShotokuZei3.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
    Me.txtKojoShotokuZei3.Value = Nothing
    '
    'JalnorexLine65
    '
    Me.JalnorexLine65.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horz
    Me.JalnorexLine65.Location = New System.Drawing.Point(0, 1420)
    Me.JalnorexLine65.Name = "JalnorexLine65"
    Me.JalnorexLine65.Size = New System.Drawing.Size(828, 1)
    Me.JalnorexLine65.TabIndex = 195
    Me.JalnorexLine65.TabStop = False
    '
    'lblOkinawaSpecialKokusaiSenryakuSonkinEkikinAsterisk
    '
    Appearance14.TextHAlignAsString = "Center"
    Appearance14.TextVAlignAsString = "Middle"
    Me.lblOkinawaSpecialKokusaiSenryakuSonkinEkikinAsterisk.Appearance = Appearance14
    Me.lblOkinawaSpecialKokusaiSenryakuSonkinEkikinAsterisk.BackColorInternal = System.Drawing.Color.Transparent
    Me.lblOkinawaSpecialKokusaiSenryakuSonkinEkikinAsterisk.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
    Me.lblOkinawaSpecialKokusaiSenryakuSonkinEkikinAsterisk.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lblOkinawaSpecialKokusaiSenryakuSonkinEkikinAsterisk.Location = New System.Drawing.Point(627, 1358)
    Me.lblOkinawaSpecialKokusaiSenryakuSonkinEkikinAsterisk.Name = "lblOkinawaSpecialKokusaiSenryakuSonkinEkikinAsterisk"
    Me.lblOkinawaSpecialKokusaiSenryakuSonkinEkikinAsterisk.Size = New System.Drawing.Size(64, 18)
    Me.lblOkinawaSpecialKokusaiSenryakuSonkinEkikinAsterisk.TabIndex = 1536
    Me.lblOkinawaSpecialKokusaiSenryakuSonkinEkikinAsterisk.Text = "※"
    '
    'txtOkinawaSpecialKokusaiSenryakuSonkinEkikinSogaku
    '
    Me.txtOkinawaSpecialKokusaiSenryakuSonkinEkikinSogaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
    Me.txtOkinawaSpecialKokusaiSenryakuSonkinEkikinSogaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
    Me.txtOkinawaSpecialKokusaiSenryakuSonkinEkikinSogaku.ClearAction = GrapeCity.Win.Input.ClearAction.SetToEmpty
    Me.txtOkinawaSpecialKokusaiSenryakuSonkinEkikinSogaku.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.txtOkinawaSpecialKokusaiSenryakuSonkinEkikinSogaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
    Me.txtOkinawaSpecialKokusaiSenryakuSonkinEkikinSogaku.DisabledForeColor = System.Drawing.Color.Black
    End Sub

End Class

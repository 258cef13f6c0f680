Partial Public Class frmHtsYoteiDofukenSono2Jiyo
    Inherits frmHtsShinkokushoYoteiInputTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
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
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.lblZennenTotalJigyozei15.Name = "lblZennenTotalJigyozei15"
        Me.lblZennenTotalJigyozei15.Size = New System.Drawing.Size(10, 18)
        Me.lblZennenTotalJigyozei15.TabIndex = 2743
        Me.lblZennenTotalJigyozei15.Text = "＋"
        '
        'lblZennenTotalJigyozei13
        '
        Appearance1.TextHAlignAsString = "Center"
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblZennenTotalJigyozei13.Appearance = Appearance1
        Me.lblZennenTotalJigyozei13.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblZennenTotalJigyozei13.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblZennenTotalJigyozei13.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZennenTotalJigyozei13.Location = New System.Drawing.Point(304, 728)
        Me.lblZennenTotalJigyozei13.Name = "lblZennenTotalJigyozei13"
        Me.lblZennenTotalJigyozei13.Size = New System.Drawing.Size(10, 18)
        Me.lblZennenTotalJigyozei13.TabIndex = 2742
        Me.lblZennenTotalJigyozei13.Text = "＋"
        '
        'lblZennenTotalJigyozei11
        '
        Appearance2.TextHAlignAsString = "Center"
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblZennenTotalJigyozei11.Appearance = Appearance2
        Me.lblZennenTotalJigyozei11.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblZennenTotalJigyozei11.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblZennenTotalJigyozei11.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZennenTotalJigyozei11.Location = New System.Drawing.Point(277, 728)
        Me.lblZennenTotalJigyozei11.Name = "lblZennenTotalJigyozei11"
        Me.lblZennenTotalJigyozei11.Size = New System.Drawing.Size(10, 18)
        Me.lblZennenTotalJigyozei11.TabIndex = 2741
        Me.lblZennenTotalJigyozei11.Text = "＋"
        '
        'lblZennenTotalJigyozei9
        '
        Appearance3.TextHAlignAsString = "Center"
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblZennenTotalJigyozei9.Appearance = Appearance3
        Me.lblZennenTotalJigyozei9.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblZennenTotalJigyozei9.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblZennenTotalJigyozei9.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZennenTotalJigyozei9.Location = New System.Drawing.Point(250, 728)
        Me.lblZennenTotalJigyozei9.Name = "lblZennenTotalJigyozei9"
        Me.lblZennenTotalJigyozei9.Size = New System.Drawing.Size(10, 18)
        Me.lblZennenTotalJigyozei9.TabIndex = 2740
        Me.lblZennenTotalJigyozei9.Text = "＋"
        '
        'lblZennenTotalJigyozei7
        '
        Appearance4.TextHAlignAsString = "Center"
        Appearance4.TextVAlignAsString = "Middle"
        Me.lblZennenTotalJigyozei7.Appearance = Appearance4
        Me.lblZennenTotalJigyozei7.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblZennenTotalJigyozei7.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblZennenTotalJigyozei7.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZennenTotalJigyozei7.Location = New System.Drawing.Point(223, 728)
        Me.lblZennenTotalJigyozei7.Name = "lblZennenTotalJigyozei7"
        Me.lblZennenTotalJigyozei7.Size = New System.Drawing.Size(10, 18)
        Me.lblZennenTotalJigyozei7.TabIndex = 1827
        Me.lblZennenTotalJigyozei7.Text = "＋"
        '
        'lblZennenTotalJigyozei5
        '
        Appearance5.TextHAlignAsString = "Center"
        Appearance5.TextVAlignAsString = "Middle"
        Me.lblZennenTotalJigyozei5.Appearance = Appearance5
        Me.lblZennenTotalJigyozei5.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblZennenTotalJigyozei5.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblZennenTotalJigyozei5.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZennenTotalJigyozei5.Location = New System.Drawing.Point(196, 728)
        Me.lblZennenTotalJigyozei5.Name = "lblZennenTotalJigyozei5"
        Me.lblZennenTotalJigyozei5.Size = New System.Drawing.Size(10, 18)
        Me.lblZennenTotalJigyozei5.TabIndex = 1826
        Me.lblZennenTotalJigyozei5.Text = "＋"
        '
        'lblZennenTotalJigyozei3
        '
        Appearance6.TextHAlignAsString = "Center"
        Appearance6.TextVAlignAsString = "Middle"
        Me.lblZennenTotalJigyozei3.Appearance = Appearance6
        Me.lblZennenTotalJigyozei3.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblZennenTotalJigyozei3.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblZennenTotalJigyozei3.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZennenTotalJigyozei3.Location = New System.Drawing.Point(169, 728)
        Me.lblZennenTotalJigyozei3.Name = "lblZennenTotalJigyozei3"
        Me.lblZennenTotalJigyozei3.Size = New System.Drawing.Size(10, 18)
        Me.lblZennenTotalJigyozei3.TabIndex = 1825
        Me.lblZennenTotalJigyozei3.Text = "＋"
        '
        'JalnorexLine86
        '
        Me.JalnorexLine86.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine86.Location = New System.Drawing.Point(391, 1032)
        Me.JalnorexLine86.Name = "JalnorexLine86"
        Me.JalnorexLine86.Size = New System.Drawing.Size(1, 256)
        Me.JalnorexLine86.TabIndex = 2735
        Me.JalnorexLine86.TabStop = False
        '
        'JalnorexLine76
        '
        Me.JalnorexLine76.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine76.Location = New System.Drawing.Point(391, 976)
        Me.JalnorexLine76.Name = "JalnorexLine76"
        Me.JalnorexLine76.Size = New System.Drawing.Size(1, 55)
        Me.JalnorexLine76.TabIndex = 2734
        Me.JalnorexLine76.TabStop = False
        '
        'JalnorexLine75
        '
        Me.JalnorexLine75.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine75.Location = New System.Drawing.Point(391, 896)
        Me.JalnorexLine75.Name = "JalnorexLine75"
        Me.JalnorexLine75.Size = New System.Drawing.Size(1, 55)
        Me.JalnorexLine75.TabIndex = 2733
        Me.JalnorexLine75.TabStop = False
        '
        'lblD3ShotokuwariKazei2
        '
        Appearance7.TextVAlignAsString = "Middle"
        Me.lblD3ShotokuwariKazei2.Appearance = Appearance7
        Me.lblD3ShotokuwariKazei2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblD3ShotokuwariKazei2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblD3ShotokuwariKazei2.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.25!)
        Me.lblD3ShotokuwariKazei2.JustifyFull = True
        Me.lblD3ShotokuwariKazei2.Location = New System.Drawing.Point(3, 1154)
        Me.lblD3ShotokuwariKazei2.Name = "lblD3ShotokuwariKazei2"
        Me.lblD3ShotokuwariKazei2.Size = New System.Drawing.Size(160, 15)
        Me.lblD3ShotokuwariKazei2.TabIndex = 2732
        Me.lblD3ShotokuwariKazei2.Text = "収入割に係る特別法人事業税額"
        '
        'txtD3ShotokuwariZeigaku
        '
        Me.txtD3ShotokuwariZeigaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtD3ShotokuwariZeigaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtD3ShotokuwariZeigaku.ClearAction = GrapeCity.Win.Input.ClearAction.Text
        Me.txtD3ShotokuwariZeigaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtD3ShotokuwariZeigaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtD3ShotokuwariZeigaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtD3ShotokuwariZeigaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtD3ShotokuwariZeigaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.None, System.Windows.Forms.FlatStyle.System)
        Me.txtD3ShotokuwariZeigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtD3ShotokuwariZeigaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtD3ShotokuwariZeigaku.Location = New System.Drawing.Point(394, 1144)
        Me.txtD3ShotokuwariZeigaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtD3ShotokuwariZeigaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtD3ShotokuwariZeigaku.Name = "txtD3ShotokuwariZeigaku"
        Me.txtD3ShotokuwariZeigaku.ReadOnly = True
        Me.txtD3ShotokuwariZeigaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.FocusNextControl, GrapeCity.Win.Input.KeyActions.FocusPreviousControl})
        Me.txtD3ShotokuwariZeigaku.Size = New System.Drawing.Size(108, 20)
        Me.txtD3ShotokuwariZeigaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.None, System.Windows.Forms.FlatStyle.System)
        Me.txtD3ShotokuwariZeigaku.TabIndex = 0
        Me.txtD3ShotokuwariZeigaku.TabStop = False
        Me.txtD3ShotokuwariZeigaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtD3ShotokuwariZeigaku.Value = Nothing
        '
        'lblD3ShotokuwariZeiritsu
        '
        Appearance8.TextHAlignAsString = "Center"
        Appearance8.TextVAlignAsString = "Middle"
        Me.lblD3ShotokuwariZeiritsu.Appearance = Appearance8
        Me.lblD3ShotokuwariZeiritsu.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblD3ShotokuwariZeiritsu.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblD3ShotokuwariZeiritsu.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblD3ShotokuwariZeiritsu.Location = New System.Drawing.Point(362, 1147)
        Me.lblD3ShotokuwariZeiritsu.Name = "lblD3ShotokuwariZeiritsu"
        Me.lblD3ShotokuwariZeiritsu.Size = New System.Drawing.Size(28, 15)
        Me.lblD3ShotokuwariZeiritsu.TabIndex = 2731
        Me.lblD3ShotokuwariZeiritsu.Text = "/100"
        '
        'txtD3ShotokuwariZeiritsu
        '
        Me.txtD3ShotokuwariZeiritsu.BackColor = System.Drawing.Color.White
        Me.txtD3ShotokuwariZeiritsu.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtD3ShotokuwariZeiritsu.ClearAction = GrapeCity.Win.Input.ClearAction.Text
        Me.txtD3ShotokuwariZeiritsu.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtD3ShotokuwariZeiritsu.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtD3ShotokuwariZeiritsu.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##0.0", "", "", "-", "", "", "")
        Me.txtD3ShotokuwariZeiritsu.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.None, System.Windows.Forms.FlatStyle.System)
        Me.txtD3ShotokuwariZeiritsu.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtD3ShotokuwariZeiritsu.Format = New GrapeCity.Win.Input.NumberFormat("##0.0", "", "", "-", "", "", "")
        Me.txtD3ShotokuwariZeiritsu.Location = New System.Drawing.Point(304, 1144)
        Me.txtD3ShotokuwariZeiritsu.MaxValue = New Decimal(New Integer() {9999, 0, 0, 65536})
        Me.txtD3ShotokuwariZeiritsu.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtD3ShotokuwariZeiritsu.Name = "txtD3ShotokuwariZeiritsu"
        Me.txtD3ShotokuwariZeiritsu.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.FocusNextControl, GrapeCity.Win.Input.KeyActions.FocusPreviousControl})
        Me.txtD3ShotokuwariZeiritsu.Size = New System.Drawing.Size(56, 20)
        Me.txtD3ShotokuwariZeiritsu.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.None, System.Windows.Forms.FlatStyle.System)
        Me.txtD3ShotokuwariZeiritsu.TabIndex = 41
        Me.txtD3ShotokuwariZeiritsu.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtD3ShotokuwariZeiritsu.Value = Nothing
        '
        'txtD3ShotokuwariKazei
        '
        Me.txtD3ShotokuwariKazei.BackColor = System.Drawing.Color.White
        Me.txtD3ShotokuwariKazei.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtD3ShotokuwariKazei.ClearAction = GrapeCity.Win.Input.ClearAction.Text
        Me.txtD3ShotokuwariKazei.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtD3ShotokuwariKazei.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtD3ShotokuwariKazei.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtD3ShotokuwariKazei.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.None, System.Windows.Forms.FlatStyle.System)
        Me.txtD3ShotokuwariKazei.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtD3ShotokuwariKazei.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtD3ShotokuwariKazei.Location = New System.Drawing.Point(191, 1144)
        Me.txtD3ShotokuwariKazei.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtD3ShotokuwariKazei.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtD3ShotokuwariKazei.Name = "txtD3ShotokuwariKazei"
        Me.txtD3ShotokuwariKazei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.FocusNextControl, GrapeCity.Win.Input.KeyActions.FocusPreviousControl})
        Me.txtD3ShotokuwariKazei.Size = New System.Drawing.Size(108, 20)
        Me.txtD3ShotokuwariKazei.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.None, System.Windows.Forms.FlatStyle.System)
        Me.txtD3ShotokuwariKazei.TabIndex = 40
        Me.txtD3ShotokuwariKazei.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtD3ShotokuwariKazei.Value = Nothing
        '
        'lblD3ShotokuwariKazei1
        '
        Appearance9.TextVAlignAsString = "Middle"
        Me.lblD3ShotokuwariKazei1.Appearance = Appearance9
        Me.lblD3ShotokuwariKazei1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblD3ShotokuwariKazei1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblD3ShotokuwariKazei1.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.25!)
        Me.lblD3ShotokuwariKazei1.JustifyFull = True
        Me.lblD3ShotokuwariKazei1.Location = New System.Drawing.Point(3, 1139)
        Me.lblD3ShotokuwariKazei1.Name = "lblD3ShotokuwariKazei1"
        Me.lblD3ShotokuwariKazei1.Size = New System.Drawing.Size(160, 15)
        Me.lblD3ShotokuwariKazei1.TabIndex = 2730
        Me.lblD3ShotokuwariKazei1.Text = "法第72条の2第1項第3号に掲げる事業の"
        '
        'lblD3ShotokuwariKazeiNo
        '
        Me.lblD3ShotokuwariKazeiNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblD3ShotokuwariKazeiNo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblD3ShotokuwariKazeiNo.IsEllipse = True
        Me.lblD3ShotokuwariKazeiNo.Location = New System.Drawing.Point(166, 1144)
        Me.lblD3ShotokuwariKazeiNo.Name = "lblD3ShotokuwariKazeiNo"
        Me.lblD3ShotokuwariKazeiNo.Size = New System.Drawing.Size(20, 20)
        Me.lblD3ShotokuwariKazeiNo.TabIndex = 2729
        Me.lblD3ShotokuwariKazeiNo.TabStop = False
        Me.lblD3ShotokuwariKazeiNo.Text = "65"
        Me.lblD3ShotokuwariKazeiNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'JalnorexLine42
        '
        Me.JalnorexLine42.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine42.Location = New System.Drawing.Point(0, 1135)
        Me.JalnorexLine42.Name = "JalnorexLine42"
        Me.JalnorexLine42.Size = New System.Drawing.Size(504, 1)
        Me.JalnorexLine42.TabIndex = 2725
        Me.JalnorexLine42.TabStop = False
        '
        'lblD2ShotokuwariKazei2
        '
        Appearance10.TextVAlignAsString = "Middle"
        Me.lblD2ShotokuwariKazei2.Appearance = Appearance10
        Me.lblD2ShotokuwariKazei2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblD2ShotokuwariKazei2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblD2ShotokuwariKazei2.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.25!)
        Me.lblD2ShotokuwariKazei2.JustifyFull = True
        Me.lblD2ShotokuwariKazei2.Location = New System.Drawing.Point(3, 1117)
        Me.lblD2ShotokuwariKazei2.Name = "lblD2ShotokuwariKazei2"
        Me.lblD2ShotokuwariKazei2.Size = New System.Drawing.Size(160, 15)
        Me.lblD2ShotokuwariKazei2.TabIndex = 2724
        Me.lblD2ShotokuwariKazei2.Text = "収入割に係る特別法人事業税額"
        '
        'lblD1ShotokuwariKazei2
        '
        Appearance11.TextVAlignAsString = "Middle"
        Me.lblD1ShotokuwariKazei2.Appearance = Appearance11
        Me.lblD1ShotokuwariKazei2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblD1ShotokuwariKazei2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblD1ShotokuwariKazei2.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.25!)
        Me.lblD1ShotokuwariKazei2.JustifyFull = True
        Me.lblD1ShotokuwariKazei2.Location = New System.Drawing.Point(3, 1080)
        Me.lblD1ShotokuwariKazei2.Name = "lblD1ShotokuwariKazei2"
        Me.lblD1ShotokuwariKazei2.Size = New System.Drawing.Size(160, 15)
        Me.lblD1ShotokuwariKazei2.TabIndex = 2723
        Me.lblD1ShotokuwariKazei2.Text = "所得割に係る特別法人事業税額"
        '
        'JalnorexLine48
        '
        Me.JalnorexLine48.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine48.Location = New System.Drawing.Point(360, 976)
        Me.JalnorexLine48.Name = "JalnorexLine48"
        Me.JalnorexLine48.Size = New System.Drawing.Size(1, 55)
        Me.JalnorexLine48.TabIndex = 2722
        Me.JalnorexLine48.TabStop = False
        '
        'JalnorexLine59
        '
        Me.JalnorexLine59.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine59.Location = New System.Drawing.Point(20, 976)
        Me.JalnorexLine59.Name = "JalnorexLine59"
        Me.JalnorexLine59.Size = New System.Drawing.Size(484, 1)
        Me.JalnorexLine59.TabIndex = 2721
        Me.JalnorexLine59.TabStop = False
        '
        'JalnorexLine61
        '
        Me.JalnorexLine61.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine61.Location = New System.Drawing.Point(20, 1003)
        Me.JalnorexLine61.Name = "JalnorexLine61"
        Me.JalnorexLine61.Size = New System.Drawing.Size(485, 1)
        Me.JalnorexLine61.TabIndex = 2720
        Me.JalnorexLine61.TabStop = False
        '
        'JalnorexLine62
        '
        Me.JalnorexLine62.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine62.Location = New System.Drawing.Point(120, 976)
        Me.JalnorexLine62.Name = "JalnorexLine62"
        Me.JalnorexLine62.Size = New System.Drawing.Size(1, 55)
        Me.JalnorexLine62.TabIndex = 2719
        Me.JalnorexLine62.TabStop = False
        '
        'JalnorexLine63
        '
        Me.JalnorexLine63.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine63.Location = New System.Drawing.Point(148, 976)
        Me.JalnorexLine63.Name = "JalnorexLine63"
        Me.JalnorexLine63.Size = New System.Drawing.Size(1, 55)
        Me.JalnorexLine63.TabIndex = 2718
        Me.JalnorexLine63.TabStop = False
        '
        'txtD3NofuJigyoZeiShunyuGaku
        '
        Me.txtD3NofuJigyoZeiShunyuGaku.BackColor = System.Drawing.Color.White
        Me.txtD3NofuJigyoZeiShunyuGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtD3NofuJigyoZeiShunyuGaku.ClearAction = GrapeCity.Win.Input.ClearAction.Text
        Me.txtD3NofuJigyoZeiShunyuGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtD3NofuJigyoZeiShunyuGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtD3NofuJigyoZeiShunyuGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtD3NofuJigyoZeiShunyuGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.None, System.Windows.Forms.FlatStyle.System)
        Me.txtD3NofuJigyoZeiShunyuGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtD3NofuJigyoZeiShunyuGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtD3NofuJigyoZeiShunyuGaku.Location = New System.Drawing.Point(394, 1007)
        Me.txtD3NofuJigyoZeiShunyuGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtD3NofuJigyoZeiShunyuGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtD3NofuJigyoZeiShunyuGaku.Name = "txtD3NofuJigyoZeiShunyuGaku"
        Me.txtD3NofuJigyoZeiShunyuGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.FocusNextControl, GrapeCity.Win.Input.KeyActions.FocusPreviousControl})
        Me.txtD3NofuJigyoZeiShunyuGaku.Size = New System.Drawing.Size(108, 20)
        Me.txtD3NofuJigyoZeiShunyuGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.None, System.Windows.Forms.FlatStyle.System)
        Me.txtD3NofuJigyoZeiShunyuGaku.TabIndex = 37
        Me.txtD3NofuJigyoZeiShunyuGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtD3NofuJigyoZeiShunyuGaku.Value = Nothing
        '
        'txtD3NofuJigyoZeiShotokuwariGaku
        '
        Me.txtD3NofuJigyoZeiShotokuwariGaku.BackColor = System.Drawing.Color.White
        Me.txtD3NofuJigyoZeiShotokuwariGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtD3NofuJigyoZeiShotokuwariGaku.ClearAction = GrapeCity.Win.Input.ClearAction.Text
        Me.txtD3NofuJigyoZeiShotokuwariGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtD3NofuJigyoZeiShotokuwariGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtD3NofuJigyoZeiShotokuwariGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtD3NofuJigyoZeiShotokuwariGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.None, System.Windows.Forms.FlatStyle.System)
        Me.txtD3NofuJigyoZeiShotokuwariGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtD3NofuJigyoZeiShotokuwariGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtD3NofuJigyoZeiShotokuwariGaku.Location = New System.Drawing.Point(152, 980)
        Me.txtD3NofuJigyoZeiShotokuwariGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtD3NofuJigyoZeiShotokuwariGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtD3NofuJigyoZeiShotokuwariGaku.Name = "txtD3NofuJigyoZeiShotokuwariGaku"
        Me.txtD3NofuJigyoZeiShotokuwariGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.FocusNextControl, GrapeCity.Win.Input.KeyActions.FocusPreviousControl})
        Me.txtD3NofuJigyoZeiShotokuwariGaku.Size = New System.Drawing.Size(108, 20)
        Me.txtD3NofuJigyoZeiShotokuwariGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.None, System.Windows.Forms.FlatStyle.System)
        Me.txtD3NofuJigyoZeiShotokuwariGaku.TabIndex = 34
        Me.txtD3NofuJigyoZeiShotokuwariGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtD3NofuJigyoZeiShotokuwariGaku.Value = Nothing
        '
        'lblD3NofuJigyoZeiShunyuGaku
        '
        Appearance12.TextVAlignAsString = "Middle"
        Me.lblD3NofuJigyoZeiShunyuGaku.Appearance = Appearance12
        Me.lblD3NofuJigyoZeiShunyuGaku.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblD3NofuJigyoZeiShunyuGaku.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblD3NofuJigyoZeiShunyuGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblD3NofuJigyoZeiShunyuGaku.JustifyFull = True
        Me.lblD3NofuJigyoZeiShunyuGaku.Location = New System.Drawing.Point(272, 1006)
        Me.lblD3NofuJigyoZeiShunyuGaku.Name = "lblD3NofuJigyoZeiShunyuGaku"
        Me.lblD3NofuJigyoZeiShunyuGaku.Size = New System.Drawing.Size(84, 22)
        Me.lblD3NofuJigyoZeiShunyuGaku.TabIndex = 2717
        Me.lblD3NofuJigyoZeiShunyuGaku.Text = "収入割"
        '
        'lblD3NofuJigyoZeiShotokuwariGaku
        '
        Appearance13.TextVAlignAsString = "Middle"
        Me.lblD3NofuJigyoZeiShotokuwariGaku.Appearance = Appearance13
        Me.lblD3NofuJigyoZeiShotokuwariGaku.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblD3NofuJigyoZeiShotokuwariGaku.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblD3NofuJigyoZeiShotokuwariGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblD3NofuJigyoZeiShotokuwariGaku.JustifyFull = True
        Me.lblD3NofuJigyoZeiShotokuwariGaku.Location = New System.Drawing.Point(28, 979)
        Me.lblD3NofuJigyoZeiShotokuwariGaku.Name = "lblD3NofuJigyoZeiShotokuwariGaku"
        Me.lblD3NofuJigyoZeiShotokuwariGaku.Size = New System.Drawing.Size(88, 22)
        Me.lblD3NofuJigyoZeiShotokuwariGaku.TabIndex = 2715
        Me.lblD3NofuJigyoZeiShotokuwariGaku.Text = "所得割"
        '
        'lblD3NofuJigyoZeiFukakachiGaku
        '
        Appearance14.TextVAlignAsString = "Middle"
        Me.lblD3NofuJigyoZeiFukakachiGaku.Appearance = Appearance14
        Me.lblD3NofuJigyoZeiFukakachiGaku.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblD3NofuJigyoZeiFukakachiGaku.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblD3NofuJigyoZeiFukakachiGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblD3NofuJigyoZeiFukakachiGaku.JustifyFull = True
        Me.lblD3NofuJigyoZeiFukakachiGaku.Location = New System.Drawing.Point(272, 979)
        Me.lblD3NofuJigyoZeiFukakachiGaku.Name = "lblD3NofuJigyoZeiFukakachiGaku"
        Me.lblD3NofuJigyoZeiFukakachiGaku.Size = New System.Drawing.Size(84, 22)
        Me.lblD3NofuJigyoZeiFukakachiGaku.TabIndex = 2714
        Me.lblD3NofuJigyoZeiFukakachiGaku.Text = "付加価値割"
        '
        'JalnorexLine72
        '
        Me.JalnorexLine72.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine72.Location = New System.Drawing.Point(263, 976)
        Me.JalnorexLine72.Name = "JalnorexLine72"
        Me.JalnorexLine72.Size = New System.Drawing.Size(1, 55)
        Me.JalnorexLine72.TabIndex = 2713
        Me.JalnorexLine72.TabStop = False
        '
        'lblD3NofuJigyoZeiShunyuGakuNo
        '
        Me.lblD3NofuJigyoZeiShunyuGakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblD3NofuJigyoZeiShunyuGakuNo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblD3NofuJigyoZeiShunyuGakuNo.IsEllipse = True
        Me.lblD3NofuJigyoZeiShunyuGakuNo.Location = New System.Drawing.Point(366, 1007)
        Me.lblD3NofuJigyoZeiShunyuGakuNo.Name = "lblD3NofuJigyoZeiShunyuGakuNo"
        Me.lblD3NofuJigyoZeiShunyuGakuNo.Size = New System.Drawing.Size(20, 20)
        Me.lblD3NofuJigyoZeiShunyuGakuNo.TabIndex = 2712
        Me.lblD3NofuJigyoZeiShunyuGakuNo.TabStop = False
        Me.lblD3NofuJigyoZeiShunyuGakuNo.Text = "62"
        Me.lblD3NofuJigyoZeiShunyuGakuNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblD3NofuJigyoZeiShihonGakuNo
        '
        Me.lblD3NofuJigyoZeiShihonGakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblD3NofuJigyoZeiShihonGakuNo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblD3NofuJigyoZeiShihonGakuNo.IsEllipse = True
        Me.lblD3NofuJigyoZeiShihonGakuNo.Location = New System.Drawing.Point(124, 1007)
        Me.lblD3NofuJigyoZeiShihonGakuNo.Name = "lblD3NofuJigyoZeiShihonGakuNo"
        Me.lblD3NofuJigyoZeiShihonGakuNo.Size = New System.Drawing.Size(20, 20)
        Me.lblD3NofuJigyoZeiShihonGakuNo.TabIndex = 2711
        Me.lblD3NofuJigyoZeiShihonGakuNo.TabStop = False
        Me.lblD3NofuJigyoZeiShihonGakuNo.Text = "61"
        Me.lblD3NofuJigyoZeiShihonGakuNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblD3NofuJigyoZeiFukakachiGakuNo
        '
        Me.lblD3NofuJigyoZeiFukakachiGakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblD3NofuJigyoZeiFukakachiGakuNo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblD3NofuJigyoZeiFukakachiGakuNo.IsEllipse = True
        Me.lblD3NofuJigyoZeiFukakachiGakuNo.Location = New System.Drawing.Point(366, 980)
        Me.lblD3NofuJigyoZeiFukakachiGakuNo.Name = "lblD3NofuJigyoZeiFukakachiGakuNo"
        Me.lblD3NofuJigyoZeiFukakachiGakuNo.Size = New System.Drawing.Size(20, 20)
        Me.lblD3NofuJigyoZeiFukakachiGakuNo.TabIndex = 2710
        Me.lblD3NofuJigyoZeiFukakachiGakuNo.TabStop = False
        Me.lblD3NofuJigyoZeiFukakachiGakuNo.Text = "60"
        Me.lblD3NofuJigyoZeiFukakachiGakuNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblD3NofuJigyoZeiShotokuwariGakuNo
        '
        Me.lblD3NofuJigyoZeiShotokuwariGakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblD3NofuJigyoZeiShotokuwariGakuNo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblD3NofuJigyoZeiShotokuwariGakuNo.IsEllipse = True
        Me.lblD3NofuJigyoZeiShotokuwariGakuNo.Location = New System.Drawing.Point(124, 980)
        Me.lblD3NofuJigyoZeiShotokuwariGakuNo.Name = "lblD3NofuJigyoZeiShotokuwariGakuNo"
        Me.lblD3NofuJigyoZeiShotokuwariGakuNo.Size = New System.Drawing.Size(20, 20)
        Me.lblD3NofuJigyoZeiShotokuwariGakuNo.TabIndex = 2709
        Me.lblD3NofuJigyoZeiShotokuwariGakuNo.TabStop = False
        Me.lblD3NofuJigyoZeiShotokuwariGakuNo.Text = "59"
        Me.lblD3NofuJigyoZeiShotokuwariGakuNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblD3NofuJigyoZeiShihonGaku
        '
        Appearance15.TextVAlignAsString = "Middle"
        Me.lblD3NofuJigyoZeiShihonGaku.Appearance = Appearance15
        Me.lblD3NofuJigyoZeiShihonGaku.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblD3NofuJigyoZeiShihonGaku.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblD3NofuJigyoZeiShihonGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblD3NofuJigyoZeiShihonGaku.JustifyFull = True
        Me.lblD3NofuJigyoZeiShihonGaku.Location = New System.Drawing.Point(28, 1006)
        Me.lblD3NofuJigyoZeiShihonGaku.Name = "lblD3NofuJigyoZeiShihonGaku"
    End Sub

End Class

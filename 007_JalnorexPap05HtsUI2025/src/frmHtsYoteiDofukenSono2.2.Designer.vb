Partial Public Class frmHtsYoteiDofukenSono2
    Inherits frmHtsShinkokushoYoteiInputTreePageBase

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'lblHeadZenKimatsuShihonKingaku1
        '
        Me.lblHeadZenKimatsuShihonKingaku1.JustifyFull = True
        Me.lblHeadZenKimatsuShihonKingaku1.Location = New System.Drawing.Point(516, 136)
        Me.lblHeadZenKimatsuShihonKingaku1.Name = "lblHeadZenKimatsuShihonKingaku1"
        Me.lblHeadZenKimatsuShihonKingaku1.Size = New System.Drawing.Size(152, 14)
        Me.lblHeadZenKimatsuShihonKingaku1.TabIndex = 0
        Me.lblHeadZenKimatsuShihonKingaku1.Text = "前期末現在の資本金の額"
        '
        'JalnorexLine64
        '
        Me.JalnorexLine64.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine64.Location = New System.Drawing.Point(509, 846)
        Me.JalnorexLine64.Name = "JalnorexLine64"
        Me.JalnorexLine64.Size = New System.Drawing.Size(316, 1)
        Me.JalnorexLine64.TabIndex = 0
        Me.JalnorexLine64.TabStop = False
        '
        'JalnorexLine60
        '
        Me.JalnorexLine60.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine60.Location = New System.Drawing.Point(380, 848)
        Me.JalnorexLine60.Name = "JalnorexLine60"
        Me.JalnorexLine60.Size = New System.Drawing.Size(1, 33)
        Me.JalnorexLine60.TabIndex = 0
        Me.JalnorexLine60.TabStop = False
        '
        'JalnorexLine59
        '
        Me.JalnorexLine59.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine59.Location = New System.Drawing.Point(352, 848)
        Me.JalnorexLine59.Name = "JalnorexLine59"
        Me.JalnorexLine59.Size = New System.Drawing.Size(1, 33)
        Me.JalnorexLine59.TabIndex = 0
        Me.JalnorexLine59.TabStop = False
        '
        'txtChoshuYuyoZeiGaku
        '
        Me.txtChoshuYuyoZeiGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtChoshuYuyoZeiGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtChoshuYuyoZeiGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearData
        Me.txtChoshuYuyoZeiGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtChoshuYuyoZeiGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtChoshuYuyoZeiGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtChoshuYuyoZeiGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtChoshuYuyoZeiGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtChoshuYuyoZeiGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtChoshuYuyoZeiGaku.Location = New System.Drawing.Point(388, 854)
        Me.txtChoshuYuyoZeiGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtChoshuYuyoZeiGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtChoshuYuyoZeiGaku.Name = "txtChoshuYuyoZeiGaku"
        Me.txtChoshuYuyoZeiGaku.ReadOnly = True
        Me.txtChoshuYuyoZeiGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtChoshuYuyoZeiGaku.Size = New System.Drawing.Size(108, 20)
        Me.txtChoshuYuyoZeiGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtChoshuYuyoZeiGaku.TabIndex = 0
        Me.txtChoshuYuyoZeiGaku.TabStop = False
        Me.txtChoshuYuyoZeiGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtChoshuYuyoZeiGaku.Value = Nothing
        '
        'lblChoshuYuyoZeiGakuNo
        '
        Me.lblChoshuYuyoZeiGakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChoshuYuyoZeiGakuNo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblChoshuYuyoZeiGakuNo.IsEllipse = True
        Me.lblChoshuYuyoZeiGakuNo.Location = New System.Drawing.Point(356, 854)
        Me.lblChoshuYuyoZeiGakuNo.Name = "lblChoshuYuyoZeiGakuNo"
        Me.lblChoshuYuyoZeiGakuNo.Size = New System.Drawing.Size(20, 20)
        Me.lblChoshuYuyoZeiGakuNo.TabIndex = 0
        Me.lblChoshuYuyoZeiGakuNo.TabStop = False
        Me.lblChoshuYuyoZeiGakuNo.Text = "22"
        Me.lblChoshuYuyoZeiGakuNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblChoshuYuyoZeiGaku
        '
        appearance1.TextVAlignAsString = "Middle"
        Me.lblChoshuYuyoZeiGaku.Appearance = appearance1
        Me.lblChoshuYuyoZeiGaku.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblChoshuYuyoZeiGaku.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblChoshuYuyoZeiGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChoshuYuyoZeiGaku.JustifyFull = True
        Me.lblChoshuYuyoZeiGaku.Location = New System.Drawing.Point(8, 854)
        Me.lblChoshuYuyoZeiGaku.Name = "lblChoshuYuyoZeiGaku"
        Me.lblChoshuYuyoZeiGaku.Size = New System.Drawing.Size(340, 21)
        Me.lblChoshuYuyoZeiGaku.TabIndex = 0
        Me.lblChoshuYuyoZeiGaku.Text = "法第15条の4の徴収猶予を受けようとする税額"
        '
        'JalnorexLine98
        '
        Me.JalnorexLine98.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine98.Location = New System.Drawing.Point(0, 848)
        Me.JalnorexLine98.Name = "JalnorexLine98"
        Me.JalnorexLine98.Size = New System.Drawing.Size(505, 1)
        Me.JalnorexLine98.TabIndex = 0
        Me.JalnorexLine98.TabStop = False
        '
        'lblYoteiShinkokuZeigaku18
        '
        appearance2.TextHAlignAsString = "Center"
        appearance2.TextVAlignAsString = "Middle"
        Me.lblYoteiShinkokuZeigaku18.Appearance = appearance2
        Me.lblYoteiShinkokuZeigaku18.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblYoteiShinkokuZeigaku18.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblYoteiShinkokuZeigaku18.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYoteiShinkokuZeigaku18.Location = New System.Drawing.Point(312, 754)
        Me.lblYoteiShinkokuZeigaku18.Name = "lblYoteiShinkokuZeigaku18"
        Me.lblYoteiShinkokuZeigaku18.Size = New System.Drawing.Size(10, 22)
        Me.lblYoteiShinkokuZeigaku18.TabIndex = 0
        Me.lblYoteiShinkokuZeigaku18.Text = "＋"
        '
        'lblYoteiShinkokuZeigaku16
        '
        appearance3.TextHAlignAsString = "Center"
        appearance3.TextVAlignAsString = "Middle"
        Me.lblYoteiShinkokuZeigaku16.Appearance = appearance3
        Me.lblYoteiShinkokuZeigaku16.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblYoteiShinkokuZeigaku16.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblYoteiShinkokuZeigaku16.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYoteiShinkokuZeigaku16.Location = New System.Drawing.Point(285, 754)
        Me.lblYoteiShinkokuZeigaku16.Name = "lblYoteiShinkokuZeigaku16"
        Me.lblYoteiShinkokuZeigaku16.Size = New System.Drawing.Size(10, 22)
        Me.lblYoteiShinkokuZeigaku16.TabIndex = 0
        Me.lblYoteiShinkokuZeigaku16.Text = "＋"
        '
        'lblYoteiShinkokuZeigaku14
        '
        appearance4.TextHAlignAsString = "Center"
        appearance4.TextVAlignAsString = "Middle"
        Me.lblYoteiShinkokuZeigaku14.Appearance = appearance4
        Me.lblYoteiShinkokuZeigaku14.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblYoteiShinkokuZeigaku14.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblYoteiShinkokuZeigaku14.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYoteiShinkokuZeigaku14.Location = New System.Drawing.Point(258, 754)
        Me.lblYoteiShinkokuZeigaku14.Name = "lblYoteiShinkokuZeigaku14"
        Me.lblYoteiShinkokuZeigaku14.Size = New System.Drawing.Size(10, 22)
        Me.lblYoteiShinkokuZeigaku14.TabIndex = 0
        Me.lblYoteiShinkokuZeigaku14.Text = "＋"
        '
        'lblYoteiShinkokuZeigaku12
        '
        appearance5.TextHAlignAsString = "Center"
        appearance5.TextVAlignAsString = "Middle"
        Me.lblYoteiShinkokuZeigaku12.Appearance = appearance5
        Me.lblYoteiShinkokuZeigaku12.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblYoteiShinkokuZeigaku12.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblYoteiShinkokuZeigaku12.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYoteiShinkokuZeigaku12.Location = New System.Drawing.Point(231, 754)
        Me.lblYoteiShinkokuZeigaku12.Name = "lblYoteiShinkokuZeigaku12"
        Me.lblYoteiShinkokuZeigaku12.Size = New System.Drawing.Size(10, 22)
        Me.lblYoteiShinkokuZeigaku12.TabIndex = 0
        Me.lblYoteiShinkokuZeigaku12.Text = "＋"
        '
        'lblYoteiShinkokuZeigaku19
        '
        Me.lblYoteiShinkokuZeigaku19.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYoteiShinkokuZeigaku19.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblYoteiShinkokuZeigaku19.IsEllipse = True
        Me.lblYoteiShinkokuZeigaku19.Location = New System.Drawing.Point(322, 757)
        Me.lblYoteiShinkokuZeigaku19.Name = "lblYoteiShinkokuZeigaku19"
        Me.lblYoteiShinkokuZeigaku19.Size = New System.Drawing.Size(16, 16)
        Me.lblYoteiShinkokuZeigaku19.TabIndex = 0
        Me.lblYoteiShinkokuZeigaku19.TabStop = False
        Me.lblYoteiShinkokuZeigaku19.Text = "18"
        Me.lblYoteiShinkokuZeigaku19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblYoteiShinkokuZeigaku17
        '
        Me.lblYoteiShinkokuZeigaku17.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYoteiShinkokuZeigaku17.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblYoteiShinkokuZeigaku17.IsEllipse = True
        Me.lblYoteiShinkokuZeigaku17.Location = New System.Drawing.Point(295, 757)
        Me.lblYoteiShinkokuZeigaku17.Name = "lblYoteiShinkokuZeigaku17"
        Me.lblYoteiShinkokuZeigaku17.Size = New System.Drawing.Size(16, 16)
        Me.lblYoteiShinkokuZeigaku17.TabIndex = 0
        Me.lblYoteiShinkokuZeigaku17.TabStop = False
        Me.lblYoteiShinkokuZeigaku17.Text = "16"
        Me.lblYoteiShinkokuZeigaku17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblYoteiShinkokuZeigaku15
        '
        Me.lblYoteiShinkokuZeigaku15.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYoteiShinkokuZeigaku15.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblYoteiShinkokuZeigaku15.IsEllipse = True
        Me.lblYoteiShinkokuZeigaku15.Location = New System.Drawing.Point(268, 757)
        Me.lblYoteiShinkokuZeigaku15.Name = "lblYoteiShinkokuZeigaku15"
        Me.lblYoteiShinkokuZeigaku15.Size = New System.Drawing.Size(16, 16)
        Me.lblYoteiShinkokuZeigaku15.TabIndex = 0
        Me.lblYoteiShinkokuZeigaku15.TabStop = False
        Me.lblYoteiShinkokuZeigaku15.Text = "15"
        Me.lblYoteiShinkokuZeigaku15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblYoteiShinkokuZeigaku13
        '
        Me.lblYoteiShinkokuZeigaku13.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYoteiShinkokuZeigaku13.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblYoteiShinkokuZeigaku13.IsEllipse = True
        Me.lblYoteiShinkokuZeigaku13.Location = New System.Drawing.Point(241, 757)
        Me.lblYoteiShinkokuZeigaku13.Name = "lblYoteiShinkokuZeigaku13"
        Me.lblYoteiShinkokuZeigaku13.Size = New System.Drawing.Size(16, 16)
        Me.lblYoteiShinkokuZeigaku13.TabIndex = 0
        Me.lblYoteiShinkokuZeigaku13.TabStop = False
        Me.lblYoteiShinkokuZeigaku13.Text = "14"
        Me.lblYoteiShinkokuZeigaku13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtD1ShotokuWarigaku
        '
        Me.txtD1ShotokuWarigaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtD1ShotokuWarigaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtD1ShotokuWarigaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearData
        Me.txtD1ShotokuWarigaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtD1ShotokuWarigaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtD1ShotokuWarigaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtD1ShotokuWarigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtD1ShotokuWarigaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtD1ShotokuWarigaku.Location = New System.Drawing.Point(388, 416)
        Me.txtD1ShotokuWarigaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtD1ShotokuWarigaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtD1ShotokuWarigaku.Name = "txtD1ShotokuWarigaku"
        Me.txtD1ShotokuWarigaku.ReadOnly = True
        Me.txtD1ShotokuWarigaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtD1ShotokuWarigaku.Size = New System.Drawing.Size(108, 20)
        Me.txtD1ShotokuWarigaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtD1ShotokuWarigaku.TabIndex = 21
        Me.txtD1ShotokuWarigaku.Value = Nothing
        '
        'JalnorexLine97
        '
        Me.JalnorexLine97.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine97.Location = New System.Drawing.Point(380, 580)
        Me.JalnorexLine97.Name = "JalnorexLine97"
        Me.JalnorexLine97.Size = New System.Drawing.Size(1, 267)
        Me.JalnorexLine97.TabIndex = 0
        Me.JalnorexLine97.TabStop = False
        '
        'JalnorexLine99
        '
        Me.JalnorexLine99.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine99.Location = New System.Drawing.Point(352, 580)
        Me.JalnorexLine99.Name = "JalnorexLine99"
        Me.JalnorexLine99.Size = New System.Drawing.Size(1, 267)
        Me.JalnorexLine99.TabIndex = 0
        Me.JalnorexLine99.TabStop = False
        '
        'txtD3ShunyuWarigaku
        '
        Me.txtD3ShunyuWarigaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtD3ShunyuWarigaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtD3ShunyuWarigaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearData
        Me.txtD3ShunyuWarigaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtD3ShunyuWarigaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtD3ShunyuWarigaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtD3ShunyuWarigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtD3ShunyuWarigaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtD3ShunyuWarigaku.Location = New System.Drawing.Point(388, 668)
        Me.txtD3ShunyuWarigaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtD3ShunyuWarigaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtD3ShunyuWarigaku.Name = "txtD3ShunyuWarigaku"
        Me.txtD3ShunyuWarigaku.ReadOnly = True
        Me.txtD3ShunyuWarigaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtD3ShunyuWarigaku.Size = New System.Drawing.Size(108, 20)
        Me.txtD3ShunyuWarigaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtD3ShunyuWarigaku.TabIndex = 27
        Me.txtD3ShunyuWarigaku.Value = Nothing
        '
        'lblD3ShunyuWarigaku1
        '
        appearance6.TextVAlignAsString = "Middle"
        Me.lblD3ShunyuWarigaku1.Appearance = appearance6
        Me.lblD3ShunyuWarigaku1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblD3ShunyuWarigaku1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblD3ShunyuWarigaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblD3ShunyuWarigaku1.JustifyFull = True
        Me.lblD3ShunyuWarigaku1.Location = New System.Drawing.Point(8, 668)
        Me.lblD3ShunyuWarigaku1.Name = "lblD3ShunyuWarigaku1"
        Me.lblD3ShunyuWarigaku1.Size = New System.Drawing.Size(128, 22)
        Me.lblD3ShunyuWarigaku1.TabIndex = 0
        Me.lblD3ShunyuWarigaku1.Text = "収入割額"
        '
        'txtD3ShunyuWarigakuZenTsukisu
        '
        Me.txtD3ShunyuWarigakuZenTsukisu.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtD3ShunyuWarigakuZenTsukisu.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtD3ShunyuWarigakuZenTsukisu.ClearAction = GrapeCity.Win.Input.ClearAction.ClearData
        Me.txtD3ShunyuWarigakuZenTsukisu.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtD3ShunyuWarigakuZenTsukisu.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtD3ShunyuWarigakuZenTsukisu.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#0", "", "", "-", "", "0", "")
        Me.txtD3ShunyuWarigakuZenTsukisu.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtD3ShunyuWarigakuZenTsukisu.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtD3ShunyuWarigakuZenTsukisu.Format = New GrapeCity.Win.Input.NumberFormat("#0", "", "", "-", "", "0", "")
        Me.txtD3ShunyuWarigakuZenTsukisu.Location = New System.Drawing.Point(316, 668)
        Me.txtD3ShunyuWarigakuZenTsukisu.MaxValue = New Decimal(New Integer() {12, 0, 0, 0})
        Me.txtD3ShunyuWarigakuZenTsukisu.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtD3ShunyuWarigakuZenTsukisu.Name = "txtD3ShunyuWarigakuZenTsukisu"
        Me.txtD3ShunyuWarigakuZenTsukisu.ReadOnly = True
        Me.txtD3ShunyuWarigakuZenTsukisu.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtD3ShunyuWarigakuZenTsukisu.Size = New System.Drawing.Size(24, 20)
        Me.txtD3ShunyuWarigakuZenTsukisu.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtD3ShunyuWarigakuZenTsukisu.TabIndex = 0
        Me.txtD3ShunyuWarigakuZenTsukisu.TabStop = False
        Me.txtD3ShunyuWarigakuZenTsukisu.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtD3ShunyuWarigakuZenTsukisu.Value = Nothing
        '
        'lblD3ShunyuWarigaku3
        '
        Me.lblD3ShunyuWarigaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblD3ShunyuWarigaku3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblD3ShunyuWarigaku3.IsEllipse = True
        Me.lblD3ShunyuWarigaku3.Location = New System.Drawing.Point(144, 668)
        Me.lblD3ShunyuWarigaku3.Name = "lblD3ShunyuWarigaku3"
        Me.lblD3ShunyuWarigaku3.Size = New System.Drawing.Size(20, 20)
        Me.lblD3ShunyuWarigaku3.TabIndex = 0
        Me.lblD3ShunyuWarigaku3.TabStop = False
        Me.lblD3ShunyuWarigaku3.Text = "62"
        Me.lblD3ShunyuWarigaku3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblD3ShunyuWarigaku2
        '
        appearance7.TextVAlignAsString = "Middle"
        Me.lblD3ShunyuWarigaku2.Appearance = appearance7
        Me.lblD3ShunyuWarigaku2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblD3ShunyuWarigaku2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblD3ShunyuWarigaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblD3ShunyuWarigaku2.Location = New System.Drawing.Point(133, 668)
        Me.lblD3ShunyuWarigaku2.Name = "lblD3ShunyuWarigaku2"
        Me.lblD3ShunyuWarigaku2.Size = New System.Drawing.Size(223, 22)
        Me.lblD3ShunyuWarigaku2.TabIndex = 0
        Me.lblD3ShunyuWarigaku2.Text = "(　 　× 6 / 前事業年度の月数　　 )"
        '
        'lblD3ShunyuWarigakuNo
        '
        Me.lblD3ShunyuWarigakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblD3ShunyuWarigakuNo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblD3ShunyuWarigakuNo.IsEllipse = True
        Me.lblD3ShunyuWarigakuNo.Location = New System.Drawing.Point(356, 668)
        Me.lblD3ShunyuWarigakuNo.Name = "lblD3ShunyuWarigakuNo"
        Me.lblD3ShunyuWarigakuNo.Size = New System.Drawing.Size(20, 20)
        Me.lblD3ShunyuWarigakuNo.TabIndex = 0
        Me.lblD3ShunyuWarigakuNo.TabStop = False
        Me.lblD3ShunyuWarigakuNo.Text = "16"
        Me.lblD3ShunyuWarigakuNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblD3ShihonWarigaku1
        '
        appearance8.TextVAlignAsString = "Middle"
        Me.lblD3ShihonWarigaku1.Appearance = appearance8
        Me.lblD3ShihonWarigaku1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblD3ShihonWarigaku1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblD3ShihonWarigaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblD3ShihonWarigaku1.JustifyFull = True
        Me.lblD3ShihonWarigaku1.Location = New System.Drawing.Point(8, 640)
        Me.lblD3ShihonWarigaku1.Name = "lblD3ShihonWarigaku1"
        Me.lblD3ShihonWarigaku1.Size = New System.Drawing.Size(128, 22)
        Me.lblD3ShihonWarigaku1.TabIndex = 0
        Me.lblD3ShihonWarigaku1.Text = "資本割額"
        '
        'lblD3ShihonWarigaku3
        '
        Me.lblD3ShihonWarigaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblD3ShihonWarigaku3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblD3ShihonWarigaku3.IsEllipse = True
        Me.lblD3ShihonWarigaku3.Location = New System.Drawing.Point(143, 640)
        Me.lblD3ShihonWarigaku3.Name = "lblD3ShihonWarigaku3"
        Me.lblD3ShihonWarigaku3.Size = New System.Drawing.Size(20, 20)
        Me.lblD3ShihonWarigaku3.TabIndex = 0
        Me.lblD3ShihonWarigaku3.TabStop = False
        Me.lblD3ShihonWarigaku3.Text = "61"
        Me.lblD3ShihonWarigaku3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblD3ShihonWarigaku2
        '
        appearance9.TextVAlignAsString = "Middle"
        Me.lblD3ShihonWarigaku2.Appearance = appearance9
        Me.lblD3ShihonWarigaku2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblD3ShihonWarigaku2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblD3ShihonWarigaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblD3ShihonWarigaku2.Location = New System.Drawing.Point(133, 640)
        Me.lblD3ShihonWarigaku2.Name = "lblD3ShihonWarigaku2"
        Me.lblD3ShihonWarigaku2.Size = New System.Drawing.Size(223, 22)
        Me.lblD3ShihonWarigaku2.TabIndex = 0
        Me.lblD3ShihonWarigaku2.Text = "(　 　× 6 / 前事業年度の月数　　 )"
        '
        'lblD3ShihonWarigakuNo
        '
        Me.lblD3ShihonWarigakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblD3ShihonWarigakuNo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblD3ShihonWarigakuNo.IsEllipse = True
        Me.lblD3ShihonWarigakuNo.Location = New System.Drawing.Point(356, 640)
        Me.lblD3ShihonWarigakuNo.Name = "lblD3ShihonWarigakuNo"
        Me.lblD3ShihonWarigakuNo.Size = New System.Drawing.Size(20, 20)
        Me.lblD3ShihonWarigakuNo.TabIndex = 0
        Me.lblD3ShihonWarigakuNo.TabStop = False
        Me.lblD3ShihonWarigakuNo.Text = "15"
        Me.lblD3ShihonWarigakuNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblD3FukakachiWrigaku1
        '
        appearance10.TextVAlignAsString = "Middle"
        Me.lblD3FukakachiWrigaku1.Appearance = appearance10
        Me.lblD3FukakachiWrigaku1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblD3FukakachiWrigaku1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblD3FukakachiWrigaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblD3FukakachiWrigaku1.JustifyFull = True
        Me.lblD3FukakachiWrigaku1.Location = New System.Drawing.Point(8, 612)
        Me.lblD3FukakachiWrigaku1.Name = "lblD3FukakachiWrigaku1"
        Me.lblD3FukakachiWrigaku1.Size = New System.Drawing.Size(128, 22)
        Me.lblD3FukakachiWrigaku1.TabIndex = 0
        Me.lblD3FukakachiWrigaku1.Text = "付加価値割額"
        '
        'lblD3FukakachiWrigaku3
        '
        Me.lblD3FukakachiWrigaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblD3FukakachiWrigaku3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblD3FukakachiWrigaku3.IsEllipse = True
        Me.lblD3FukakachiWrigaku3.Location = New System.Drawing.Point(144, 612)
        Me.lblD3FukakachiWrigaku3.Name = "lblD3FukakachiWrigaku3"
        Me.lblD3FukakachiWrigaku3.Size = New System.Drawing.Size(20, 20)
        Me.lblD3FukakachiWrigaku3.TabIndex = 0
        Me.lblD3FukakachiWrigaku3.TabStop = False
        Me.lblD3FukakachiWrigaku3.Text = "60"
        Me.lblD3FukakachiWrigaku3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblD3FukakachiWrigaku2
        '
        appearance11.TextVAlignAsString = "Middle"
        Me.lblD3FukakachiWrigaku2.Appearance = appearance11
        Me.lblD3FukakachiWrigaku2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblD3FukakachiWrigaku2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblD3FukakachiWrigaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblD3FukakachiWrigaku2.Location = New System.Drawing.Point(133, 612)
        Me.lblD3FukakachiWrigaku2.Name = "lblD3FukakachiWrigaku2"
        Me.lblD3FukakachiWrigaku2.Size = New System.Drawing.Size(223, 22)
        Me.lblD3FukakachiWrigaku2.TabIndex = 0
        Me.lblD3FukakachiWrigaku2.Text = "(　 　× 6 / 前事業年度の月数　　 )"
        '
        'lblD3FukakachiWrigakuNo
        '
        Me.lblD3FukakachiWrigakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblD3FukakachiWrigakuNo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblD3FukakachiWrigakuNo.IsEllipse = True
        Me.lblD3FukakachiWrigakuNo.Location = New System.Drawing.Point(356, 612)
        Me.lblD3FukakachiWrigakuNo.Name = "lblD3FukakachiWrigakuNo"
        Me.lblD3FukakachiWrigakuNo.Size = New System.Drawing.Size(20, 20)
        Me.lblD3FukakachiWrigakuNo.TabIndex = 0
        Me.lblD3FukakachiWrigakuNo.TabStop = False
        Me.lblD3FukakachiWrigakuNo.Text = "14"
        Me.lblD3FukakachiWrigakuNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtD3ShotokuWarigakuZenTsukisu
        '
        Me.txtD3ShotokuWarigakuZenTsukisu.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtD3ShotokuWarigakuZenTsukisu.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtD3ShotokuWarigakuZenTsukisu.ClearAction = GrapeCity.Win.Input.ClearAction.ClearData
        Me.txtD3ShotokuWarigakuZenTsukisu.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtD3ShotokuWarigakuZenTsukisu.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtD3ShotokuWarigakuZenTsukisu.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#0", "", "", "-", "", "0", "")
        Me.txtD3ShotokuWarigakuZenTsukisu.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtD3ShotokuWarigakuZenTsukisu.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtD3ShotokuWarigakuZenTsukisu.Format = New GrapeCity.Win.Input.NumberFormat("#0", "", "", "-", "", "0", "")
        Me.txtD3ShotokuWarigakuZenTsukisu.Location = New System.Drawing.Point(316, 584)
        Me.txtD3ShotokuWarigakuZenTsukisu.MaxValue = New Decimal(New Integer() {12, 0, 0, 0})
        Me.txtD3ShotokuWarigakuZenTsukisu.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtD3ShotokuWarigakuZenTsukisu.Name = "txtD3ShotokuWarigakuZenTsukisu"
        Me.txtD3ShotokuWarigakuZenTsukisu.ReadOnly = True
        Me.txtD3ShotokuWarigakuZenTsukisu.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtD3ShotokuWarigakuZenTsukisu.Size = New System.Drawing.Size(24, 20)
        Me.txtD3ShotokuWarigakuZenTsukisu.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtD3ShotokuWarigakuZenTsukisu.TabIndex = 0
        Me.txtD3ShotokuWarigakuZenTsukisu.TabStop = False
        Me.txtD3ShotokuWarigakuZenTsukisu.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtD3ShotokuWarigakuZenTsukisu.Value = Nothing
        '
        'lblD3ShotokuWarigaku1
        '
        appearance12.TextVAlignAsString = "Middle"
        Me.lblD3ShotokuWarigaku1.Appearance = appearance12
        Me.lblD3ShotokuWarigaku1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblD3ShotokuWarigaku1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblD3ShotokuWarigaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblD3ShotokuWarigaku1.JustifyFull = True
        Me.lblD3ShotokuWarigaku1.Location = New System.Drawing.Point(8, 584)
        Me.lblD3ShotokuWarigaku1.Name = "lblD3ShotokuWarigaku1"
        Me.lblD3ShotokuWarigaku1.Size = New System.Drawing.Size(128, 22)
        Me.lblD3ShotokuWarigaku1.TabIndex = 0
        Me.lblD3ShotokuWarigaku1.Text = "所得割額"
        '
        'lblD3ShotokuWarigaku3
        '
        Me.lblD3ShotokuWarigaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblD3ShotokuWarigaku3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblD3ShotokuWarigaku3.IsEllipse = True
    End Sub

End Class

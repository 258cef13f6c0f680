Partial Public Class frmHtsB04Kani
    Inherits frmHtsTreePageBase

#Region "Windows フォーム デザイナーで生成されたコード "

    '以下の部分は、Windows フォーム デザイナーで必要です。
    '変更するには、Windows フォーム デザイナーを使用してください。
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart8()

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
        '
        'txtSashihikiKei2
        '
        Me.txtSashihikiKei2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType((GrapeCity.Win.Input.KeyActions.ClearSelection Or GrapeCity.Win.Input.KeyActions.ClearSelection), GrapeCity.Win.Input.KeyActions), CType((GrapeCity.Win.Input.KeyActions.ClearSelection Or GrapeCity.Win.Input.KeyActions.ClearSelection), GrapeCity.Win.Input.KeyActions), CType((GrapeCity.Win.Input.KeyActions.ClearSelection Or GrapeCity.Win.Input.KeyActions.ClearSelection), GrapeCity.Win.Input.KeyActions), CType((GrapeCity.Win.Input.KeyActions.ClearSelection Or GrapeCity.Win.Input.KeyActions.ClearSelection), GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtSashihikiKei2.Size = New System.Drawing.Size(128, 20)
        Me.txtSashihikiKei2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtSashihikiKei2.TabIndex = 64
        Me.txtSashihikiKei2.TabStop = False
        Me.txtSashihikiKei2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtSashihikiKei2.Value = Nothing
        '
        'txtSashihikiKei1
        '
        Me.txtSashihikiKei1.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSashihikiKei1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSashihikiKei1.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtSashihikiKei1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSashihikiKei1.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSashihikiKei1.DisabledForeColor = System.Drawing.Color.Black
        Me.txtSashihikiKei1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtSashihikiKei1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtSashihikiKei1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSashihikiKei1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtSashihikiKei1.Location = New System.Drawing.Point(355, 1603)
        Me.txtSashihikiKei1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSashihikiKei1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSashihikiKei1.Name = "txtSashihikiKei1"
        Me.txtSashihikiKei1.ReadOnly = True
        Me.txtSashihikiKei1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType((GrapeCity.Win.Input.KeyActions.ClearSelection Or GrapeCity.Win.Input.KeyActions.ClearSelection), GrapeCity.Win.Input.KeyActions), CType((GrapeCity.Win.Input.KeyActions.ClearSelection Or GrapeCity.Win.Input.KeyActions.ClearSelection), GrapeCity.Win.Input.KeyActions), CType((GrapeCity.Win.Input.KeyActions.ClearSelection Or GrapeCity.Win.Input.KeyActions.ClearSelection), GrapeCity.Win.Input.KeyActions), CType((GrapeCity.Win.Input.KeyActions.ClearSelection Or GrapeCity.Win.Input.KeyActions.ClearSelection), GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtSashihikiKei1.Size = New System.Drawing.Size(128, 20)
        Me.txtSashihikiKei1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtSashihikiKei1.TabIndex = 63
        Me.txtSashihikiKei1.TabStop = False
        Me.txtSashihikiKei1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtSashihikiKei1.Value = Nothing
        '
        'txtItenShisanJoto1
        '
        Me.txtItenShisanJoto1.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtItenShisanJoto1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtItenShisanJoto1.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtItenShisanJoto1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtItenShisanJoto1.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtItenShisanJoto1.DisabledForeColor = System.Drawing.Color.Black
        Me.txtItenShisanJoto1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtItenShisanJoto1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtItenShisanJoto1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtItenShisanJoto1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtItenShisanJoto1.Location = New System.Drawing.Point(355, 1562)
        Me.txtItenShisanJoto1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtItenShisanJoto1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtItenShisanJoto1.Name = "txtItenShisanJoto1"
        Me.txtItenShisanJoto1.ReadOnly = True
        Me.txtItenShisanJoto1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType((GrapeCity.Win.Input.KeyActions.ClearSelection Or GrapeCity.Win.Input.KeyActions.ClearSelection), GrapeCity.Win.Input.KeyActions), CType((GrapeCity.Win.Input.KeyActions.ClearSelection Or GrapeCity.Win.Input.KeyActions.ClearSelection), GrapeCity.Win.Input.KeyActions), CType((GrapeCity.Win.Input.KeyActions.ClearSelection Or GrapeCity.Win.Input.KeyActions.ClearSelection), GrapeCity.Win.Input.KeyActions), CType((GrapeCity.Win.Input.KeyActions.ClearSelection Or GrapeCity.Win.Input.KeyActions.ClearSelection), GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtItenShisanJoto1.Size = New System.Drawing.Size(128, 20)
        Me.txtItenShisanJoto1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtItenShisanJoto1.TabIndex = 62
        Me.txtItenShisanJoto1.TabStop = False
        Me.txtItenShisanJoto1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtItenShisanJoto1.Value = Nothing
        '
        'lblTokiKojoGakuAsterisk
        '
        Appearance1.TextHAlignAsString = "Center"
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblTokiKojoGakuAsterisk.Appearance = Appearance1
        Me.lblTokiKojoGakuAsterisk.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblTokiKojoGakuAsterisk.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblTokiKojoGakuAsterisk.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokiKojoGakuAsterisk.Location = New System.Drawing.Point(624, 1779)
        Me.lblTokiKojoGakuAsterisk.Name = "lblTokiKojoGakuAsterisk"
        Me.lblTokiKojoGakuAsterisk.Size = New System.Drawing.Size(68, 18)
        Me.lblTokiKojoGakuAsterisk.TabIndex = 236
        Me.lblTokiKojoGakuAsterisk.Text = "※"
        '
        'lblShotokuKessonGakuAsterisk
        '
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblShotokuKessonGakuAsterisk.Appearance = Appearance2
        Me.lblShotokuKessonGakuAsterisk.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblShotokuKessonGakuAsterisk.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblShotokuKessonGakuAsterisk.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotokuKessonGakuAsterisk.Location = New System.Drawing.Point(623, 1898)
        Me.lblShotokuKessonGakuAsterisk.Name = "lblShotokuKessonGakuAsterisk"
        Me.lblShotokuKessonGakuAsterisk.Size = New System.Drawing.Size(68, 18)
        Me.lblShotokuKessonGakuAsterisk.TabIndex = 237
        Me.lblShotokuKessonGakuAsterisk.Text = "外　※"
        '
        'lblShotokuKessonGaku2
        '
        Appearance3.TextHAlignAsString = "Center"
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblShotokuKessonGaku2.Appearance = Appearance3
        Me.lblShotokuKessonGaku2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblShotokuKessonGaku2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblShotokuKessonGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotokuKessonGaku2.Location = New System.Drawing.Point(329, 1900)
        Me.lblShotokuKessonGaku2.Name = "lblShotokuKessonGaku2"
        Me.lblShotokuKessonGaku2.Size = New System.Drawing.Size(20, 43)
        Me.lblShotokuKessonGaku2.TabIndex = 235
        Me.lblShotokuKessonGaku2.Text = "52"
        '
        'lblShotokuKessonGaku1
        '
        Appearance4.TextHAlignAsString = "Center"
        Appearance4.TextVAlignAsString = "Middle"
        Me.lblShotokuKessonGaku1.Appearance = Appearance4
        Me.lblShotokuKessonGaku1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblShotokuKessonGaku1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblShotokuKessonGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotokuKessonGaku1.Location = New System.Drawing.Point(8, 1898)
        Me.lblShotokuKessonGaku1.Name = "lblShotokuKessonGaku1"
        Me.lblShotokuKessonGaku1.Size = New System.Drawing.Size(316, 46)
        Me.lblShotokuKessonGaku1.TabIndex = 233
        Me.lblShotokuKessonGaku1.Text = "所　得　金　額　又　は　欠　損　金　額"
        '
        'lblTokiKojoGaku1
        '
        Appearance5.TextHAlignAsString = "Center"
        Appearance5.TextVAlignAsString = "Middle"
        Me.lblTokiKojoGaku1.Appearance = Appearance5
        Me.lblTokiKojoGaku1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblTokiKojoGaku1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblTokiKojoGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokiKojoGaku1.Location = New System.Drawing.Point(7, 1782)
        Me.lblTokiKojoGaku1.Name = "lblTokiKojoGaku1"
        Me.lblTokiKojoGaku1.Size = New System.Drawing.Size(316, 14)
        Me.lblTokiKojoGaku1.TabIndex = 227
        Me.lblTokiKojoGaku1.Text = "欠　損　金　等　の　当　期　控　除　額"
        '
        'lblSashihikiKeiAsterisk
        '
        Appearance6.TextVAlignAsString = "Middle"
        Me.lblSashihikiKeiAsterisk.Appearance = Appearance6
        Me.lblSashihikiKeiAsterisk.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblSashihikiKeiAsterisk.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblSashihikiKeiAsterisk.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSashihikiKeiAsterisk.Location = New System.Drawing.Point(623, 1591)
        Me.lblSashihikiKeiAsterisk.Name = "lblSashihikiKeiAsterisk"
        Me.lblSashihikiKeiAsterisk.Size = New System.Drawing.Size(68, 18)
        Me.lblSashihikiKeiAsterisk.TabIndex = 225
        Me.lblSashihikiKeiAsterisk.Text = "外　※"
        '
        'lblSashihikiKei3
        '
        Appearance7.TextHAlignAsString = "Center"
        Appearance7.TextVAlignAsString = "Middle"
        Me.lblSashihikiKei3.Appearance = Appearance7
        Me.lblSashihikiKei3.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblSashihikiKei3.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblSashihikiKei3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSashihikiKei3.Location = New System.Drawing.Point(327, 1593)
        Me.lblSashihikiKei3.Name = "lblSashihikiKei3"
        Me.lblSashihikiKei3.Size = New System.Drawing.Size(20, 42)
        Me.lblSashihikiKei3.TabIndex = 224
        Me.lblSashihikiKei3.Text = "39"
        '
        'lblItenShisanJotoAsterisk
        '
        Appearance8.TextHAlignAsString = "Center"
        Appearance8.TextVAlignAsString = "Middle"
        Me.lblItenShisanJotoAsterisk.Appearance = Appearance8
        Me.lblItenShisanJotoAsterisk.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblItenShisanJotoAsterisk.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblItenShisanJotoAsterisk.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblItenShisanJotoAsterisk.Location = New System.Drawing.Point(624, 1562)
        Me.lblItenShisanJotoAsterisk.Name = "lblItenShisanJotoAsterisk"
        Me.lblItenShisanJotoAsterisk.Size = New System.Drawing.Size(68, 21)
        Me.lblItenShisanJotoAsterisk.TabIndex = 220
        Me.lblItenShisanJotoAsterisk.Text = "※"
        '
        'lblItenShisanJoto3
        '
        Appearance9.TextHAlignAsString = "Center"
        Appearance9.TextVAlignAsString = "Middle"
        Me.lblItenShisanJoto3.Appearance = Appearance9
        Me.lblItenShisanJoto3.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblItenShisanJoto3.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblItenShisanJoto3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblItenShisanJoto3.Location = New System.Drawing.Point(328, 1561)
        Me.lblItenShisanJoto3.Name = "lblItenShisanJoto3"
        Me.lblItenShisanJoto3.Size = New System.Drawing.Size(20, 22)
        Me.lblItenShisanJoto3.TabIndex = 218
        Me.lblItenShisanJoto3.Text = "38"
        '
        'JalnorexLine78
        '
        Me.JalnorexLine78.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine78.Location = New System.Drawing.Point(0, 1637)
        Me.JalnorexLine78.Name = "JalnorexLine78"
        Me.JalnorexLine78.Size = New System.Drawing.Size(828, 1)
        Me.JalnorexLine78.TabIndex = 226
        Me.JalnorexLine78.TabStop = False
        '
        'lblItenShisanJoto1
        '
        Appearance10.TextVAlignAsString = "Middle"
        Me.lblItenShisanJoto1.Appearance = Appearance10
        Me.lblItenShisanJoto1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblItenShisanJoto1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblItenShisanJoto1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblItenShisanJoto1.JustifyFull = True
        Me.lblItenShisanJoto1.Location = New System.Drawing.Point(4, 1559)
        Me.lblItenShisanJoto1.Name = "lblItenShisanJoto1"
        Me.lblItenShisanJoto1.Size = New System.Drawing.Size(316, 14)
        Me.lblItenShisanJoto1.TabIndex = 216
        Me.lblItenShisanJoto1.Text = "非適格合併又は残余財産の全部分配等に"
        '
        'lblSokeiAsterisk
        '
        Appearance11.TextVAlignAsString = "Middle"
        Me.lblSokeiAsterisk.Appearance = Appearance11
        Me.lblSokeiAsterisk.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblSokeiAsterisk.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblSokeiAsterisk.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSokeiAsterisk.Location = New System.Drawing.Point(623, 1816)
        Me.lblSokeiAsterisk.Name = "lblSokeiAsterisk"
        Me.lblSokeiAsterisk.Size = New System.Drawing.Size(68, 18)
        Me.lblSokeiAsterisk.TabIndex = 208
        Me.lblSokeiAsterisk.Text = "外　※"
        '
        'txtSokei32
        '
        Me.txtSokei32.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSokei32.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSokei32.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtSokei32.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSokei32.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSokei32.DisabledForeColor = System.Drawing.Color.Black
        Me.txtSokei32.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtSokei32.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtSokei32.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSokei32.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtSokei32.Location = New System.Drawing.Point(697, 1838)
        Me.txtSokei32.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSokei32.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSokei32.Name = "txtSokei32"
        Me.txtSokei32.ReadOnly = True
        Me.txtSokei32.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType((GrapeCity.Win.Input.KeyActions.ClearSelection Or GrapeCity.Win.Input.KeyActions.ClearSelection), GrapeCity.Win.Input.KeyActions), CType((GrapeCity.Win.Input.KeyActions.ClearSelection Or GrapeCity.Win.Input.KeyActions.ClearSelection), GrapeCity.Win.Input.KeyActions), CType((GrapeCity.Win.Input.KeyActions.ClearSelection Or GrapeCity.Win.Input.KeyActions.ClearSelection), GrapeCity.Win.Input.KeyActions), CType((GrapeCity.Win.Input.KeyActions.ClearSelection Or GrapeCity.Win.Input.KeyActions.ClearSelection), GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtSokei32.Size = New System.Drawing.Size(116, 20)
        Me.txtSokei32.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtSokei32.TabIndex = 60
        Me.txtSokei32.TabStop = False
        Me.txtSokei32.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtSokei32.Value = Nothing
        '
        'txtSokei31
        '
        Me.txtSokei31.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSokei31.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSokei31.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtSokei31.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSokei31.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSokei31.DisabledForeColor = System.Drawing.Color.Black
        Me.txtSokei31.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtSokei31.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtSokei31.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSokei31.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtSokei31.Location = New System.Drawing.Point(697, 1816)
        Me.txtSokei31.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSokei31.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSokei31.Name = "txtSokei31"
        Me.txtSokei31.ReadOnly = True
        Me.txtSokei31.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType((GrapeCity.Win.Input.KeyActions.ClearSelection Or GrapeCity.Win.Input.KeyActions.ClearSelection), GrapeCity.Win.Input.KeyActions), CType((GrapeCity.Win.Input.KeyActions.ClearSelection Or GrapeCity.Win.Input.KeyActions.ClearSelection), GrapeCity.Win.Input.KeyActions), CType((GrapeCity.Win.Input.KeyActions.ClearSelection Or GrapeCity.Win.Input.KeyActions.ClearSelection), GrapeCity.Win.Input.KeyActions), CType((GrapeCity.Win.Input.KeyActions.ClearSelection Or GrapeCity.Win.Input.KeyActions.ClearSelection), GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtSokei31.Size = New System.Drawing.Size(116, 20)
        Me.txtSokei31.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtSokei31.TabIndex = 59
        Me.txtSokei31.TabStop = False
        Me.txtSokei31.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtSokei31.Value = Nothing
        '
        'txtSokei2
        '
        Me.txtSokei2.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSokei2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSokei2.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtSokei2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSokei2.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSokei2.DisabledForeColor = System.Drawing.Color.Black
        Me.txtSokei2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtSokei2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtSokei2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSokei2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtSokei2.Location = New System.Drawing.Point(491, 1827)
        Me.txtSokei2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSokei2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSokei2.Name = "txtSokei2"
        Me.txtSokei2.ReadOnly = True
        Me.txtSokei2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType((GrapeCity.Win.Input.KeyActions.ClearSelection Or GrapeCity.Win.Input.KeyActions.ClearSelection), GrapeCity.Win.Input.KeyActions), CType((GrapeCity.Win.Input.KeyActions.ClearSelection Or GrapeCity.Win.Input.KeyActions.ClearSelection), GrapeCity.Win.Input.KeyActions), CType((GrapeCity.Win.Input.KeyActions.ClearSelection Or GrapeCity.Win.Input.KeyActions.ClearSelection), GrapeCity.Win.Input.KeyActions), CType((GrapeCity.Win.Input.KeyActions.ClearSelection Or GrapeCity.Win.Input.KeyActions.ClearSelection), GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtSokei2.Size = New System.Drawing.Size(128, 20)
        Me.txtSokei2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtSokei2.TabIndex = 58
        Me.txtSokei2.TabStop = False
        Me.txtSokei2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtSokei2.Value = Nothing
        '
        'txtSokei1
        '
        Me.txtSokei1.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSokei1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSokei1.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtSokei1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSokei1.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSokei1.DisabledForeColor = System.Drawing.Color.Black
        Me.txtSokei1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtSokei1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtSokei1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSokei1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtSokei1.Location = New System.Drawing.Point(355, 1827)
        Me.txtSokei1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSokei1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSokei1.Name = "txtSokei1"
        Me.txtSokei1.ReadOnly = True
        Me.txtSokei1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType((GrapeCity.Win.Input.KeyActions.ClearSelection Or GrapeCity.Win.Input.KeyActions.ClearSelection), GrapeCity.Win.Input.KeyActions), CType((GrapeCity.Win.Input.KeyActions.ClearSelection Or GrapeCity.Win.Input.KeyActions.ClearSelection), GrapeCity.Win.Input.KeyActions), CType((GrapeCity.Win.Input.KeyActions.ClearSelection Or GrapeCity.Win.Input.KeyActions.ClearSelection), GrapeCity.Win.Input.KeyActions), CType((GrapeCity.Win.Input.KeyActions.ClearSelection Or GrapeCity.Win.Input.KeyActions.ClearSelection), GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtSokei1.Size = New System.Drawing.Size(128, 20)
        Me.txtSokei1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtSokei1.TabIndex = 57
        Me.txtSokei1.TabStop = False
        Me.txtSokei1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtSokei1.Value = Nothing
        '
        'lblSokei2
        '
        Appearance12.TextHAlignAsString = "Center"
        Appearance12.TextVAlignAsString = "Middle"
        Me.lblSokei2.Appearance = Appearance12
        Me.lblSokei2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblSokei2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblSokei2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSokei2.Location = New System.Drawing.Point(328, 1817)
        Me.lblSokei2.Name = "lblSokei2"
        Me.lblSokei2.Size = New System.Drawing.Size(20, 42)
        Me.lblSokei2.TabIndex = 207
        Me.lblSokei2.Text = "45"
        '
        'lblSokei1
        '
        Appearance13.TextHAlignAsString = "Center"
        Appearance13.TextVAlignAsString = "Middle"
        Me.lblSokei1.Appearance = Appearance13
        Me.lblSokei1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblSokei1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblSokei1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSokei1.Location = New System.Drawing.Point(7, 1815)
        Me.lblSokei1.Name = "lblSokei1"
        Me.lblSokei1.Size = New System.Drawing.Size(316, 46)
        Me.lblSokei1.TabIndex = 206
        Me.lblSokei1.Text = "総　　　　　　　　　　　　　計"
        '
        'txtGokei32
        '
        Me.txtGokei32.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtGokei32.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtGokei32.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtGokei32.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtGokei32.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtGokei32.DisabledForeColor = System.Drawing.Color.Black
        Me.txtGokei32.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtGokei32.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtGokei32.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtGokei32.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtGokei32.Location = New System.Drawing.Point(697, 1499)
        Me.txtGokei32.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtGokei32.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtGokei32.Name = "txtGokei32"
        Me.txtGokei32.ReadOnly = True
        Me.txtGokei32.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType((GrapeCity.Win.Input.KeyActions.ClearSelection Or GrapeCity.Win.Input.KeyActions.ClearSelection), GrapeCity.Win.Input.KeyActions), CType((GrapeCity.Win.Input.KeyActions.ClearSelection Or GrapeCity.Win.Input.KeyActions.ClearSelection), GrapeCity.Win.Input.KeyActions), CType((GrapeCity.Win.Input.KeyActions.ClearSelection Or GrapeCity.Win.Input.KeyActions.ClearSelection), GrapeCity.Win.Input.KeyActions), CType((GrapeCity.Win.Input.KeyActions.ClearSelection Or GrapeCity.Win.Input.KeyActions.ClearSelection), GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtGokei32.Size = New System.Drawing.Size(116, 20)
        Me.txtGokei32.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtGokei32.TabIndex = 55
        Me.txtGokei32.TabStop = False
        Me.txtGokei32.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtGokei32.Value = Nothing
        '
        'txtGokei31
        '
        Me.txtGokei31.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtGokei31.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtGokei31.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtGokei31.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtGokei31.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtGokei31.DisabledForeColor = System.Drawing.Color.Black
        Me.txtGokei31.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtGokei31.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtGokei31.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtGokei31.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtGokei31.Location = New System.Drawing.Point(697, 1477)
        Me.txtGokei31.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtGokei31.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtGokei31.Name = "txtGokei31"
        Me.txtGokei31.ReadOnly = True
        Me.txtGokei31.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType((GrapeCity.Win.Input.KeyActions.ClearSelection Or GrapeCity.Win.Input.KeyActions.ClearSelection), GrapeCity.Win.Input.KeyActions), CType((GrapeCity.Win.Input.KeyActions.ClearSelection Or GrapeCity.Win.Input.KeyActions.ClearSelection), GrapeCity.Win.Input.KeyActions), CType((GrapeCity.Win.Input.KeyActions.ClearSelection Or GrapeCity.Win.Input.KeyActions.ClearSelection), GrapeCity.Win.Input.KeyActions), CType((GrapeCity.Win.Input.KeyActions.ClearSelection Or GrapeCity.Win.Input.KeyActions.ClearSelection), GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtGokei31.Size = New System.Drawing.Size(116, 20)
        Me.txtGokei31.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtGokei31.TabIndex = 54
        Me.txtGokei31.TabStop = False
        Me.txtGokei31.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtGokei31.Value = Nothing
        '
        'txtGokei2
        '
        Me.txtGokei2.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtGokei2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtGokei2.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtGokei2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtGokei2.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtGokei2.DisabledForeColor = System.Drawing.Color.Black
        Me.txtGokei2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtGokei2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtGokei2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtGokei2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtGokei2.Location = New System.Drawing.Point(491, 1488)
        Me.txtGokei2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtGokei2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtGokei2.Name = "txtGokei2"
        Me.txtGokei2.ReadOnly = True
    End Sub

#End Region

End Class

Partial Public Class frmHtsC20
    Inherits frmHtsTreePageBase

    ''' <summary>
    '''  メソッド名：InitializeComponentPart9
    '''  処理概要：InitializeComponent のつづき
    '''  引数：
    '''       （返り値）なし
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()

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
        Dim appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'lblmm2
        '
        Me.lblmm2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblmm2.Location = New System.Drawing.Point(492, 529)
        Me.lblmm2.Name = "lblmm2"
        Me.lblmm2.Size = New System.Drawing.Size(13, 32)
        Me.lblmm2.TabIndex = 1814
        Me.lblmm2.Text = "月"
        '
        'JalnorexLine69
        '
        Me.JalnorexLine69.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine69.Location = New System.Drawing.Point(490, 528)
        Me.JalnorexLine69.Name = "JalnorexLine69"
        Me.JalnorexLine69.Size = New System.Drawing.Size(1, 33)
        Me.JalnorexLine69.TabIndex = 1813
        Me.JalnorexLine69.TabStop = False
        '
        'txtSanteiKikanGetsusu1
        '
        Me.txtSanteiKikanGetsusu1.CalculateValue = 0
        Me.txtSanteiKikanGetsusu1.ClearAction = GrapeCity.Win.Input.ClearAction.ValueAndText
        Me.txtSanteiKikanGetsusu1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "-", "", "", "")
        Me.txtSanteiKikanGetsusu1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtSanteiKikanGetsusu1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSanteiKikanGetsusu1.Format = New GrapeCity.Win.Input.NumberFormat("##", "", "", "-", "", "", "")
        Me.txtSanteiKikanGetsusu1.Location = New System.Drawing.Point(467, 534)
        Me.txtSanteiKikanGetsusu1.MaxValue = New Decimal(New Integer() {12, 0, 0, 0})
        Me.txtSanteiKikanGetsusu1.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSanteiKikanGetsusu1.Name = "txtSanteiKikanGetsusu1"
        Me.txtSanteiKikanGetsusu1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtSanteiKikanGetsusu1.Size = New System.Drawing.Size(21, 21)
        Me.txtSanteiKikanGetsusu1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtSanteiKikanGetsusu1.TabIndex = 30
        Me.txtSanteiKikanGetsusu1.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtSanteiKikanGetsusu1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtSanteiKikanGetsusu1.Value = Nothing
        '
        'lblNofuKintoWarigaku2
        '
        appearance1.TextHAlignAsString = "Center"
        appearance1.TextVAlignAsString = "Middle"
        Me.lblNofuKintoWarigaku2.Appearance = appearance1
        Me.lblNofuKintoWarigaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNofuKintoWarigaku2.JustifyFull = True
        Me.lblNofuKintoWarigaku2.JustifyPaddingRight = 10
        Me.lblNofuKintoWarigaku2.Location = New System.Drawing.Point(384, 607)
        Me.lblNofuKintoWarigaku2.Name = "lblNofuKintoWarigaku2"
        Me.lblNofuKintoWarigaku2.Size = New System.Drawing.Size(59, 27)
        Me.lblNofuKintoWarigaku2.TabIndex = 1811
        Me.lblNofuKintoWarigaku2.Text = "⑰-⑱"
        '
        'lblKintoWarigaku1
        '
        appearance2.TextHAlignAsString = "Center"
        Me.lblKintoWarigaku1.Appearance = appearance2
        Me.lblKintoWarigaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKintoWarigaku1.Location = New System.Drawing.Point(5, 529)
        Me.lblKintoWarigaku1.Name = "lblKintoWarigaku1"
        Me.lblKintoWarigaku1.Size = New System.Drawing.Size(27, 105)
        Me.lblKintoWarigaku1.TabIndex = 1806
        Me.lblKintoWarigaku1.Text = "均" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "等" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & _
            Global.Microsoft.VisualBasic.ChrW(10) & "割" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "額"
        '
        'lblNofuKintoWarigaku1
        '
        appearance3.TextHAlignAsString = "Center"
        appearance3.TextVAlignAsString = "Middle"
        Me.lblNofuKintoWarigaku1.Appearance = appearance3
        Me.lblNofuKintoWarigaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNofuKintoWarigaku1.JustifyFull = True
        Me.lblNofuKintoWarigaku1.JustifyPaddingLeft = 10
        Me.lblNofuKintoWarigaku1.JustifyPaddingRight = 10
        Me.lblNofuKintoWarigaku1.Location = New System.Drawing.Point(33, 607)
        Me.lblNofuKintoWarigaku1.Name = "lblNofuKintoWarigaku1"
        Me.lblNofuKintoWarigaku1.Size = New System.Drawing.Size(351, 27)
        Me.lblNofuKintoWarigaku1.TabIndex = 1810
        Me.lblNofuKintoWarigaku1.Text = "この申告により納付すべき均等割額"
        '
        'lblSanteiKikanGetsusu1
        '
        appearance4.TextHAlignAsString = "Center"
        appearance4.TextVAlignAsString = "Middle"
        Me.lblSanteiKikanGetsusu1.Appearance = appearance4
        Me.lblSanteiKikanGetsusu1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSanteiKikanGetsusu1.JustifyFull = True
        Me.lblSanteiKikanGetsusu1.JustifyPaddingLeft = 10
        Me.lblSanteiKikanGetsusu1.JustifyPaddingRight = 80
        Me.lblSanteiKikanGetsusu1.Location = New System.Drawing.Point(33, 529)
        Me.lblSanteiKikanGetsusu1.Name = "lblSanteiKikanGetsusu1"
        Me.lblSanteiKikanGetsusu1.Size = New System.Drawing.Size(412, 32)
        Me.lblSanteiKikanGetsusu1.TabIndex = 1804
        Me.lblSanteiKikanGetsusu1.Text = "算定期間中において事務所等を有していた月数"
        '
        'lblNo14
        '
        appearance5.TextHAlignAsString = "Center"
        appearance5.TextVAlignAsString = "Middle"
        Me.lblNo14.Appearance = appearance5
        Me.lblNo14.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo14.Location = New System.Drawing.Point(446, 530)
        Me.lblNo14.Name = "lblNo14"
        Me.lblNo14.Size = New System.Drawing.Size(18, 31)
        Me.lblNo14.TabIndex = 1802
        Me.lblNo14.Text = "⑯"
        '
        'JalnorexLine65
        '
        Me.JalnorexLine65.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine65.Location = New System.Drawing.Point(32, 561)
        Me.JalnorexLine65.Name = "JalnorexLine65"
        Me.JalnorexLine65.Size = New System.Drawing.Size(790, 1)
        Me.JalnorexLine65.TabIndex = 1803
        Me.JalnorexLine65.TabStop = False
        '
        'txtNofuHojinzeiWarigaku
        '
        Me.txtNofuHojinzeiWarigaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNofuHojinzeiWarigaku.CalculateValue = 0
        Me.txtNofuHojinzeiWarigaku.ClearAction = GrapeCity.Win.Input.ClearAction.ValueAndText
        Me.txtNofuHojinzeiWarigaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtNofuHojinzeiWarigaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNofuHojinzeiWarigaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtNofuHojinzeiWarigaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtNofuHojinzeiWarigaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtNofuHojinzeiWarigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNofuHojinzeiWarigaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtNofuHojinzeiWarigaku.Location = New System.Drawing.Point(682, 504)
        Me.txtNofuHojinzeiWarigaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNofuHojinzeiWarigaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNofuHojinzeiWarigaku.Name = "txtNofuHojinzeiWarigaku"
        Me.txtNofuHojinzeiWarigaku.ReadOnly = True
        Me.txtNofuHojinzeiWarigaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNofuHojinzeiWarigaku.Size = New System.Drawing.Size(137, 21)
        Me.txtNofuHojinzeiWarigaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtNofuHojinzeiWarigaku.TabIndex = 29
        Me.txtNofuHojinzeiWarigaku.TabStop = False
        Me.txtNofuHojinzeiWarigaku.Value = Nothing
        '
        'lblNo13
        '
        appearance6.TextHAlignAsString = "Center"
        appearance6.TextVAlignAsString = "Middle"
        Me.lblNo13.Appearance = appearance6
        Me.lblNo13.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo13.Location = New System.Drawing.Point(446, 502)
        Me.lblNo13.Name = "lblNo13"
        Me.lblNo13.Size = New System.Drawing.Size(18, 26)
        Me.lblNo13.TabIndex = 1795
        Me.lblNo13.Text = "⑮"
        '
        'JalnorexLine64
        '
        Me.JalnorexLine64.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine64.Location = New System.Drawing.Point(2, 528)
        Me.JalnorexLine64.Name = "JalnorexLine64"
        Me.JalnorexLine64.Size = New System.Drawing.Size(820, 1)
        Me.JalnorexLine64.TabIndex = 1796
        Me.JalnorexLine64.TabStop = False
        '
        'txtSozeiHojinzeiWrigakuKojo
        '
        Me.txtSozeiHojinzeiWrigakuKojo.CalculateValue = 0
        Me.txtSozeiHojinzeiWrigakuKojo.ClearAction = GrapeCity.Win.Input.ClearAction.ValueAndText
        Me.txtSozeiHojinzeiWrigakuKojo.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSozeiHojinzeiWrigakuKojo.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtSozeiHojinzeiWrigakuKojo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSozeiHojinzeiWrigakuKojo.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSozeiHojinzeiWrigakuKojo.Location = New System.Drawing.Point(682, 476)
        Me.txtSozeiHojinzeiWrigakuKojo.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSozeiHojinzeiWrigakuKojo.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSozeiHojinzeiWrigakuKojo.Name = "txtSozeiHojinzeiWrigakuKojo"
        Me.txtSozeiHojinzeiWrigakuKojo.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtSozeiHojinzeiWrigakuKojo.Size = New System.Drawing.Size(137, 21)
        Me.txtSozeiHojinzeiWrigakuKojo.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtSozeiHojinzeiWrigakuKojo.TabIndex = 28
        Me.txtSozeiHojinzeiWrigakuKojo.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtSozeiHojinzeiWrigakuKojo.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtSozeiHojinzeiWrigakuKojo.Value = Nothing
        '
        'lblSozeiHojinzeiWrigakuKojo
        '
        appearance7.TextHAlignAsString = "Center"
        appearance7.TextVAlignAsString = "Middle"
        Me.lblSozeiHojinzeiWrigakuKojo.Appearance = appearance7
        Me.lblSozeiHojinzeiWrigakuKojo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSozeiHojinzeiWrigakuKojo.JustifyFull = True
        Me.lblSozeiHojinzeiWrigakuKojo.JustifyPaddingLeft = 10
        Me.lblSozeiHojinzeiWrigakuKojo.JustifyPaddingRight = 140
        Me.lblSozeiHojinzeiWrigakuKojo.Location = New System.Drawing.Point(3, 473)
        Me.lblSozeiHojinzeiWrigakuKojo.Name = "lblSozeiHojinzeiWrigakuKojo"
        Me.lblSozeiHojinzeiWrigakuKojo.Size = New System.Drawing.Size(442, 27)
        Me.lblSozeiHojinzeiWrigakuKojo.TabIndex = 1791
        Me.lblSozeiHojinzeiWrigakuKojo.Text = "租税条約の実施に係る法人税割額の控除額"
        '
        'lblNo12
        '
        appearance8.TextHAlignAsString = "Center"
        appearance8.TextVAlignAsString = "Middle"
        Me.lblNo12.Appearance = appearance8
        Me.lblNo12.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo12.Location = New System.Drawing.Point(446, 474)
        Me.lblNo12.Name = "lblNo12"
        Me.lblNo12.Size = New System.Drawing.Size(18, 26)
        Me.lblNo12.TabIndex = 1789
        Me.lblNo12.Text = "⑭"
        '
        'JalnorexLine61
        '
        Me.JalnorexLine61.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine61.Location = New System.Drawing.Point(2, 500)
        Me.JalnorexLine61.Name = "JalnorexLine61"
        Me.JalnorexLine61.Size = New System.Drawing.Size(820, 1)
        Me.JalnorexLine61.TabIndex = 1790
        Me.JalnorexLine61.TabStop = False
        '
        'txtNofuToukiHojinzeiWarigaku2
        '
        Me.txtNofuToukiHojinzeiWarigaku2.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNofuToukiHojinzeiWarigaku2.CalculateValue = 0
        Me.txtNofuToukiHojinzeiWarigaku2.ClearAction = GrapeCity.Win.Input.ClearAction.ValueAndText
        Me.txtNofuToukiHojinzeiWarigaku2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtNofuToukiHojinzeiWarigaku2.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNofuToukiHojinzeiWarigaku2.DisabledForeColor = System.Drawing.Color.Black
        Me.txtNofuToukiHojinzeiWarigaku2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtNofuToukiHojinzeiWarigaku2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtNofuToukiHojinzeiWarigaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNofuToukiHojinzeiWarigaku2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtNofuToukiHojinzeiWarigaku2.Location = New System.Drawing.Point(682, 452)
        Me.txtNofuToukiHojinzeiWarigaku2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNofuToukiHojinzeiWarigaku2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNofuToukiHojinzeiWarigaku2.Name = "txtNofuToukiHojinzeiWarigaku2"
        Me.txtNofuToukiHojinzeiWarigaku2.ReadOnly = True
        Me.txtNofuToukiHojinzeiWarigaku2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNofuToukiHojinzeiWarigaku2.Size = New System.Drawing.Size(137, 17)
        Me.txtNofuToukiHojinzeiWarigaku2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtNofuToukiHojinzeiWarigaku2.TabIndex = 27
        Me.txtNofuToukiHojinzeiWarigaku2.TabStop = False
        Me.txtNofuToukiHojinzeiWarigaku2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Top
        Me.txtNofuToukiHojinzeiWarigaku2.Value = Nothing
        '
        'lblNofuToukiHojinzeiWarigaku
        '
        appearance9.TextVAlignAsString = "Middle"
        Me.lblNofuToukiHojinzeiWarigaku.Appearance = appearance9
        Me.lblNofuToukiHojinzeiWarigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNofuToukiHojinzeiWarigaku.JustifyPaddingLeft = 10
        Me.lblNofuToukiHojinzeiWarigaku.JustifyPaddingRight = 150
        Me.lblNofuToukiHojinzeiWarigaku.Location = New System.Drawing.Point(3, 429)
        Me.lblNofuToukiHojinzeiWarigaku.Name = "lblNofuToukiHojinzeiWarigaku"
        Me.lblNofuToukiHojinzeiWarigaku.Size = New System.Drawing.Size(442, 43)
        Me.lblNofuToukiHojinzeiWarigaku.TabIndex = 1784
        Me.lblNofuToukiHojinzeiWarigaku.Text = "（内中間申告分）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " 既に納付の確定した当期分の法人税割額" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'lblNo11
        '
        appearance10.TextHAlignAsString = "Center"
        appearance10.TextVAlignAsString = "Middle"
        Me.lblNo11.Appearance = appearance10
        Me.lblNo11.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo11.Location = New System.Drawing.Point(446, 430)
        Me.lblNo11.Name = "lblNo11"
        Me.lblNo11.Size = New System.Drawing.Size(18, 41)
        Me.lblNo11.TabIndex = 1782
        Me.lblNo11.Text = "⑬"
        '
        'JalnorexLine58
        '
        Me.JalnorexLine58.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine58.Location = New System.Drawing.Point(2, 472)
        Me.JalnorexLine58.Name = "JalnorexLine58"
        Me.JalnorexLine58.Size = New System.Drawing.Size(820, 1)
        Me.JalnorexLine58.TabIndex = 1783
        Me.JalnorexLine58.TabStop = False
        '
        'txtSashihikiHojizeiWarigaku
        '
        Me.txtSashihikiHojizeiWarigaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSashihikiHojizeiWarigaku.CalculateValue = 0
        Me.txtSashihikiHojizeiWarigaku.ClearAction = GrapeCity.Win.Input.ClearAction.ValueAndText
        Me.txtSashihikiHojizeiWarigaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSashihikiHojizeiWarigaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSashihikiHojizeiWarigaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtSashihikiHojizeiWarigaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtSashihikiHojizeiWarigaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtSashihikiHojizeiWarigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSashihikiHojizeiWarigaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtSashihikiHojizeiWarigaku.Location = New System.Drawing.Point(682, 404)
        Me.txtSashihikiHojizeiWarigaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSashihikiHojizeiWarigaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSashihikiHojizeiWarigaku.Name = "txtSashihikiHojizeiWarigaku"
        Me.txtSashihikiHojizeiWarigaku.ReadOnly = True
        Me.txtSashihikiHojizeiWarigaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtSashihikiHojizeiWarigaku.Size = New System.Drawing.Size(137, 21)
        Me.txtSashihikiHojizeiWarigaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtSashihikiHojizeiWarigaku.TabIndex = 25
        Me.txtSashihikiHojizeiWarigaku.TabStop = False
        Me.txtSashihikiHojizeiWarigaku.Value = Nothing
        '
        'lblSashihikiHojizeiWarigaku2
        '
        appearance11.TextHAlignAsString = "Center"
        appearance11.TextVAlignAsString = "Middle"
        Me.lblSashihikiHojizeiWarigaku2.Appearance = appearance11
        Me.lblSashihikiHojizeiWarigaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSashihikiHojizeiWarigaku2.JustifyFull = True
        Me.lblSashihikiHojizeiWarigaku2.JustifyPaddingLeft = 10
        Me.lblSashihikiHojizeiWarigaku2.JustifyPaddingRight = 60
        Me.lblSashihikiHojizeiWarigaku2.Location = New System.Drawing.Point(143, 401)
        Me.lblSashihikiHojizeiWarigaku2.Name = "lblSashihikiHojizeiWarigaku2"
        Me.lblSashihikiHojizeiWarigaku2.Size = New System.Drawing.Size(340, 27)
        Me.lblSashihikiHojizeiWarigaku2.TabIndex = 1780
        Me.lblSashihikiHojizeiWarigaku2.Text = "⑤-⑦+⑧-⑨-⑩-⑪又は⑥-⑦+⑧-⑨-⑩-⑪"
        '
        'lblSashihikiHojizeiWarigaku1
        '
        appearance12.TextHAlignAsString = "Center"
        appearance12.TextVAlignAsString = "Middle"
        Me.lblSashihikiHojizeiWarigaku1.Appearance = appearance12
        Me.lblSashihikiHojizeiWarigaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSashihikiHojizeiWarigaku1.JustifyFull = True
        Me.lblSashihikiHojizeiWarigaku1.JustifyPaddingLeft = 10
        Me.lblSashihikiHojizeiWarigaku1.JustifyPaddingRight = 10
        Me.lblSashihikiHojizeiWarigaku1.Location = New System.Drawing.Point(3, 401)
        Me.lblSashihikiHojizeiWarigaku1.Name = "lblSashihikiHojizeiWarigaku1"
        Me.lblSashihikiHojizeiWarigaku1.Size = New System.Drawing.Size(149, 27)
        Me.lblSashihikiHojizeiWarigaku1.TabIndex = 1776
        Me.lblSashihikiHojizeiWarigaku1.Text = "差引法人税割額"
        '
        'JalnorexLine55
        '
        Me.JalnorexLine55.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine55.Location = New System.Drawing.Point(2, 428)
        Me.JalnorexLine55.Name = "JalnorexLine55"
        Me.JalnorexLine55.Size = New System.Drawing.Size(820, 1)
        Me.JalnorexLine55.TabIndex = 1775
        Me.JalnorexLine55.TabStop = False
        '
        'txtKasoKeiriHojinzeiKojo
        '
        Me.txtKasoKeiriHojinzeiKojo.CalculateValue = 0
        Me.txtKasoKeiriHojinzeiKojo.ClearAction = GrapeCity.Win.Input.ClearAction.ValueAndText
        Me.txtKasoKeiriHojinzeiKojo.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKasoKeiriHojinzeiKojo.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKasoKeiriHojinzeiKojo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKasoKeiriHojinzeiKojo.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKasoKeiriHojinzeiKojo.Location = New System.Drawing.Point(682, 376)
        Me.txtKasoKeiriHojinzeiKojo.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKasoKeiriHojinzeiKojo.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKasoKeiriHojinzeiKojo.Name = "txtKasoKeiriHojinzeiKojo"
        Me.txtKasoKeiriHojinzeiKojo.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKasoKeiriHojinzeiKojo.Size = New System.Drawing.Size(137, 21)
        Me.txtKasoKeiriHojinzeiKojo.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKasoKeiriHojinzeiKojo.TabIndex = 24
        Me.txtKasoKeiriHojinzeiKojo.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtKasoKeiriHojinzeiKojo.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKasoKeiriHojinzeiKojo.Value = Nothing
        '
        'lblKasoKeiriHojinzeiKojo
        '
        appearance13.TextHAlignAsString = "Center"
        appearance13.TextVAlignAsString = "Middle"
        Me.lblKasoKeiriHojinzeiKojo.Appearance = appearance13
        Me.lblKasoKeiriHojinzeiKojo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKasoKeiriHojinzeiKojo.JustifyFull = True
        Me.lblKasoKeiriHojinzeiKojo.JustifyPaddingLeft = 10
        Me.lblKasoKeiriHojinzeiKojo.JustifyPaddingRight = 160
        Me.lblKasoKeiriHojinzeiKojo.Location = New System.Drawing.Point(3, 373)
        Me.lblKasoKeiriHojinzeiKojo.Name = "lblKasoKeiriHojinzeiKojo"
        Me.lblKasoKeiriHojinzeiKojo.Size = New System.Drawing.Size(442, 27)
        Me.lblKasoKeiriHojinzeiKojo.TabIndex = 1770
        Me.lblKasoKeiriHojinzeiKojo.Text = "仮装経理に基づく法人税割額の控除額"
        '
        'lblNo9
        '
        appearance14.TextHAlignAsString = "Center"
        appearance14.TextVAlignAsString = "Middle"
        Me.lblNo9.Appearance = appearance14
        Me.lblNo9.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo9.Location = New System.Drawing.Point(446, 374)
        Me.lblNo9.Name = "lblNo9"
        Me.lblNo9.Size = New System.Drawing.Size(18, 26)
        Me.lblNo9.TabIndex = 1768
        Me.lblNo9.Text = "⑪"
        '
        'JalnorexLine52
        '
        Me.JalnorexLine52.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine52.Location = New System.Drawing.Point(2, 400)
        Me.JalnorexLine52.Name = "JalnorexLine52"
        Me.JalnorexLine52.Size = New System.Drawing.Size(820, 1)
        Me.JalnorexLine52.TabIndex = 1769
        Me.JalnorexLine52.TabStop = False
        '
        'txtGaikokuHojinzeiKojo
        '
        Me.txtGaikokuHojinzeiKojo.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtGaikokuHojinzeiKojo.CalculateValue = 0
        Me.txtGaikokuHojinzeiKojo.ClearAction = GrapeCity.Win.Input.ClearAction.ValueAndText
        Me.txtGaikokuHojinzeiKojo.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtGaikokuHojinzeiKojo.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtGaikokuHojinzeiKojo.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtGaikokuHojinzeiKojo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtGaikokuHojinzeiKojo.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtGaikokuHojinzeiKojo.Location = New System.Drawing.Point(682, 348)
        Me.txtGaikokuHojinzeiKojo.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtGaikokuHojinzeiKojo.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtGaikokuHojinzeiKojo.Name = "txtGaikokuHojinzeiKojo"
        Me.txtGaikokuHojinzeiKojo.ReadOnly = True
        Me.txtGaikokuHojinzeiKojo.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtGaikokuHojinzeiKojo.Size = New System.Drawing.Size(137, 21)
        Me.txtGaikokuHojinzeiKojo.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtGaikokuHojinzeiKojo.TabIndex = 23
        Me.txtGaikokuHojinzeiKojo.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtGaikokuHojinzeiKojo.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtGaikokuHojinzeiKojo.Value = Nothing
        '
        'lblGaikokuHojinzeiKojo
        '
        appearance15.TextHAlignAsString = "Center"
        appearance15.TextVAlignAsString = "Middle"
        Me.lblGaikokuHojinzeiKojo.Appearance = appearance15
        Me.lblGaikokuHojinzeiKojo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGaikokuHojinzeiKojo.JustifyFull = True
        Me.lblGaikokuHojinzeiKojo.JustifyPaddingLeft = 10
        Me.lblGaikokuHojinzeiKojo.JustifyPaddingRight = 180
        Me.lblGaikokuHojinzeiKojo.Location = New System.Drawing.Point(3, 345)
        Me.lblGaikokuHojinzeiKojo.Name = "lblGaikokuHojinzeiKojo"
        Me.lblGaikokuHojinzeiKojo.Size = New System.Drawing.Size(442, 27)
        Me.lblGaikokuHojinzeiKojo.TabIndex = 1764
        Me.lblGaikokuHojinzeiKojo.Text = "外国の法人税等の額の控除額"
        '
        'JalnorexLine47
        '
        Me.JalnorexLine47.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine47.Location = New System.Drawing.Point(2, 372)
        Me.JalnorexLine47.Name = "JalnorexLine47"
        Me.JalnorexLine47.Size = New System.Drawing.Size(820, 1)
        Me.JalnorexLine47.TabIndex = 1763
        Me.JalnorexLine47.TabStop = False
        '
        'txtKazeiHyojunHojinzeigaku1_3
        '
        Me.txtKazeiHyojunHojinzeigaku1_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiHyojunHojinzeigaku1_3.CalculateValue = 0
        Me.txtKazeiHyojunHojinzeigaku1_3.ClearAction = GrapeCity.Win.Input.ClearAction.ValueAndText
        Me.txtKazeiHyojunHojinzeigaku1_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKazeiHyojunHojinzeigaku1_3.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiHyojunHojinzeigaku1_3.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKazeiHyojunHojinzeigaku1_3.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKazeiHyojunHojinzeigaku1_3.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiHyojunHojinzeigaku1_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKazeiHyojunHojinzeigaku1_3.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKazeiHyojunHojinzeigaku1_3.Location = New System.Drawing.Point(682, 203)
        Me.txtKazeiHyojunHojinzeigaku1_3.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
    End Sub

End Class

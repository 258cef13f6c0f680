Partial Public Class frmHtsB06x24
    Inherits frmHtsTreePageBase

    '''<summary>
    '''コンポーネント初期化メソッドの 6 番目の部分です。
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        '----------------------------------------------------------------------
        '　定　義　体
        '----------------------------------------------------------------------
        Dim appearance81 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance82 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance87 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance88 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance89 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance90 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance91 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance94 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance96 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance97 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance98 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance99 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance100 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance101 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance104 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance106 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance107 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance109 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance110 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance111 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '----------------------------------------------------------------------
        '　メ　イ　ン
        '----------------------------------------------------------------------
        '
        'txtHojinZeugakuChoseimaeHojinzeiGaku
        '
        Me.txtHojinZeugakuChoseimaeHojinzeiGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHojinZeugakuChoseimaeHojinzeiGaku.Size = New System.Drawing.Size(126, 20)
        Me.txtHojinZeugakuChoseimaeHojinzeiGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHojinZeugakuChoseimaeHojinzeiGaku.TabIndex = 41
        Me.txtHojinZeugakuChoseimaeHojinzeiGaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtHojinZeugakuChoseimaeHojinzeiGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtHojinZeugakuChoseimaeHojinzeiGaku.Value = Nothing
        '
        'lblHojinZeiChokaKoseiGaku2
        '
        appearance81.TextHAlignAsString = "Center"
        appearance81.TextVAlignAsString = "Middle"
        Me.lblHojinZeiChokaKoseiGaku2.Appearance = appearance81
        Me.lblHojinZeiChokaKoseiGaku2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHojinZeiChokaKoseiGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHojinZeiChokaKoseiGaku2.Location = New System.Drawing.Point(44, 1012)
        Me.lblHojinZeiChokaKoseiGaku2.Name = "lblHojinZeiChokaKoseiGaku2"
        Me.lblHojinZeiChokaKoseiGaku2.Size = New System.Drawing.Size(155, 20)
        Me.lblHojinZeiChokaKoseiGaku2.TabIndex = 2205
        Me.lblHojinZeiChokaKoseiGaku2.Text = "(別表六(六)「8の⑱」)"
        '
        'linHojinTokiKijungaku
        '
        Me.linHojinTokiKijungaku.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.linHojinTokiKijungaku.Location = New System.Drawing.Point(130, 906)
        Me.linHojinTokiKijungaku.Name = "linHojinTokiKijungaku"
        Me.linHojinTokiKijungaku.Size = New System.Drawing.Size(40, 1)
        Me.linHojinTokiKijungaku.TabIndex = 2203
        Me.linHojinTokiKijungaku.TabStop = False
        '
        'lblHojinTokiKijungaku4
        '
        appearance82.TextHAlignAsString = "Center"
        appearance82.TextVAlignAsString = "Top"
        Me.lblHojinTokiKijungaku4.Appearance = appearance82
        Me.lblHojinTokiKijungaku4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHojinTokiKijungaku4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHojinTokiKijungaku4.Location = New System.Drawing.Point(130, 909)
        Me.lblHojinTokiKijungaku4.Name = "lblHojinTokiKijungaku4"
        Me.lblHojinTokiKijungaku4.Size = New System.Drawing.Size(40, 16)
        Me.lblHojinTokiKijungaku4.TabIndex = 2201
        Me.lblHojinTokiKijungaku4.Text = "100"
        '
        'lblHojinTokiKijungaku2
        '
        appearance87.TextHAlignAsString = "Right"
        appearance87.TextVAlignAsString = "Middle"
        Me.lblHojinTokiKijungaku2.Appearance = appearance87
        Me.lblHojinTokiKijungaku2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHojinTokiKijungaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHojinTokiKijungaku2.Location = New System.Drawing.Point(69, 897)
        Me.lblHojinTokiKijungaku2.Name = "lblHojinTokiKijungaku2"
        Me.lblHojinTokiKijungaku2.Size = New System.Drawing.Size(60, 20)
        Me.lblHojinTokiKijungaku2.TabIndex = 2202
        Me.lblHojinTokiKijungaku2.Text = "(35)×"
        '
        'lblHojinTokiKijungaku3
        '
        appearance88.TextHAlignAsString = "Center"
        appearance88.TextVAlignAsString = "Bottom"
        Me.lblHojinTokiKijungaku3.Appearance = appearance88
        Me.lblHojinTokiKijungaku3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHojinTokiKijungaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHojinTokiKijungaku3.JustifyPaddingLeft = 1
        Me.lblHojinTokiKijungaku3.JustifyPaddingRight = 1
        Me.lblHojinTokiKijungaku3.Location = New System.Drawing.Point(130, 892)
        Me.lblHojinTokiKijungaku3.Name = "lblHojinTokiKijungaku3"
        Me.lblHojinTokiKijungaku3.Size = New System.Drawing.Size(40, 14)
        Me.lblHojinTokiKijungaku3.TabIndex = 2204
        Me.lblHojinTokiKijungaku3.Text = "20"
        '
        'lblHojinZeugakuChoseimaeHojinzeiGaku2
        '
        appearance89.TextVAlignAsString = "Top"
        Me.lblHojinZeugakuChoseimaeHojinzeiGaku2.Appearance = appearance89
        Me.lblHojinZeugakuChoseimaeHojinzeiGaku2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHojinZeugakuChoseimaeHojinzeiGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHojinZeugakuChoseimaeHojinzeiGaku2.Location = New System.Drawing.Point(20, 827)
        Me.lblHojinZeugakuChoseimaeHojinzeiGaku2.Name = "lblHojinZeugakuChoseimaeHojinzeiGaku2"
        Me.lblHojinZeugakuChoseimaeHojinzeiGaku2.Size = New System.Drawing.Size(214, 14)
        Me.lblHojinZeugakuChoseimaeHojinzeiGaku2.TabIndex = 2168
        Me.lblHojinZeugakuChoseimaeHojinzeiGaku2.Text = "(別表一「2」又は別表一の二「2」"
        '
        'lblHojinZeugakuChoseimaeHojinzeiGaku1
        '
        appearance90.TextVAlignAsString = "Bottom"
        Me.lblHojinZeugakuChoseimaeHojinzeiGaku1.Appearance = appearance90
        Me.lblHojinZeugakuChoseimaeHojinzeiGaku1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHojinZeugakuChoseimaeHojinzeiGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHojinZeugakuChoseimaeHojinzeiGaku1.JustifyFull = True
        Me.lblHojinZeugakuChoseimaeHojinzeiGaku1.JustifyPaddingLeft = 1
        Me.lblHojinZeugakuChoseimaeHojinzeiGaku1.JustifyPaddingRight = 1
        Me.lblHojinZeugakuChoseimaeHojinzeiGaku1.Location = New System.Drawing.Point(4, 803)
        Me.lblHojinZeugakuChoseimaeHojinzeiGaku1.Name = "lblHojinZeugakuChoseimaeHojinzeiGaku1"
        Me.lblHojinZeugakuChoseimaeHojinzeiGaku1.Size = New System.Drawing.Size(240, 20)
        Me.lblHojinZeugakuChoseimaeHojinzeiGaku1.TabIndex = 2169
        Me.lblHojinZeugakuChoseimaeHojinzeiGaku1.Text = "調整前法人税額"
        '
        'lblHojinSpecialKojoGaku2
        '
        appearance91.TextHAlignAsString = "Center"
        appearance91.TextVAlignAsString = "Top"
        Me.lblHojinSpecialKojoGaku2.Appearance = appearance91
        Me.lblHojinSpecialKojoGaku2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHojinSpecialKojoGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHojinSpecialKojoGaku2.Location = New System.Drawing.Point(4, 1398)
        Me.lblHojinSpecialKojoGaku2.Name = "lblHojinSpecialKojoGaku2"
        Me.lblHojinSpecialKojoGaku2.Size = New System.Drawing.Size(240, 20)
        Me.lblHojinSpecialKojoGaku2.TabIndex = 2166
        Me.lblHojinSpecialKojoGaku2.Text = "(39)＋(44)"
        '
        'lblHojinSpecialKojoGaku1
        '
        appearance94.TextVAlignAsString = "Bottom"
        Me.lblHojinSpecialKojoGaku1.Appearance = appearance94
        Me.lblHojinSpecialKojoGaku1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHojinSpecialKojoGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHojinSpecialKojoGaku1.JustifyFull = True
        Me.lblHojinSpecialKojoGaku1.JustifyPaddingLeft = 1
        Me.lblHojinSpecialKojoGaku1.JustifyPaddingRight = 1
        Me.lblHojinSpecialKojoGaku1.Location = New System.Drawing.Point(4, 1370)
        Me.lblHojinSpecialKojoGaku1.Name = "lblHojinSpecialKojoGaku1"
        Me.lblHojinSpecialKojoGaku1.Size = New System.Drawing.Size(240, 20)
        Me.lblHojinSpecialKojoGaku1.TabIndex = 2167
        Me.lblHojinSpecialKojoGaku1.Text = "法人税額の特別控除額"
        '
        'lblHojinZeiChokaKoseiGaku1
        '
        appearance96.TextVAlignAsString = "Bottom"
        Me.lblHojinZeiChokaKoseiGaku1.Appearance = appearance96
        Me.lblHojinZeiChokaKoseiGaku1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHojinZeiChokaKoseiGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHojinZeiChokaKoseiGaku1.JustifyFull = True
        Me.lblHojinZeiChokaKoseiGaku1.JustifyPaddingLeft = 1
        Me.lblHojinZeiChokaKoseiGaku1.JustifyPaddingRight = 1
        Me.lblHojinZeiChokaKoseiGaku1.Location = New System.Drawing.Point(4, 992)
        Me.lblHojinZeiChokaKoseiGaku1.Name = "lblHojinZeiChokaKoseiGaku1"
        Me.lblHojinZeiChokaKoseiGaku1.Size = New System.Drawing.Size(240, 20)
        Me.lblHojinZeiChokaKoseiGaku1.TabIndex = 2165
        Me.lblHojinZeiChokaKoseiGaku1.Text = "調整前法人税額超過構成額"
        '
        'lblHojinTokizeiKojoKanogakuResult2
        '
        appearance97.TextHAlignAsString = "Center"
        appearance97.TextVAlignAsString = "Top"
        Me.lblHojinTokizeiKojoKanogakuResult2.Appearance = appearance97
        Me.lblHojinTokizeiKojoKanogakuResult2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHojinTokizeiKojoKanogakuResult2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHojinTokizeiKojoKanogakuResult2.Location = New System.Drawing.Point(4, 956)
        Me.lblHojinTokizeiKojoKanogakuResult2.Name = "lblHojinTokizeiKojoKanogakuResult2"
        Me.lblHojinTokizeiKojoKanogakuResult2.Size = New System.Drawing.Size(240, 14)
        Me.lblHojinTokizeiKojoKanogakuResult2.TabIndex = 2162
        Me.lblHojinTokizeiKojoKanogakuResult2.Text = "(((26)、(30)又は(34))と"
        '
        'lblHojinTokizeiKojoKanogakuResult1
        '
        appearance98.TextVAlignAsString = "Bottom"
        Me.lblHojinTokizeiKojoKanogakuResult1.Appearance = appearance98
        Me.lblHojinTokizeiKojoKanogakuResult1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHojinTokizeiKojoKanogakuResult1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHojinTokizeiKojoKanogakuResult1.JustifyFull = True
        Me.lblHojinTokizeiKojoKanogakuResult1.JustifyPaddingLeft = 1
        Me.lblHojinTokizeiKojoKanogakuResult1.JustifyPaddingRight = 1
        Me.lblHojinTokizeiKojoKanogakuResult1.Location = New System.Drawing.Point(4, 931)
        Me.lblHojinTokizeiKojoKanogakuResult1.Name = "lblHojinTokizeiKojoKanogakuResult1"
        Me.lblHojinTokizeiKojoKanogakuResult1.Size = New System.Drawing.Size(240, 20)
        Me.lblHojinTokizeiKojoKanogakuResult1.TabIndex = 2163
        Me.lblHojinTokizeiKojoKanogakuResult1.Text = "当期税額控除可能額"
        '
        'txtHojinSpecialKojoGaku
        '
        Me.txtHojinSpecialKojoGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHojinSpecialKojoGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHojinSpecialKojoGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValueDefault
        Me.txtHojinSpecialKojoGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHojinSpecialKojoGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtHojinSpecialKojoGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHojinSpecialKojoGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHojinSpecialKojoGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtHojinSpecialKojoGaku.Location = New System.Drawing.Point(277, 1383)
        Me.txtHojinSpecialKojoGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtHojinSpecialKojoGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtHojinSpecialKojoGaku.Name = "txtHojinSpecialKojoGaku"
        Me.txtHojinSpecialKojoGaku.ReadOnly = True
        Me.txtHojinSpecialKojoGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHojinSpecialKojoGaku.Size = New System.Drawing.Size(126, 20)
        Me.txtHojinSpecialKojoGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHojinSpecialKojoGaku.TabIndex = 51
        Me.txtHojinSpecialKojoGaku.TabStop = False
        Me.txtHojinSpecialKojoGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtHojinSpecialKojoGaku.Value = Nothing
        '
        'txtHojinZeiChokaKoseiGaku
        '
        Me.txtHojinZeiChokaKoseiGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHojinZeiChokaKoseiGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHojinZeiChokaKoseiGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValueDefault
        Me.txtHojinZeiChokaKoseiGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHojinZeiChokaKoseiGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtHojinZeiChokaKoseiGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHojinZeiChokaKoseiGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHojinZeiChokaKoseiGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtHojinZeiChokaKoseiGaku.Location = New System.Drawing.Point(277, 1002)
        Me.txtHojinZeiChokaKoseiGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtHojinZeiChokaKoseiGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtHojinZeiChokaKoseiGaku.Name = "txtHojinZeiChokaKoseiGaku"
        Me.txtHojinZeiChokaKoseiGaku.ReadOnly = True
        Me.txtHojinZeiChokaKoseiGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHojinZeiChokaKoseiGaku.Size = New System.Drawing.Size(126, 20)
        Me.txtHojinZeiChokaKoseiGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHojinZeiChokaKoseiGaku.TabIndex = 44
        Me.txtHojinZeiChokaKoseiGaku.TabStop = False
        Me.txtHojinZeiChokaKoseiGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtHojinZeiChokaKoseiGaku.Value = Nothing
        '
        'txtHojinTokizeiKojoKanogakuResult
        '
        Me.txtHojinTokizeiKojoKanogakuResult.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHojinTokizeiKojoKanogakuResult.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHojinTokizeiKojoKanogakuResult.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValueDefault
        Me.txtHojinTokizeiKojoKanogakuResult.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHojinTokizeiKojoKanogakuResult.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtHojinTokizeiKojoKanogakuResult.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHojinTokizeiKojoKanogakuResult.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHojinTokizeiKojoKanogakuResult.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtHojinTokizeiKojoKanogakuResult.Location = New System.Drawing.Point(277, 949)
        Me.txtHojinTokizeiKojoKanogakuResult.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtHojinTokizeiKojoKanogakuResult.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtHojinTokizeiKojoKanogakuResult.Name = "txtHojinTokizeiKojoKanogakuResult"
        Me.txtHojinTokizeiKojoKanogakuResult.ReadOnly = True
        Me.txtHojinTokizeiKojoKanogakuResult.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHojinTokizeiKojoKanogakuResult.Size = New System.Drawing.Size(126, 20)
        Me.txtHojinTokizeiKojoKanogakuResult.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHojinTokizeiKojoKanogakuResult.TabIndex = 43
        Me.txtHojinTokizeiKojoKanogakuResult.TabStop = False
        Me.txtHojinTokizeiKojoKanogakuResult.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtHojinTokizeiKojoKanogakuResult.Value = Nothing
        '
        'txtHojinTokiKijungaku
        '
        Me.txtHojinTokiKijungaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHojinTokiKijungaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHojinTokiKijungaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValueDefault
        Me.txtHojinTokiKijungaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHojinTokiKijungaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtHojinTokiKijungaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHojinTokiKijungaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHojinTokiKijungaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtHojinTokiKijungaku.Location = New System.Drawing.Point(277, 886)
        Me.txtHojinTokiKijungaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtHojinTokiKijungaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtHojinTokiKijungaku.Name = "txtHojinTokiKijungaku"
        Me.txtHojinTokiKijungaku.ReadOnly = True
        Me.txtHojinTokiKijungaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHojinTokiKijungaku.Size = New System.Drawing.Size(126, 20)
        Me.txtHojinTokiKijungaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHojinTokiKijungaku.TabIndex = 42
        Me.txtHojinTokiKijungaku.TabStop = False
        Me.txtHojinTokiKijungaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtHojinTokiKijungaku.Value = Nothing
        '
        'lblHojinTokiKijungaku1
        '
        appearance99.TextVAlignAsString = "Bottom"
        Me.lblHojinTokiKijungaku1.Appearance = appearance99
        Me.lblHojinTokiKijungaku1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHojinTokiKijungaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHojinTokiKijungaku1.JustifyFull = True
        Me.lblHojinTokiKijungaku1.JustifyPaddingLeft = 1
        Me.lblHojinTokiKijungaku1.JustifyPaddingRight = 1
        Me.lblHojinTokiKijungaku1.Location = New System.Drawing.Point(4, 867)
        Me.lblHojinTokiKijungaku1.Name = "lblHojinTokiKijungaku1"
        Me.lblHojinTokiKijungaku1.Size = New System.Drawing.Size(240, 20)
        Me.lblHojinTokiKijungaku1.TabIndex = 2157
        Me.lblHojinTokiKijungaku1.Text = "当期税額基準額"
        '
        'JalnorexLine30
        '
        Me.JalnorexLine30.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine30.Location = New System.Drawing.Point(0, 1033)
        Me.JalnorexLine30.Name = "JalnorexLine30"
        Me.JalnorexLine30.Size = New System.Drawing.Size(410, 1)
        Me.JalnorexLine30.TabIndex = 2155
        Me.JalnorexLine30.TabStop = False
        '
        'JalnorexLine29
        '
        Me.JalnorexLine29.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine29.Location = New System.Drawing.Point(0, 990)
        Me.JalnorexLine29.Name = "JalnorexLine29"
        Me.JalnorexLine29.Size = New System.Drawing.Size(410, 1)
        Me.JalnorexLine29.TabIndex = 2154
        Me.JalnorexLine29.TabStop = False
        '
        'JalnorexLine28
        '
        Me.JalnorexLine28.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine28.Location = New System.Drawing.Point(0, 927)
        Me.JalnorexLine28.Name = "JalnorexLine28"
        Me.JalnorexLine28.Size = New System.Drawing.Size(410, 1)
        Me.JalnorexLine28.TabIndex = 2153
        Me.JalnorexLine28.TabStop = False
        '
        'JalnorexLine24
        '
        Me.JalnorexLine24.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine24.Location = New System.Drawing.Point(0, 864)
        Me.JalnorexLine24.Name = "JalnorexLine24"
        Me.JalnorexLine24.Size = New System.Drawing.Size(410, 1)
        Me.JalnorexLine24.TabIndex = 2152
        Me.JalnorexLine24.TabStop = False
        '
        'lblHojinSpecialKojoGakuNo
        '
        appearance100.TextHAlignAsString = "Center"
        appearance100.TextVAlignAsString = "Middle"
        Me.lblHojinSpecialKojoGakuNo.Appearance = appearance100
        Me.lblHojinSpecialKojoGakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHojinSpecialKojoGakuNo.Location = New System.Drawing.Point(250, 1363)
        Me.lblHojinSpecialKojoGakuNo.Name = "lblHojinSpecialKojoGakuNo"
        Me.lblHojinSpecialKojoGakuNo.Size = New System.Drawing.Size(20, 60)
        Me.lblHojinSpecialKojoGakuNo.TabIndex = 2151
        Me.lblHojinSpecialKojoGakuNo.Text = "45"
        '
        'lblHojinZeiChokaKoseiGakuNo
        '
        appearance101.TextHAlignAsString = "Center"
        appearance101.TextVAlignAsString = "Middle"
        Me.lblHojinZeiChokaKoseiGakuNo.Appearance = appearance101
        Me.lblHojinZeiChokaKoseiGakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHojinZeiChokaKoseiGakuNo.Location = New System.Drawing.Point(250, 992)
        Me.lblHojinZeiChokaKoseiGakuNo.Name = "lblHojinZeiChokaKoseiGakuNo"
        Me.lblHojinZeiChokaKoseiGakuNo.Size = New System.Drawing.Size(20, 40)
        Me.lblHojinZeiChokaKoseiGakuNo.TabIndex = 2150
        Me.lblHojinZeiChokaKoseiGakuNo.Text = "38"
        '
        'lblHojinTokizeiKojoKanogakuResultNo
        '
        appearance104.TextHAlignAsString = "Center"
        appearance104.TextVAlignAsString = "Middle"
        Me.lblHojinTokizeiKojoKanogakuResultNo.Appearance = appearance104
        Me.lblHojinTokizeiKojoKanogakuResultNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHojinTokizeiKojoKanogakuResultNo.Location = New System.Drawing.Point(250, 929)
        Me.lblHojinTokizeiKojoKanogakuResultNo.Name = "lblHojinTokizeiKojoKanogakuResultNo"
        Me.lblHojinTokizeiKojoKanogakuResultNo.Size = New System.Drawing.Size(20, 60)
        Me.lblHojinTokizeiKojoKanogakuResultNo.TabIndex = 2149
        Me.lblHojinTokizeiKojoKanogakuResultNo.Text = "37"
        '
        'lblHojinTokiKijungakuNo
        '
        appearance106.TextHAlignAsString = "Center"
        appearance106.TextVAlignAsString = "Middle"
        Me.lblHojinTokiKijungakuNo.Appearance = appearance106
        Me.lblHojinTokiKijungakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHojinTokiKijungakuNo.Location = New System.Drawing.Point(250, 866)
        Me.lblHojinTokiKijungakuNo.Name = "lblHojinTokiKijungakuNo"
        Me.lblHojinTokiKijungakuNo.Size = New System.Drawing.Size(20, 60)
        Me.lblHojinTokiKijungakuNo.TabIndex = 2148
        Me.lblHojinTokiKijungakuNo.Text = "36"
        '
        'JalnorexLine23
        '
        Me.JalnorexLine23.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine23.Location = New System.Drawing.Point(270, 1)
        Me.JalnorexLine23.Name = "JalnorexLine23"
        Me.JalnorexLine23.Size = New System.Drawing.Size(1, 1423)
        Me.JalnorexLine23.TabIndex = 1237
        Me.JalnorexLine23.TabStop = False
        '
        'JalnorexLine22
        '
        Me.JalnorexLine22.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine22.Location = New System.Drawing.Point(248, 1)
        Me.JalnorexLine22.Name = "JalnorexLine22"
        Me.JalnorexLine22.Size = New System.Drawing.Size(1, 1423)
        Me.JalnorexLine22.TabIndex = 1238
        Me.JalnorexLine22.TabStop = False
        '
        'JalnorexLine2
        '
        Me.JalnorexLine2.Dock = System.Windows.Forms.DockStyle.Top
        Me.JalnorexLine2.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine2.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine2.Name = "JalnorexLine2"
        Me.JalnorexLine2.Size = New System.Drawing.Size(409, 1)
        Me.JalnorexLine2.TabIndex = 1283
        Me.JalnorexLine2.TabStop = False
        '
        'JalnorexLine38
        '
        Me.JalnorexLine38.Dock = System.Windows.Forms.DockStyle.Right
        Me.JalnorexLine38.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine38.Location = New System.Drawing.Point(409, 0)
        Me.JalnorexLine38.Name = "JalnorexLine38"
        Me.JalnorexLine38.Size = New System.Drawing.Size(1, 1423)
        Me.JalnorexLine38.TabIndex = 1282
        Me.JalnorexLine38.TabStop = False
        '
        'lblHojinZeugakuChoseimaeHojinzeiGakuNo
        '
        appearance107.TextHAlignAsString = "Center"
        appearance107.TextVAlignAsString = "Middle"
        Me.lblHojinZeugakuChoseimaeHojinzeiGakuNo.Appearance = appearance107
        Me.lblHojinZeugakuChoseimaeHojinzeiGakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHojinZeugakuChoseimaeHojinzeiGakuNo.Location = New System.Drawing.Point(250, 802)
        Me.lblHojinZeugakuChoseimaeHojinzeiGakuNo.Name = "lblHojinZeugakuChoseimaeHojinzeiGakuNo"
        Me.lblHojinZeugakuChoseimaeHojinzeiGakuNo.Size = New System.Drawing.Size(20, 60)
        Me.lblHojinZeugakuChoseimaeHojinzeiGakuNo.TabIndex = 0
        Me.lblHojinZeugakuChoseimaeHojinzeiGakuNo.Text = "35"
        '
        'JalnorexLine15
        '
        Me.JalnorexLine15.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.JalnorexLine15.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine15.LineWidth = 2
        Me.JalnorexLine15.Location = New System.Drawing.Point(0, 1423)
        Me.JalnorexLine15.Name = "JalnorexLine15"
        Me.JalnorexLine15.Size = New System.Drawing.Size(410, 2)
        Me.JalnorexLine15.TabIndex = 1253
        Me.JalnorexLine15.TabStop = False
        '
        'lblKoyoshaKyuyoShikyuZokaGaku3
        '
        appearance109.TextHAlignAsString = "Center"
        appearance109.TextVAlignAsString = "Top"
        Me.lblKoyoshaKyuyoShikyuZokaGaku3.Appearance = appearance109
        Me.lblKoyoshaKyuyoShikyuZokaGaku3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKoyoshaKyuyoShikyuZokaGaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoyoshaKyuyoShikyuZokaGaku3.Location = New System.Drawing.Point(5, 1401)
        Me.lblKoyoshaKyuyoShikyuZokaGaku3.Name = "lblKoyoshaKyuyoShikyuZokaGaku3"
        Me.lblKoyoshaKyuyoShikyuZokaGaku3.Size = New System.Drawing.Size(242, 20)
        Me.lblKoyoshaKyuyoShikyuZokaGaku3.TabIndex = 2174
        Me.lblKoyoshaKyuyoShikyuZokaGaku3.Text = "(マイナスの場合は０)"
        '
        'lblKoyoshaKyuyoShikyuZokaGaku2
        '
        appearance110.TextHAlignAsString = "Center"
        appearance110.TextVAlignAsString = "Middle"
        Me.lblKoyoshaKyuyoShikyuZokaGaku2.Appearance = appearance110
        Me.lblKoyoshaKyuyoShikyuZokaGaku2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKoyoshaKyuyoShikyuZokaGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoyoshaKyuyoShikyuZokaGaku2.Location = New System.Drawing.Point(5, 1380)
        Me.lblKoyoshaKyuyoShikyuZokaGaku2.Name = "lblKoyoshaKyuyoShikyuZokaGaku2"
        Me.lblKoyoshaKyuyoShikyuZokaGaku2.Size = New System.Drawing.Size(242, 20)
        Me.lblKoyoshaKyuyoShikyuZokaGaku2.TabIndex = 2175
        Me.lblKoyoshaKyuyoShikyuZokaGaku2.Text = "(20)－(21)"
        '
        'lblKoyoshaKyuyoShikyuZokaGaku1
        '
        appearance111.TextVAlignAsString = "Bottom"
        Me.lblKoyoshaKyuyoShikyuZokaGaku1.Appearance = appearance111
        Me.lblKoyoshaKyuyoShikyuZokaGaku1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKoyoshaKyuyoShikyuZokaGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoyoshaKyuyoShikyuZokaGaku1.JustifyFull = True
        Me.lblKoyoshaKyuyoShikyuZokaGaku1.JustifyPaddingLeft = 1
        Me.lblKoyoshaKyuyoShikyuZokaGaku1.JustifyPaddingRight = 1
        Me.lblKoyoshaKyuyoShikyuZokaGaku1.Location = New System.Drawing.Point(5, 1349)
        Me.lblKoyoshaKyuyoShikyuZokaGaku1.Name = "lblKoyoshaKyuyoShikyuZokaGaku1"
        Me.lblKoyoshaKyuyoShikyuZokaGaku1.Size = New System.Drawing.Size(242, 24)
        Me.lblKoyoshaKyuyoShikyuZokaGaku1.TabIndex = 2176
        Me.lblKoyoshaKyuyoShikyuZokaGaku1.Text = "差引控除対象雇用者給与等支給増加額"

    End Sub

End Class

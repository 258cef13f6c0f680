Imports Jalnorex.Pap05.Framework.UI
Partial Public Class frmHtsB06x02
    Inherits frmHtsTreePageBase

    '''<summary>
    '''デザイナのサポートに必要なメソッドです。
    '''このメソッドの内容をコード エディタで変更しないでください。
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart6()

        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance46 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance47 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance48 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance49 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance50 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance51 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance52 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance53 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance54 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance55 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance56 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance57 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance58 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()

        '
        'txtChihoChihoHojinzeiKojoGendogaku
        '
        Me.txtChihoChihoHojinzeiKojoGendogaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtChihoChihoHojinzeiKojoGendogaku.Name = "txtChihoChihoHojinzeiKojoGendogaku"
        Me.txtChihoChihoHojinzeiKojoGendogaku.ReadOnly = True
        Me.txtChihoChihoHojinzeiKojoGendogaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtChihoChihoHojinzeiKojoGendogaku.Size = New System.Drawing.Size(124, 21)
        Me.txtChihoChihoHojinzeiKojoGendogaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtChihoChihoHojinzeiKojoGendogaku.TabIndex = 17
        Me.txtChihoChihoHojinzeiKojoGendogaku.TabStop = False
        Me.txtChihoChihoHojinzeiKojoGendogaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtChihoChihoHojinzeiKojoGendogaku.Value = Nothing
        '
        'txtChihoChihoHojinZei
        '
        Me.txtChihoChihoHojinZei.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtChihoChihoHojinZei.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtChihoChihoHojinZei.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtChihoChihoHojinZei.ControlEffect = CType(2, GrapeCity.Win.Input.ControlEffect)
        Me.txtChihoChihoHojinZei.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtChihoChihoHojinZei.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtChihoChihoHojinZei.DisabledForeColor = System.Drawing.Color.Black
        Me.txtChihoChihoHojinZei.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtChihoChihoHojinZei.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtChihoChihoHojinZei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtChihoChihoHojinZei.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtChihoChihoHojinZei.Location = New System.Drawing.Point(235, 1468)
        Me.txtChihoChihoHojinZei.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtChihoChihoHojinZei.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtChihoChihoHojinZei.Name = "txtChihoChihoHojinZei"
        Me.txtChihoChihoHojinZei.ReadOnly = True
        Me.txtChihoChihoHojinZei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtChihoChihoHojinZei.Size = New System.Drawing.Size(124, 21)
        Me.txtChihoChihoHojinZei.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtChihoChihoHojinZei.TabIndex = 18
        Me.txtChihoChihoHojinZei.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtChihoChihoHojinZei.Value = Nothing
        '
        'LocalTaxableCorpTaxEditor
        '
        Me.LocalTaxableCorpTaxEditor.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LocalTaxableCorpTaxEditor.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.LocalTaxableCorpTaxEditor.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.LocalTaxableCorpTaxEditor.ControlEffect = CType(2, GrapeCity.Win.Input.ControlEffect)
        Me.LocalTaxableCorpTaxEditor.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.LocalTaxableCorpTaxEditor.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LocalTaxableCorpTaxEditor.DisabledForeColor = System.Drawing.Color.Black
        Me.LocalTaxableCorpTaxEditor.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.LocalTaxableCorpTaxEditor.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.LocalTaxableCorpTaxEditor.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LocalTaxableCorpTaxEditor.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.LocalTaxableCorpTaxEditor.Location = New System.Drawing.Point(235, 1400)
        Me.LocalTaxableCorpTaxEditor.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.LocalTaxableCorpTaxEditor.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.LocalTaxableCorpTaxEditor.Name = "txtChihoKazeiHojinZei"
        Me.LocalTaxableCorpTaxEditor.ReadOnly = True
        Me.LocalTaxableCorpTaxEditor.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.LocalTaxableCorpTaxEditor.Size = New System.Drawing.Size(124, 21)
        Me.LocalTaxableCorpTaxEditor.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.LocalTaxableCorpTaxEditor.TabIndex = 15
        Me.LocalTaxableCorpTaxEditor.TabStop = False
        Me.LocalTaxableCorpTaxEditor.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.LocalTaxableCorpTaxEditor.Value = Nothing
        '
        'YenUnitLabel5
        '
        Appearance1.TextHAlignAsString = "Center"
        Appearance1.TextVAlignAsString = "Middle"
        Me.YenUnitLabel5.Appearance = Appearance1
        Me.YenUnitLabel5.AutoSize = True
        Me.YenUnitLabel5.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.YenUnitLabel5.Location = New System.Drawing.Point(342, 1382)
        Me.YenUnitLabel5.Name = "lblYen5"
        Me.YenUnitLabel5.Size = New System.Drawing.Size(17, 14)
        Me.YenUnitLabel5.TabIndex = 891
        Me.YenUnitLabel5.Text = "円"
        '
        'lblChihoForeignZeiKojogaku2
        '
        Appearance46.TextVAlignAsString = "Middle"
        Me.lblChihoForeignZeiKojogaku2.Appearance = Appearance46
        Me.lblChihoForeignZeiKojogaku2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChihoForeignZeiKojogaku2.JustifyFull = True
        Me.lblChihoForeignZeiKojogaku2.JustifyPaddingLeft = 1
        Me.lblChihoForeignZeiKojogaku2.JustifyPaddingRight = 1
        Me.lblChihoForeignZeiKojogaku2.Location = New System.Drawing.Point(457, 1480)
        Me.lblChihoForeignZeiKojogaku2.Name = "lblChihoForeignZeiKojogaku2"
        Me.lblChihoForeignZeiKojogaku2.Size = New System.Drawing.Size(68, 21)
        Me.lblChihoForeignZeiKojogaku2.TabIndex = 890
        Me.lblChihoForeignZeiKojogaku2.Text = "(54)+(55)"
        '
        'lblChihoForeignZeiKojogaku1
        '
        Appearance47.TextVAlignAsString = "Middle"
        Me.lblChihoForeignZeiKojogaku1.Appearance = Appearance47
        Me.lblChihoForeignZeiKojogaku1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChihoForeignZeiKojogaku1.JustifyFull = True
        Me.lblChihoForeignZeiKojogaku1.JustifyPaddingLeft = 1
        Me.lblChihoForeignZeiKojogaku1.JustifyPaddingRight = 1
        Me.lblChihoForeignZeiKojogaku1.Location = New System.Drawing.Point(368, 1455)
        Me.lblChihoForeignZeiKojogaku1.Name = "lblChihoForeignZeiKojogaku1"
        Me.lblChihoForeignZeiKojogaku1.Size = New System.Drawing.Size(248, 26)
        Me.lblChihoForeignZeiKojogaku1.TabIndex = 889
        Me.lblChihoForeignZeiKojogaku1.Text = "外国税額の控除額"
        '
        'lblChihoChihoHojinzeiKojoGendogaku1
        '
        Appearance48.TextVAlignAsString = "Middle"
        Me.lblChihoChihoHojinzeiKojoGendogaku1.Appearance = Appearance48
        Me.lblChihoChihoHojinzeiKojoGendogaku1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChihoChihoHojinzeiKojoGendogaku1.JustifyFull = True
        Me.lblChihoChihoHojinzeiKojoGendogaku1.JustifyPaddingLeft = 1
        Me.lblChihoChihoHojinzeiKojoGendogaku1.JustifyPaddingRight = 1
        Me.lblChihoChihoHojinzeiKojoGendogaku1.Location = New System.Drawing.Point(368, 1183)
        Me.lblChihoChihoHojinzeiKojoGendogaku1.Name = "lblChihoChihoHojinzeiKojoGendogaku1"
        Me.lblChihoChihoHojinzeiKojoGendogaku1.Size = New System.Drawing.Size(248, 26)
        Me.lblChihoChihoHojinzeiKojoGendogaku1.TabIndex = 888
        Me.lblChihoChihoHojinzeiKojoGendogaku1.Text = "地方法人税控除限度額"
        '
        'lblChihoChihoHojinZei1
        '
        Appearance49.TextVAlignAsString = "Middle"
        Me.lblChihoChihoHojinZei1.Appearance = Appearance49
        Me.lblChihoChihoHojinZei1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChihoChihoHojinZei1.JustifyFull = True
        Me.lblChihoChihoHojinZei1.JustifyPaddingLeft = 1
        Me.lblChihoChihoHojinZei1.JustifyPaddingRight = 1
        Me.lblChihoChihoHojinZei1.Location = New System.Drawing.Point(22, 1467)
        Me.lblChihoChihoHojinZei1.Name = "lblChihoChihoHojinZei1"
        Me.lblChihoChihoHojinZei1.Size = New System.Drawing.Size(185, 26)
        Me.lblChihoChihoHojinZei1.TabIndex = 885
        Me.lblChihoChihoHojinZei1.Text = "地方法人税額"
        '
        'lblChihoKazeiHojinZei2
        '
        Appearance50.TextVAlignAsString = "Middle"
        Me.lblChihoKazeiHojinZei2.Appearance = Appearance50
        Me.lblChihoKazeiHojinZei2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChihoKazeiHojinZei2.JustifyPaddingLeft = 1
        Me.lblChihoKazeiHojinZei2.JustifyPaddingRight = 1
        Me.lblChihoKazeiHojinZei2.Location = New System.Drawing.Point(31, 1402)
        Me.lblChihoKazeiHojinZei2.Name = "lblChihoKazeiHojinZei2"
        Me.lblChihoKazeiHojinZei2.Size = New System.Drawing.Size(173, 20)
        Me.lblChihoKazeiHojinZei2.TabIndex = 884
        Me.lblChihoKazeiHojinZei2.Text = "(別表一｢2｣-｢3｣)+(別表六(六)"
        '
        'lblChihoKazeiHojinZei1
        '
        Appearance51.TextVAlignAsString = "Middle"
        Me.lblChihoKazeiHojinZei1.Appearance = Appearance51
        Me.lblChihoKazeiHojinZei1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChihoKazeiHojinZei1.JustifyFull = True
        Me.lblChihoKazeiHojinZei1.JustifyPaddingLeft = 1
        Me.lblChihoKazeiHojinZei1.JustifyPaddingRight = 1
        Me.lblChihoKazeiHojinZei1.Location = New System.Drawing.Point(22, 1382)
        Me.lblChihoKazeiHojinZei1.Name = "lblChihoKazeiHojinZei1"
        Me.lblChihoKazeiHojinZei1.Size = New System.Drawing.Size(185, 20)
        Me.lblChihoKazeiHojinZei1.TabIndex = 883
        Me.lblChihoKazeiHojinZei1.Text = "課税標準法人税額"
        '
        'JalnorexLine58
        '
        Me.JalnorexLine58.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine58.Location = New System.Drawing.Point(21, 1445)
        Me.JalnorexLine58.Name = "JalnorexLine58"
        Me.JalnorexLine58.Size = New System.Drawing.Size(801, 1)
        Me.JalnorexLine58.TabIndex = 882
        Me.JalnorexLine58.TabStop = False
        '
        'JalnorexLine57
        '
        Me.JalnorexLine57.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine57.Location = New System.Drawing.Point(1, 1377)
        Me.JalnorexLine57.Name = "JalnorexLine57"
        Me.JalnorexLine57.Size = New System.Drawing.Size(821, 1)
        Me.JalnorexLine57.TabIndex = 881
        Me.JalnorexLine57.TabStop = False
        '
        'JalnorexLine55
        '
        Me.JalnorexLine55.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine55.Location = New System.Drawing.Point(637, 1173)
        Me.JalnorexLine55.Name = "JalnorexLine55"
        Me.JalnorexLine55.Size = New System.Drawing.Size(1, 340)
        Me.JalnorexLine55.TabIndex = 878
        Me.JalnorexLine55.TabStop = False
        '
        'JalnorexLine56
        '
        Me.JalnorexLine56.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine56.Location = New System.Drawing.Point(617, 1173)
        Me.JalnorexLine56.Name = "JalnorexLine56"
        Me.JalnorexLine56.Size = New System.Drawing.Size(1, 340)
        Me.JalnorexLine56.TabIndex = 877
        Me.JalnorexLine56.TabStop = False
        '
        'JalnorexLine54
        '
        Me.JalnorexLine54.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine54.Location = New System.Drawing.Point(227, 1173)
        Me.JalnorexLine54.Name = "JalnorexLine54"
        Me.JalnorexLine54.Size = New System.Drawing.Size(1, 340)
        Me.JalnorexLine54.TabIndex = 876
        Me.JalnorexLine54.TabStop = False
        '
        'JalnorexLine53
        '
        Me.JalnorexLine53.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine53.Location = New System.Drawing.Point(207, 1173)
        Me.JalnorexLine53.Name = "JalnorexLine53"
        Me.JalnorexLine53.Size = New System.Drawing.Size(1, 340)
        Me.JalnorexLine53.TabIndex = 875
        Me.JalnorexLine53.TabStop = False
        '
        'JalnorexLine52
        '
        Me.JalnorexLine52.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine52.Location = New System.Drawing.Point(21, 1377)
        Me.JalnorexLine52.Name = "JalnorexLine52"
        Me.JalnorexLine52.Size = New System.Drawing.Size(1, 136)
        Me.JalnorexLine52.TabIndex = 874
        Me.JalnorexLine52.TabStop = False
        '
        'JalnorexLine51
        '
        Me.JalnorexLine51.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine51.Location = New System.Drawing.Point(365, 1173)
        Me.JalnorexLine51.Name = "JalnorexLine51"
        Me.JalnorexLine51.Size = New System.Drawing.Size(1, 340)
        Me.JalnorexLine51.TabIndex = 873
        Me.JalnorexLine51.TabStop = False
        '
        'JalnorexLine50
        '
        Me.JalnorexLine50.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine50.Location = New System.Drawing.Point(2, 1173)
        Me.JalnorexLine50.Name = "JalnorexLine50"
        Me.JalnorexLine50.Size = New System.Drawing.Size(821, 1)
        Me.JalnorexLine50.TabIndex = 872
        Me.JalnorexLine50.TabStop = False
        '
        'lblSubTitle2
        '
        Appearance52.TextHAlignAsString = "Center"
        Appearance52.TextVAlignAsString = "Middle"
        Me.lblSubTitle2.Appearance = Appearance52
        Me.lblSubTitle2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSubTitle2.JustifyFull = True
        Me.lblSubTitle2.JustifyPaddingLeft = 200
        Me.lblSubTitle2.JustifyPaddingRight = 200
        Me.lblSubTitle2.Location = New System.Drawing.Point(3, 1142)
        Me.lblSubTitle2.Name = "lblSubTitle2"
        Me.lblSubTitle2.Size = New System.Drawing.Size(818, 30)
        Me.lblSubTitle2.TabIndex = 871
        Me.lblSubTitle2.Text = "Ⅱ 地方法人税に係る外国税額の控除に関する明細書"
        '
        'lblTokiKojoKingaku2
        '
        Appearance53.TextVAlignAsString = "Middle"
        Me.lblTokiKojoKingaku2.Appearance = Appearance53
        Me.lblTokiKojoKingaku2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokiKojoKingaku2.JustifyPaddingLeft = 1
        Me.lblTokiKojoKingaku2.JustifyPaddingRight = 1
        Me.lblTokiKojoKingaku2.Location = New System.Drawing.Point(83, 1117)
        Me.lblTokiKojoKingaku2.Name = "lblTokiKojoKingaku2"
        Me.lblTokiKojoKingaku2.Size = New System.Drawing.Size(65, 14)
        Me.lblTokiKojoKingaku2.TabIndex = 870
        Me.lblTokiKojoKingaku2.Text = "(21) + (22)"
        '
        'lblTokiKojoKingaku1
        '
        Appearance54.TextHAlignAsString = "Center"
        Appearance54.TextVAlignAsString = "Bottom"
        Me.lblTokiKojoKingaku1.Appearance = Appearance54
        Me.lblTokiKojoKingaku1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokiKojoKingaku1.JustifyFull = True
        Me.lblTokiKojoKingaku1.JustifyPaddingLeft = 1
        Me.lblTokiKojoKingaku1.Location = New System.Drawing.Point(25, 1098)
        Me.lblTokiKojoKingaku1.Name = "lblTokiKojoKingaku1"
        Me.lblTokiKojoKingaku1.Size = New System.Drawing.Size(183, 17)
        Me.lblTokiKojoKingaku1.TabIndex = 869
        Me.lblTokiKojoKingaku1.Text = "当期に控除できる金額"
        '
        'lblHo69jyo3KoKojoKingaku3
        '
        Appearance55.TextHAlignAsString = "Center"
        Appearance55.TextVAlignAsString = "Top"
        Me.lblHo69jyo3KoKojoKingaku3.Appearance = Appearance55
        Me.lblHo69jyo3KoKojoKingaku3.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHo69jyo3KoKojoKingaku3.Location = New System.Drawing.Point(34, 981)
        Me.lblHo69jyo3KoKojoKingaku3.Name = "lblHo69jyo3KoKojoKingaku3"
        Me.lblHo69jyo3KoKojoKingaku3.Size = New System.Drawing.Size(156, 15)
        Me.lblHo69jyo3KoKojoKingaku3.TabIndex = 868
        Me.lblHo69jyo3KoKojoKingaku3.Text = "(別表六(三)｢34の②｣)"
        '
        'lblHo69jyo2KoKojoKingaku3
        '
        Appearance56.TextHAlignAsString = "Center"
        Appearance56.TextVAlignAsString = "Top"
        Me.lblHo69jyo2KoKojoKingaku3.Appearance = Appearance56
        Me.lblHo69jyo2KoKojoKingaku3.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHo69jyo2KoKojoKingaku3.Location = New System.Drawing.Point(34, 933)
        Me.lblHo69jyo2KoKojoKingaku3.Name = "lblHo69jyo2KoKojoKingaku3"
        Me.lblHo69jyo2KoKojoKingaku3.Size = New System.Drawing.Size(156, 15)
        Me.lblHo69jyo2KoKojoKingaku3.TabIndex = 867
        Me.lblHo69jyo2KoKojoKingaku3.Text = "(別表六(三)｢30の②｣)"
        '
        'lblHo69jyo3KoKojoKingaku2
        '
        Appearance57.TextHAlignAsString = "Center"
        Appearance57.TextVAlignAsString = "Bottom"
        Me.lblHo69jyo3KoKojoKingaku2.Appearance = Appearance57
        Me.lblHo69jyo3KoKojoKingaku2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHo69jyo3KoKojoKingaku2.JustifyFull = True
        Me.lblHo69jyo3KoKojoKingaku2.JustifyPaddingLeft = 1
        Me.lblHo69jyo3KoKojoKingaku2.Location = New System.Drawing.Point(25, 965)
        Me.lblHo69jyo3KoKojoKingaku2.Name = "lblHo69jyo3KoKojoKingaku2"
        Me.lblHo69jyo3KoKojoKingaku2.Size = New System.Drawing.Size(183, 17)
        Me.lblHo69jyo3KoKojoKingaku2.TabIndex = 866
        Me.lblHo69jyo3KoKojoKingaku2.Text = "控除できる金額"
        '
        'lblHo69jyo3KoKojoKingaku1
        '
        Appearance58.TextHAlignAsString = "Center"
        Appearance58.TextVAlignAsString = "Bottom"
        Me.lblHo69jyo3KoKojoKingaku1.Appearance = Appearance58
        Me.lblHo69jyo3KoKojoKingaku1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHo69jyo3KoKojoKingaku1.JustifyFull = True
        Me.lblHo69jyo3KoKojoKingaku1.JustifyPaddingLeft = 1
        Me.lblHo69jyo3KoKojoKingaku1.Location = New System.Drawing.Point(25, 950)
        Me.lblHo69jyo3KoKojoKingaku1.Name = "lblHo69jyo3KoKojoKingaku1"
        Me.lblHo69jyo3KoKojoKingaku1.Size = New System.Drawing.Size(183, 17)
        Me.lblHo69jyo3KoKojoKingaku1.TabIndex = 865
        Me.lblHo69jyo3KoKojoKingaku1.Text = "法第69条第3項により"
        '
        'lblHo69jyo2KoKojoKingaku1
        '
        Appearance2.TextHAlignAsString = "Center"
        Appearance2.TextVAlignAsString = "Bottom"
        Me.lblHo69jyo2KoKojoKingaku1.Appearance = Appearance2
        Me.lblHo69jyo2KoKojoKingaku1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHo69jyo2KoKojoKingaku1.JustifyFull = True
        Me.lblHo69jyo2KoKojoKingaku1.JustifyPaddingLeft = 1
        Me.lblHo69jyo2KoKojoKingaku1.Location = New System.Drawing.Point(25, 902)
        Me.lblHo69jyo2KoKojoKingaku1.Name = "lblHo69jyo2KoKojoKingaku1"
        Me.lblHo69jyo2KoKojoKingaku1.Size = New System.Drawing.Size(183, 17)
        Me.lblHo69jyo2KoKojoKingaku1.TabIndex = 863
        Me.lblHo69jyo2KoKojoKingaku1.Text = "法第69条第2項により"
        '
        'lblHo69jyo1KoKojoKingaku2
        '
        Appearance3.TextHAlignAsString = "Center"
        Appearance3.TextVAlignAsString = "Bottom"
        Me.lblHo69jyo1KoKojoKingaku2.Appearance = Appearance3
        Me.lblHo69jyo1KoKojoKingaku2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHo69jyo1KoKojoKingaku2.JustifyFull = True
        Me.lblHo69jyo1KoKojoKingaku2.JustifyPaddingLeft = 1
        Me.lblHo69jyo1KoKojoKingaku2.Location = New System.Drawing.Point(25, 869)
        Me.lblHo69jyo1KoKojoKingaku2.Name = "lblHo69jyo1KoKojoKingaku2"
        Me.lblHo69jyo1KoKojoKingaku2.Size = New System.Drawing.Size(183, 17)
        Me.lblHo69jyo1KoKojoKingaku2.TabIndex = 861
        Me.lblHo69jyo1KoKojoKingaku2.Text = "控除できる金額"
        '
        'lblHo69jyo1KoKojoKingaku1
        '
        Appearance5.TextHAlignAsString = "Center"
        Appearance5.TextVAlignAsString = "Bottom"
        Me.lblHo69jyo1KoKojoKingaku1.Appearance = Appearance5
        Me.lblHo69jyo1KoKojoKingaku1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHo69jyo1KoKojoKingaku1.JustifyFull = True
        Me.lblHo69jyo1KoKojoKingaku1.JustifyPaddingLeft = 1
        Me.lblHo69jyo1KoKojoKingaku1.Location = New System.Drawing.Point(25, 854)
        Me.lblHo69jyo1KoKojoKingaku1.Name = "lblHo69jyo1KoKojoKingaku1"
        Me.lblHo69jyo1KoKojoKingaku1.Size = New System.Drawing.Size(183, 17)
        Me.lblHo69jyo1KoKojoKingaku1.TabIndex = 860
        Me.lblHo69jyo1KoKojoKingaku1.Text = "法第69条第1項により"
        '
        'txtHojinzeiKojoGendogaku
        '
        Me.txtHojinzeiKojoGendogaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHojinzeiKojoGendogaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHojinzeiKojoGendogaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtHojinzeiKojoGendogaku.ControlEffect = CType(2, GrapeCity.Win.Input.ControlEffect)
        Me.txtHojinzeiKojoGendogaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtHojinzeiKojoGendogaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHojinzeiKojoGendogaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtHojinzeiKojoGendogaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtHojinzeiKojoGendogaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtHojinzeiKojoGendogaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHojinzeiKojoGendogaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtHojinzeiKojoGendogaku.Location = New System.Drawing.Point(235, 820)
        Me.txtHojinzeiKojoGendogaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtHojinzeiKojoGendogaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtHojinzeiKojoGendogaku.Name = "txtHojinzeiKojoGendogaku"
        Me.txtHojinzeiKojoGendogaku.ReadOnly = True
        Me.txtHojinzeiKojoGendogaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHojinzeiKojoGendogaku.Size = New System.Drawing.Size(124, 21)
        Me.txtHojinzeiKojoGendogaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtHojinzeiKojoGendogaku.TabIndex = 3
        Me.txtHojinzeiKojoGendogaku.TabStop = False
        Me.txtHojinzeiKojoGendogaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtHojinzeiKojoGendogaku.Value = Nothing
        '
        'lblHojinzeiKojoGendogaku2
        '
        Appearance6.TextHAlignAsString = "Left"
        Appearance6.TextVAlignAsString = "Top"
        Me.lblHojinzeiKojoGendogaku2.Appearance = Appearance6
        Me.lblHojinzeiKojoGendogaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHojinzeiKojoGendogaku2.Location = New System.Drawing.Point(80, 832)
        Me.lblHojinzeiKojoGendogaku2.Name = "lblHojinzeiKojoGendogaku2"
        Me.lblHojinzeiKojoGendogaku2.Size = New System.Drawing.Size(50, 12)
        Me.lblHojinzeiKojoGendogaku2.TabIndex = 854
        Me.lblHojinzeiKojoGendogaku2.Text = "(2) ×"
        '
        'txtKojoGendoCalcHikakuForeignShotoku
        '
        Me.txtKojoGendoCalcHikakuForeignShotoku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKojoGendoCalcHikakuForeignShotoku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKojoGendoCalcHikakuForeignShotoku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtKojoGendoCalcHikakuForeignShotoku.ControlEffect = CType(2, GrapeCity.Win.Input.ControlEffect)
        Me.txtKojoGendoCalcHikakuForeignShotoku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKojoGendoCalcHikakuForeignShotoku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKojoGendoCalcHikakuForeignShotoku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKojoGendoCalcHikakuForeignShotoku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKojoGendoCalcHikakuForeignShotoku.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKojoGendoCalcHikakuForeignShotoku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKojoGendoCalcHikakuForeignShotoku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKojoGendoCalcHikakuForeignShotoku.Location = New System.Drawing.Point(235, 771)
        Me.txtKojoGendoCalcHikakuForeignShotoku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKojoGendoCalcHikakuForeignShotoku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKojoGendoCalcHikakuForeignShotoku.Name = "txtKojoGendoCalcHikakuForeignShotoku"
        Me.txtKojoGendoCalcHikakuForeignShotoku.ReadOnly = True
        Me.txtKojoGendoCalcHikakuForeignShotoku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKojoGendoCalcHikakuForeignShotoku.Size = New System.Drawing.Size(124, 21)
        Me.txtKojoGendoCalcHikakuForeignShotoku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKojoGendoCalcHikakuForeignShotoku.TabIndex = 3
        Me.txtKojoGendoCalcHikakuForeignShotoku.TabStop = False
        Me.txtKojoGendoCalcHikakuForeignShotoku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtKojoGendoCalcHikakuForeignShotoku.Value = Nothing
        '
        'txtKojoGendoCalcShotokuGendogaku
        '
        Me.txtKojoGendoCalcShotokuGendogaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKojoGendoCalcShotokuGendogaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKojoGendoCalcShotokuGendogaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtKojoGendoCalcShotokuGendogaku.ControlEffect = CType(2, GrapeCity.Win.Input.ControlEffect)
        Me.txtKojoGendoCalcShotokuGendogaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKojoGendoCalcShotokuGendogaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKojoGendoCalcShotokuGendogaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKojoGendoCalcShotokuGendogaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKojoGendoCalcShotokuGendogaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKojoGendoCalcShotokuGendogaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKojoGendoCalcShotokuGendogaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKojoGendoCalcShotokuGendogaku.Location = New System.Drawing.Point(235, 723)
        Me.txtKojoGendoCalcShotokuGendogaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKojoGendoCalcShotokuGendogaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKojoGendoCalcShotokuGendogaku.Name = "txtKojoGendoCalcShotokuGendogaku"
        Me.txtKojoGendoCalcShotokuGendogaku.ReadOnly = True
        Me.txtKojoGendoCalcShotokuGendogaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKojoGendoCalcShotokuGendogaku.Size = New System.Drawing.Size(124, 21)
        Me.txtKojoGendoCalcShotokuGendogaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKojoGendoCalcShotokuGendogaku.TabIndex = 3
        Me.txtKojoGendoCalcShotokuGendogaku.TabStop = False
        Me.txtKojoGendoCalcShotokuGendogaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtKojoGendoCalcShotokuGendogaku.Value = Nothing
        '
        'txtKojoGendoCalcChoseiForeignSashihikiShotoku
        '
        Me.txtKojoGendoCalcChoseiForeignSashihikiShotoku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKojoGendoCalcChoseiForeignSashihikiShotoku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKojoGendoCalcChoseiForeignSashihikiShotoku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtKojoGendoCalcChoseiForeignSashihikiShotoku.ControlEffect = CType(2, GrapeCity.Win.Input.ControlEffect)
        Me.txtKojoGendoCalcChoseiForeignSashihikiShotoku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKojoGendoCalcChoseiForeignSashihikiShotoku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKojoGendoCalcChoseiForeignSashihikiShotoku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKojoGendoCalcChoseiForeignSashihikiShotoku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKojoGendoCalcChoseiForeignSashihikiShotoku.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
    End Sub

End Class

Partial Class frmHtsC07x02
    Inherits frmHtsTreePageBase

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart9()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.lblYokukiKurikoshigakuYokukiKei.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblYokukiKurikoshigakuYokukiKei.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblYokukiKurikoshigakuYokukiKei.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYokukiKurikoshigakuYokukiKei.JustifyFull = True
        Me.lblYokukiKurikoshigakuYokukiKei.JustifyPaddingLeft = 15
        Me.lblYokukiKurikoshigakuYokukiKei.JustifyPaddingRight = 15
        Me.lblYokukiKurikoshigakuYokukiKei.Location = New System.Drawing.Point(412, 829)
        Me.lblYokukiKurikoshigakuYokukiKei.Name = "lblYokukiKurikoshigakuYokukiKei"
        Me.lblYokukiKurikoshigakuYokukiKei.Size = New System.Drawing.Size(115, 79)
        Me.lblYokukiKurikoshigakuYokukiKei.TabIndex = 0
        Me.lblYokukiKurikoshigakuYokukiKei.Text = "翌期繰越額計"
        Appearance3.TextHAlignAsString = "Center"
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblYokukiKurikoshigakuToki.Appearance = Appearance3
        Me.lblYokukiKurikoshigakuToki.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblYokukiKurikoshigakuToki.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblYokukiKurikoshigakuToki.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYokukiKurikoshigakuToki.JustifyFull = True
        Me.lblYokukiKurikoshigakuToki.JustifyPaddingLeft = 15
        Me.lblYokukiKurikoshigakuToki.JustifyPaddingRight = 15
        Me.lblYokukiKurikoshigakuToki.Location = New System.Drawing.Point(412, 700)
        Me.lblYokukiKurikoshigakuToki.Name = "lblYokukiKurikoshigakuToki"
        Me.lblYokukiKurikoshigakuToki.Size = New System.Drawing.Size(115, 79)
        Me.lblYokukiKurikoshigakuToki.TabIndex = 0
        Me.lblYokukiKurikoshigakuToki.Text = "当期分"
        Appearance4.TextHAlignAsString = "Center"
        Appearance4.TextVAlignAsString = "Middle"
        Me.lblKei.Appearance = Appearance4
        Me.lblKei.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKei.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKei.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKei.JustifyPaddingLeft = 1
        Me.lblKei.JustifyPaddingRight = 1
        Me.lblKei.Location = New System.Drawing.Point(412, 579)
        Me.lblKei.Name = "lblKei"
        Me.lblKei.Size = New System.Drawing.Size(115, 79)
        Me.lblKei.TabIndex = 0
        Me.lblKei.Text = "計"
        '
        'JalnorexLine54
        '
        Me.JalnorexLine54.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Standard
        Me.JalnorexLine54.Location = New System.Drawing.Point(726, 868)
        Me.JalnorexLine54.Name = "JalnorexLine54"
        Me.JalnorexLine54.Size = New System.Drawing.Size(100, 1)
        Me.JalnorexLine54.TabIndex = 0
        Me.JalnorexLine54.TabStop = False
        '
        'JalnorexLine53
        '
        Me.JalnorexLine53.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Standard
        Me.JalnorexLine53.Location = New System.Drawing.Point(726, 739)
        Me.JalnorexLine53.Name = "JalnorexLine53"
        Me.JalnorexLine53.Size = New System.Drawing.Size(100, 1)
        Me.JalnorexLine53.TabIndex = 0
        Me.JalnorexLine53.TabStop = False
        '
        'JalnorexLine52
        '
        Me.JalnorexLine52.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Standard
        Me.JalnorexLine52.Location = New System.Drawing.Point(528, 618)
        Me.JalnorexLine52.Name = "JalnorexLine52"
        Me.JalnorexLine52.Size = New System.Drawing.Size(297, 1)
        Me.JalnorexLine52.TabIndex = 2533
        Me.JalnorexLine52.TabStop = False
        '
        'JalnorexLine51
        '
        Me.JalnorexLine51.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Standard
        Me.JalnorexLine51.Location = New System.Drawing.Point(528, 523)
        Me.JalnorexLine51.Name = "JalnorexLine51"
        Me.JalnorexLine51.Size = New System.Drawing.Size(297, 1)
        Me.JalnorexLine51.TabIndex = 2532
        Me.JalnorexLine51.TabStop = False
        '
        'JalnorexLine50
        '
        Me.JalnorexLine50.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Standard
        Me.JalnorexLine50.Location = New System.Drawing.Point(528, 443)
        Me.JalnorexLine50.Name = "JalnorexLine50"
        Me.JalnorexLine50.Size = New System.Drawing.Size(297, 1)
        Me.JalnorexLine50.TabIndex = 2531
        Me.JalnorexLine50.TabStop = False
        '
        'lblTokiShichosonKojoGendogaku1x1
        '
        Appearance11.TextHAlignAsString = "Center"
        Appearance11.TextVAlignAsString = "Bottom"
        Me.lblTokiShichosonKojoGendogaku1x1.Appearance = Appearance11
        Me.lblTokiShichosonKojoGendogaku1x1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblTokiShichosonKojoGendogaku1x1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblTokiShichosonKojoGendogaku1x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokiShichosonKojoGendogaku1x1.JustifyFull = True
        Me.lblTokiShichosonKojoGendogaku1x1.JustifyPaddingLeft = 10
        Me.lblTokiShichosonKojoGendogaku1x1.JustifyPaddingRight = 10
        Me.lblTokiShichosonKojoGendogaku1x1.Location = New System.Drawing.Point(31, 378)
        Me.lblTokiShichosonKojoGendogaku1x1.Name = "lblTokiShichosonKojoGendogaku1x1"
        Me.lblTokiShichosonKojoGendogaku1x1.Size = New System.Drawing.Size(256, 21)
        Me.lblTokiShichosonKojoGendogaku1x1.TabIndex = 2479
        Me.lblTokiShichosonKojoGendogaku1x1.Text = "市町村民税の控除限度額"
        '
        'ItemLabel7
        '
        Appearance1.TextHAlignAsString = "Center"
        Appearance1.TextVAlignAsString = "Bottom"
        Me.ItemLabel7.Appearance = Appearance1
        Me.ItemLabel7.BackColorInternal = System.Drawing.Color.Transparent
        Me.ItemLabel7.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.ItemLabel7.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ItemLabel7.Location = New System.Drawing.Point(270, 378)
        Me.ItemLabel7.Name = "ItemLabel7"
        Me.ItemLabel7.Size = New System.Drawing.Size(17, 44)
        Me.ItemLabel7.TabIndex = 0
        Me.ItemLabel7.Text = "⑦"
        Appearance6.TextHAlignAsString = "Center"
        Appearance6.TextVAlignAsString = "Bottom"
        Me.lblTokiKojoYoyugaku1x1.Appearance = Appearance6
        Me.lblTokiKojoYoyugaku1x1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblTokiKojoYoyugaku1x1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblTokiKojoYoyugaku1x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokiKojoYoyugaku1x1.JustifyFull = True
        Me.lblTokiKojoYoyugaku1x1.JustifyPaddingLeft = 10
        Me.lblTokiKojoYoyugaku1x1.JustifyPaddingRight = 10
        Me.lblTokiKojoYoyugaku1x1.Location = New System.Drawing.Point(31, 423)
        Me.lblTokiKojoYoyugaku1x1.Name = "lblTokiKojoYoyugaku1x1"
        Me.lblTokiKojoYoyugaku1x1.Size = New System.Drawing.Size(256, 20)
        Me.lblTokiKojoYoyugaku1x1.TabIndex = 2483
        Me.lblTokiKojoYoyugaku1x1.Text = "前3年以内の控除余裕額のうち当"
        '
        'lblTokiKei1x1
        '
        Appearance5.TextHAlignAsString = "Center"
        Appearance5.TextVAlignAsString = "Bottom"
        Me.lblTokiKei1x1.Appearance = Appearance5
        Me.lblTokiKei1x1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblTokiKei1x1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblTokiKei1x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokiKei1x1.JustifyPaddingLeft = 1
        Me.lblTokiKei1x1.JustifyPaddingRight = 1
        Me.lblTokiKei1x1.Location = New System.Drawing.Point(31, 486)
        Me.lblTokiKei1x1.Name = "lblTokiKei1x1"
        Me.lblTokiKei1x1.Size = New System.Drawing.Size(256, 21)
        Me.lblTokiKei1x1.TabIndex = 0
        Me.lblTokiKei1x1.Text = "計"
        Appearance8.TextHAlignAsString = "Center"
        Appearance8.TextVAlignAsString = "Middle"
        Me.lblTokiKei1x2.Appearance = Appearance8
        Me.lblTokiKei1x2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblTokiKei1x2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblTokiKei1x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokiKei1x2.JustifyFull = True
        Me.lblTokiKei1x2.JustifyPaddingLeft = 15
        Me.lblTokiKei1x2.JustifyPaddingRight = 10
        Me.lblTokiKei1x2.Location = New System.Drawing.Point(31, 507)
        Me.lblTokiKei1x2.Name = "lblTokiKei1x2"
        Me.lblTokiKei1x2.Size = New System.Drawing.Size(256, 20)
        Me.lblTokiKei1x2.TabIndex = 0
        Me.lblTokiKei1x2.Text = "(⑥＋⑧(イ)は上段に、⑦＋⑧(ロ)は"
        '
        'ItemLabel9
        '
        Appearance7.TextHAlignAsString = "Center"
        Appearance7.TextVAlignAsString = "Bottom"
        Me.ItemLabel9.Appearance = Appearance7
        Me.ItemLabel9.BackColorInternal = System.Drawing.Color.Transparent
        Me.ItemLabel9.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.ItemLabel9.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ItemLabel9.Location = New System.Drawing.Point(270, 486)
        Me.ItemLabel9.Name = "ItemLabel9"
        Me.ItemLabel9.Size = New System.Drawing.Size(17, 62)
        Me.ItemLabel9.TabIndex = 0
        Me.ItemLabel9.Text = "⑨"
        Appearance14.TextHAlignAsString = "Center"
        Appearance14.TextVAlignAsString = "Bottom"
        Me.lblTokibunKojoForeignZei1x1.Appearance = Appearance14
        Me.lblTokibunKojoForeignZei1x1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblTokibunKojoForeignZei1x1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblTokibunKojoForeignZei1x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokibunKojoForeignZei1x1.JustifyFull = True
        Me.lblTokibunKojoForeignZei1x1.JustifyPaddingLeft = 10
        Me.lblTokibunKojoForeignZei1x1.JustifyPaddingRight = 10
        Me.lblTokibunKojoForeignZei1x1.Location = New System.Drawing.Point(31, 549)
        Me.lblTokibunKojoForeignZei1x1.Name = "lblTokibunKojoForeignZei1x1"
        Me.lblTokibunKojoForeignZei1x1.Size = New System.Drawing.Size(256, 30)
        Me.lblTokibunKojoForeignZei1x1.TabIndex = 0
        Me.lblTokibunKojoForeignZei1x1.Text = "当期分の控除外国税額 (⑤又は⑨"
        '
        'txtShichosonKojoMisaiGaikokuzei6
        '
        Me.txtShichosonKojoMisaiGaikokuzei6.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShichosonKojoMisaiGaikokuzei6.ClearAction = GrapeCity.Win.Input.ClearAction.ToValue
        Me.txtShichosonKojoMisaiGaikokuzei6.ControlEffect = GrapeCity.Win.Input.ControlEffect.Flat
        Me.txtShichosonKojoMisaiGaikokuzei6.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShichosonKojoMisaiGaikokuzei6.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShichosonKojoMisaiGaikokuzei6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShichosonKojoMisaiGaikokuzei6.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShichosonKojoMisaiGaikokuzei6.Location = New System.Drawing.Point(529, 533)
        Me.txtShichosonKojoMisaiGaikokuzei6.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShichosonKojoMisaiGaikokuzei6.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShichosonKojoMisaiGaikokuzei6.Name = "txtShichosonKojoMisaiGaikokuzei6"
        Me.txtShichosonKojoMisaiGaikokuzei6.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShichosonKojoMisaiGaikokuzei6.Size = New System.Drawing.Size(96, 21)
        Me.txtShichosonKojoMisaiGaikokuzei6.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShichosonKojoMisaiGaikokuzei6.TabIndex = 66
        Me.txtShichosonKojoMisaiGaikokuzei6.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtShichosonKojoMisaiGaikokuzei6.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtShichosonKojoMisaiGaikokuzei6.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'lblKobanRo4
        '
        Appearance18.TextHAlignAsString = "Center"
        Appearance18.TextVAlignAsString = "Middle"
        Me.lblKobanRo4.Appearance = Appearance18
        Me.lblKobanRo4.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKobanRo4.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKobanRo4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKobanRo4.JustifyFull = True
        Me.lblKobanRo4.Location = New System.Drawing.Point(288, 708)
        Me.lblKobanRo4.Name = "lblKobanRo4"
        Me.lblKobanRo4.Size = New System.Drawing.Size(22, 31)
        Me.lblKobanRo4.TabIndex = 2510
        Me.lblKobanRo4.Text = "(ロ)"
        '
        'txtShichosonKojoMisaiGaikokuzei5
        '
        Me.txtShichosonKojoMisaiGaikokuzei5.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShichosonKojoMisaiGaikokuzei5.ClearAction = GrapeCity.Win.Input.ClearAction.ToValue
        Me.txtShichosonKojoMisaiGaikokuzei5.ControlEffect = GrapeCity.Win.Input.ControlEffect.Flat
        Me.txtShichosonKojoMisaiGaikokuzei5.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShichosonKojoMisaiGaikokuzei5.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShichosonKojoMisaiGaikokuzei5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShichosonKojoMisaiGaikokuzei5.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShichosonKojoMisaiGaikokuzei5.Location = New System.Drawing.Point(529, 453)
        Me.txtShichosonKojoMisaiGaikokuzei5.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShichosonKojoMisaiGaikokuzei5.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShichosonKojoMisaiGaikokuzei5.Name = "txtShichosonKojoMisaiGaikokuzei5"
        Me.txtShichosonKojoMisaiGaikokuzei5.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShichosonKojoMisaiGaikokuzei5.Size = New System.Drawing.Size(96, 21)
        Me.txtShichosonKojoMisaiGaikokuzei5.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShichosonKojoMisaiGaikokuzei5.TabIndex = 58
        Me.txtShichosonKojoMisaiGaikokuzei5.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtShichosonKojoMisaiGaikokuzei5.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtShichosonKojoMisaiGaikokuzei5.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtDofukenKojoMisaiGaikokuzei6
        '
        Me.txtDofukenKojoMisaiGaikokuzei6.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDofukenKojoMisaiGaikokuzei6.ClearAction = GrapeCity.Win.Input.ClearAction.ToValue
        Me.txtDofukenKojoMisaiGaikokuzei6.ControlEffect = GrapeCity.Win.Input.ControlEffect.Flat
        Me.txtDofukenKojoMisaiGaikokuzei6.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtDofukenKojoMisaiGaikokuzei6.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtDofukenKojoMisaiGaikokuzei6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDofukenKojoMisaiGaikokuzei6.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtDofukenKojoMisaiGaikokuzei6.Location = New System.Drawing.Point(529, 494)
        Me.txtDofukenKojoMisaiGaikokuzei6.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtDofukenKojoMisaiGaikokuzei6.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtDofukenKojoMisaiGaikokuzei6.Name = "txtDofukenKojoMisaiGaikokuzei6"
        Me.txtDofukenKojoMisaiGaikokuzei6.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtDofukenKojoMisaiGaikokuzei6.Size = New System.Drawing.Size(96, 21)
        Me.txtDofukenKojoMisaiGaikokuzei6.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtDofukenKojoMisaiGaikokuzei6.TabIndex = 63
        Me.txtDofukenKojoMisaiGaikokuzei6.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtDofukenKojoMisaiGaikokuzei6.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtDofukenKojoMisaiGaikokuzei6.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtDofukenKojoMisaiGaikokuzei5
        '
        Me.txtDofukenKojoMisaiGaikokuzei5.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDofukenKojoMisaiGaikokuzei5.ClearAction = GrapeCity.Win.Input.ClearAction.ToValue
        Me.txtDofukenKojoMisaiGaikokuzei5.ControlEffect = GrapeCity.Win.Input.ControlEffect.Flat
        Me.txtDofukenKojoMisaiGaikokuzei5.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtDofukenKojoMisaiGaikokuzei5.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtDofukenKojoMisaiGaikokuzei5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDofukenKojoMisaiGaikokuzei5.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtDofukenKojoMisaiGaikokuzei5.Location = New System.Drawing.Point(529, 414)
        Me.txtDofukenKojoMisaiGaikokuzei5.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtDofukenKojoMisaiGaikokuzei5.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtDofukenKojoMisaiGaikokuzei5.Name = "txtDofukenKojoMisaiGaikokuzei5"
        Me.txtDofukenKojoMisaiGaikokuzei5.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtDofukenKojoMisaiGaikokuzei5.Size = New System.Drawing.Size(96, 21)
        Me.txtDofukenKojoMisaiGaikokuzei5.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtDofukenKojoMisaiGaikokuzei5.TabIndex = 55
        Me.txtDofukenKojoMisaiGaikokuzei5.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtDofukenKojoMisaiGaikokuzei5.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtDofukenKojoMisaiGaikokuzei5.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtShichosonKojoMisaiGaikokuzei4
        '
        Me.txtShichosonKojoMisaiGaikokuzei4.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShichosonKojoMisaiGaikokuzei4.ClearAction = GrapeCity.Win.Input.ClearAction.ToValue
        Me.txtShichosonKojoMisaiGaikokuzei4.ControlEffect = GrapeCity.Win.Input.ControlEffect.Flat
        Me.txtShichosonKojoMisaiGaikokuzei4.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShichosonKojoMisaiGaikokuzei4.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShichosonKojoMisaiGaikokuzei4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShichosonKojoMisaiGaikokuzei4.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShichosonKojoMisaiGaikokuzei4.Location = New System.Drawing.Point(529, 373)
        Me.txtShichosonKojoMisaiGaikokuzei4.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShichosonKojoMisaiGaikokuzei4.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShichosonKojoMisaiGaikokuzei4.Name = "txtShichosonKojoMisaiGaikokuzei4"
        Me.txtShichosonKojoMisaiGaikokuzei4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShichosonKojoMisaiGaikokuzei4.Size = New System.Drawing.Size(96, 21)
        Me.txtShichosonKojoMisaiGaikokuzei4.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShichosonKojoMisaiGaikokuzei4.TabIndex = 50
        Me.txtShichosonKojoMisaiGaikokuzei4.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtShichosonKojoMisaiGaikokuzei4.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtShichosonKojoMisaiGaikokuzei4.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'JalnorexLine45
        '
        Me.JalnorexLine45.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Standard
        Me.JalnorexLine45.Location = New System.Drawing.Point(411, 803)
        Me.JalnorexLine45.Name = "JalnorexLine45"
        Me.JalnorexLine45.Size = New System.Drawing.Size(414, 1)
        Me.JalnorexLine45.TabIndex = 2530
        Me.JalnorexLine45.TabStop = False
        '
        'JalnorexLine44
        '
        Me.JalnorexLine44.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Standard
        Me.JalnorexLine44.Location = New System.Drawing.Point(411, 675)
        Me.JalnorexLine44.Name = "JalnorexLine44"
        Me.JalnorexLine44.Size = New System.Drawing.Size(414, 1)
        Me.JalnorexLine44.TabIndex = 2529
        Me.JalnorexLine44.TabStop = False
        '
        'JalnorexLine43
        '
        Me.JalnorexLine43.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Standard
        Me.JalnorexLine43.Location = New System.Drawing.Point(411, 563)
        Me.JalnorexLine43.Name = "JalnorexLine43"
        Me.JalnorexLine43.Size = New System.Drawing.Size(414, 1)
        Me.JalnorexLine43.TabIndex = 2528
        Me.JalnorexLine43.TabStop = False
        '
        'JalnorexLine42
        '
        Me.JalnorexLine42.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Standard
        Me.JalnorexLine42.Location = New System.Drawing.Point(411, 483)
        Me.JalnorexLine42.Name = "JalnorexLine42"
        Me.JalnorexLine42.Size = New System.Drawing.Size(414, 1)
        Me.JalnorexLine42.TabIndex = 2527
        Me.JalnorexLine42.TabStop = False
        '
        'JalnorexLine41
        '
        Me.JalnorexLine41.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Standard
        Me.JalnorexLine41.Location = New System.Drawing.Point(411, 403)
        Me.JalnorexLine41.Name = "JalnorexLine41"
        Me.JalnorexLine41.Size = New System.Drawing.Size(414, 1)
        Me.JalnorexLine41.TabIndex = 2526
        Me.JalnorexLine41.TabStop = False
        '
        'lblKobanInyo32
        '
        Me.lblKobanInyo32.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKobanInyo32.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKobanInyo32.IsEllipse = True
        Me.lblKobanInyo32.Location = New System.Drawing.Point(196, 910)
        Me.lblKobanInyo32.Name = "lblKobanInyo32"
        Me.lblKobanInyo32.Size = New System.Drawing.Size(18, 17)
        Me.lblKobanInyo32.TabIndex = 0
        Me.lblKobanInyo32.TabStop = False
        Me.lblKobanInyo32.Text = "34"
        Me.lblKobanInyo32.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblKobanInyo29
        '
        Me.lblKobanInyo29.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKobanInyo29.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKobanInyo29.IsEllipse = True
        Me.lblKobanInyo29.Location = New System.Drawing.Point(140, 910)
        Me.lblKobanInyo29.Name = "lblKobanInyo29"
        Me.lblKobanInyo29.Size = New System.Drawing.Size(18, 17)
        Me.lblKobanInyo29.TabIndex = 2524
        Me.lblKobanInyo29.TabStop = False
        Me.lblKobanInyo29.Text = "31"
        Me.lblKobanInyo29.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'JalnorexLine36
        '
        Me.JalnorexLine36.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Standard
        Me.JalnorexLine36.Location = New System.Drawing.Point(287, 900)
        Me.JalnorexLine36.Name = "JalnorexLine36"
        Me.JalnorexLine36.Size = New System.Drawing.Size(123, 1)
        Me.JalnorexLine36.TabIndex = 2523
        Me.JalnorexLine36.TabStop = False
        '
        'lblTokiKojoForeignZeiJodan1x1
        '
        Appearance13.TextHAlignAsString = "Center"
        Appearance13.TextVAlignAsString = "Middle"
        Me.lblTokiKojoForeignZeiJodan1x1.Appearance = Appearance13
        Me.lblTokiKojoForeignZeiJodan1x1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblTokiKojoForeignZeiJodan1x1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblTokiKojoForeignZeiJodan1x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokiKojoForeignZeiJodan1x1.JustifyFull = True
        Me.lblTokiKojoForeignZeiJodan1x1.JustifyPaddingLeft = 15
        Me.lblTokiKojoForeignZeiJodan1x1.JustifyPaddingRight = 15
        Me.lblTokiKojoForeignZeiJodan1x1.Location = New System.Drawing.Point(0, 871)
        Me.lblTokiKojoForeignZeiJodan1x1.Name = "lblTokiKojoForeignZeiJodan1x1"
        Me.lblTokiKojoForeignZeiJodan1x1.Size = New System.Drawing.Size(287, 20)
        Me.lblTokiKojoForeignZeiJodan1x1.TabIndex = 0
        Me.lblTokiKojoForeignZeiJodan1x1.Text = "当期において控除する外国税額 及び税額"
        Appearance17.TextHAlignAsString = "Center"
        Appearance17.TextVAlignAsString = "Middle"
        Me.lblTokiKojoForeignZeiJodan1x2.Appearance = Appearance17
        Me.lblTokiKojoForeignZeiJodan1x2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblTokiKojoForeignZeiJodan1x2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblTokiKojoForeignZeiJodan1x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokiKojoForeignZeiJodan1x2.JustifyFull = True
        Me.lblTokiKojoForeignZeiJodan1x2.JustifyPaddingLeft = 15
        Me.lblTokiKojoForeignZeiJodan1x2.JustifyPaddingRight = 15
        Me.lblTokiKojoForeignZeiJodan1x2.Location = New System.Drawing.Point(0, 890)
        Me.lblTokiKojoForeignZeiJodan1x2.Name = "lblTokiKojoForeignZeiJodan1x2"
        Me.lblTokiKojoForeignZeiJodan1x2.Size = New System.Drawing.Size(287, 20)
        Me.lblTokiKojoForeignZeiJodan1x2.TabIndex = 0
        Me.lblTokiKojoForeignZeiJodan1x2.Text = "控除不足額相当額(⑭若しくは(⑪＋⑫＋⑬)"
        '
        'ItemLabel13
        '
        Appearance19.TextHAlignAsString = "Center"
        Appearance19.TextVAlignAsString = "Bottom"
        Me.ItemLabel13.Appearance = Appearance19
        Me.ItemLabel13.BackColorInternal = System.Drawing.Color.Transparent
        Me.ItemLabel13.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.ItemLabel13.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ItemLabel13.Location = New System.Drawing.Point(270, 871)
        Me.ItemLabel13.Name = "ItemLabel13"
        Me.ItemLabel13.Size = New System.Drawing.Size(17, 60)
        Me.ItemLabel13.TabIndex = 0
        Me.ItemLabel13.Text = "⑮"
        '
        'lblTokiKojoForeignZeiJodan1x3
        '
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblTokiKojoForeignZeiJodan1x3.Appearance = Appearance2
        Me.lblTokiKojoForeignZeiJodan1x3.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblTokiKojoForeignZeiJodan1x3.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblTokiKojoForeignZeiJodan1x3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokiKojoForeignZeiJodan1x3.JustifyPaddingLeft = 15
        Me.lblTokiKojoForeignZeiJodan1x3.JustifyPaddingRight = 15
        Me.lblTokiKojoForeignZeiJodan1x3.Location = New System.Drawing.Point(0, 909)
        Me.lblTokiKojoForeignZeiJodan1x3.Name = "lblTokiKojoForeignZeiJodan1x3"
        Me.lblTokiKojoForeignZeiJodan1x3.Padding = New System.Drawing.Size(15, 0)
        Me.lblTokiKojoForeignZeiJodan1x3.Size = New System.Drawing.Size(287, 20)
        Me.lblTokiKojoForeignZeiJodan1x3.TabIndex = 0
        Me.lblTokiKojoForeignZeiJodan1x3.Text = "のうち少ない額又は　　及び　　)"
        '
        'lblTokiHojinzeiWarigakuGedan1x1
        '
        Appearance10.TextHAlignAsString = "Center"
        Appearance10.TextVAlignAsString = "Bottom"
        Me.lblTokiHojinzeiWarigakuGedan1x1.Appearance = Appearance10
        Me.lblTokiHojinzeiWarigakuGedan1x1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblTokiHojinzeiWarigakuGedan1x1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblTokiHojinzeiWarigakuGedan1x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokiHojinzeiWarigakuGedan1x1.JustifyFull = True
        Me.lblTokiHojinzeiWarigakuGedan1x1.JustifyPaddingLeft = 10
        Me.lblTokiHojinzeiWarigakuGedan1x1.JustifyPaddingRight = 10
        Me.lblTokiHojinzeiWarigakuGedan1x1.Location = New System.Drawing.Point(0, 805)
        Me.lblTokiHojinzeiWarigakuGedan1x1.Name = "lblTokiHojinzeiWarigakuGedan1x1"
        Me.lblTokiHojinzeiWarigakuGedan1x1.Size = New System.Drawing.Size(287, 24)
        Me.lblTokiHojinzeiWarigakuGedan1x1.TabIndex = 0
        Me.lblTokiHojinzeiWarigakuGedan1x1.Text = "当期分として算定した法人税割額"
        '
        'JalnorexLine35
        '
        Me.JalnorexLine35.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Standard
    End Sub
End Class

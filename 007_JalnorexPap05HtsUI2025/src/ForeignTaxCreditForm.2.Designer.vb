Partial Public Class frmHtsC07x02
    Inherits frmHtsTreePageBase

    '''-----------------------------------------------------------------------------------------
    ''' <summary>
    ''' <para>[機  能]:コントロールの初期化処理を行う</para>
    ''' </summary>
    '''-----------------------------------------------------------------------------------------
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Dim Appearance85 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance86 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance87 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance88 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance89 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance90 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance91 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance92 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance93 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance94 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance95 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance96 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance97 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance98 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance99 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance100 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()

        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.txtTokibunKojoForeignZeiGedan)
        Me.pnlMain.Controls.Add(Me.txtKojoMisaiForeignZeiJodan)
        Me.pnlMain.Controls.Add(Me.txtTokibunKojoForeignZeiJodan)
        Me.pnlMain.Controls.Add(Me.txtTokiKeiGedan)
        Me.pnlMain.Controls.Add(Me.txtTokiKeiJodan)
        Me.pnlMain.Controls.Add(Me.txtTokiShichosonKojoGendogaku)
        Me.pnlMain.Controls.Add(Me.txtJigyoNendoTo6)
        Me.pnlMain.Controls.Add(Me.txtJigyoNendoTo5)
        Me.pnlMain.Controls.Add(Me.txtJigyoNendoTo4)
        Me.pnlMain.Controls.Add(Me.lblYokukiKurikoshigakuYokukiKei)
        Me.pnlMain.Controls.Add(Me.lblYokukiKurikoshigakuToki)
        Me.pnlMain.Controls.Add(Me.lblKei)
        Me.pnlMain.Controls.Add(Me.JalnorexLine54)
        Me.pnlMain.Controls.Add(Me.JalnorexLine53)
        Me.pnlMain.Controls.Add(Me.JalnorexLine52)
        Me.pnlMain.Controls.Add(Me.JalnorexLine51)
        Me.pnlMain.Controls.Add(Me.JalnorexLine50)
        Me.pnlMain.Controls.Add(Me.lblTokiShichosonKojoGendogaku1x1)
        Me.pnlMain.Controls.Add(Me.ItemLabel7)
        Me.pnlMain.Controls.Add(Me.lblTokiKojoYoyugaku1x1)
        Me.pnlMain.Controls.Add(Me.lblTokiKei1x1)
        Me.pnlMain.Controls.Add(Me.lblTokiKei1x2)
        Me.pnlMain.Controls.Add(Me.ItemLabel9)
        Me.pnlMain.Controls.Add(Me.lblTokibunKojoForeignZei1x1)
        Me.pnlMain.Controls.Add(Me.txtShichosonKojoMisaiGaikokuzei6)
        Me.pnlMain.Controls.Add(Me.lblKobanRo4)
        Me.pnlMain.Controls.Add(Me.txtShichosonKojoMisaiGaikokuzei5)
        Me.pnlMain.Controls.Add(Me.txtDofukenKojoMisaiGaikokuzei6)
        Me.pnlMain.Controls.Add(Me.txtDofukenKojoMisaiGaikokuzei5)
        Me.pnlMain.Controls.Add(Me.txtShichosonKojoMisaiGaikokuzei4)
        Me.pnlMain.Controls.Add(Me.JalnorexLine45)
        Me.pnlMain.Controls.Add(Me.JalnorexLine44)
        Me.pnlMain.Controls.Add(Me.JalnorexLine43)
        Me.pnlMain.Controls.Add(Me.JalnorexLine42)
        Me.pnlMain.Controls.Add(Me.JalnorexLine41)
        Me.pnlMain.Controls.Add(Me.lblKobanInyo32)
        Me.pnlMain.Controls.Add(Me.lblKobanInyo29)
        Me.pnlMain.Controls.Add(Me.JalnorexLine36)
        Me.pnlMain.Controls.Add(Me.lblTokiKojoForeignZeiJodan1x1)
        Me.pnlMain.Controls.Add(Me.lblTokiKojoForeignZeiJodan1x2)
        Me.pnlMain.Controls.Add(Me.ItemLabel13)
        Me.pnlMain.Controls.Add(Me.lblTokiKojoForeignZeiJodan1x3)
        Me.pnlMain.Controls.Add(Me.lblTokiHojinzeiWarigakuGedan1x1)
        Me.pnlMain.Controls.Add(Me.JalnorexLine35)
        Me.pnlMain.Controls.Add(Me.ItemLabel12)
        Me.pnlMain.Controls.Add(Me.lblKobanI4)
        Me.pnlMain.Controls.Add(Me.JalnorexLine32)
        Me.pnlMain.Controls.Add(Me.JalnorexLine33)
        Me.pnlMain.Controls.Add(Me.lblKobanRo3)
        Me.pnlMain.Controls.Add(Me.lblKobanI3)
        Me.pnlMain.Controls.Add(Me.JalnorexLine30)
        Me.pnlMain.Controls.Add(Me.JalnorexLine31)
        Me.pnlMain.Controls.Add(Me.ItemLabel10)
        Me.pnlMain.Controls.Add(Me.JalnorexLine28)
        Me.pnlMain.Controls.Add(Me.JalnorexLine29)
        Me.pnlMain.Controls.Add(Me.lblTokiKei1x3)
        Me.pnlMain.Controls.Add(Me.lblKobanInyo22)
        Me.pnlMain.Controls.Add(Me.lblKobanInyo21)
        Me.pnlMain.Controls.Add(Me.lblKobanRo2)
        Me.pnlMain.Controls.Add(Me.lblKobanI2)
        Me.pnlMain.Controls.Add(Me.JalnorexLine26)
        Me.pnlMain.Controls.Add(Me.JalnorexLine27)
        Me.pnlMain.Controls.Add(Me.lblTokiShichosonKojoGendogaku1x2)
        Me.pnlMain.Controls.Add(Me.JalnorexLine25)
        Me.pnlMain.Controls.Add(Me.JalnorexLine24)
        Me.pnlMain.Controls.Add(Me.txtJigyoNendoFrom6)
        Me.pnlMain.Controls.Add(Me.txtJigyoNendoFrom5)
        Me.pnlMain.Controls.Add(Me.lblTokibunKojoForeignZei1x2)
        Me.pnlMain.Controls.Add(Me.lblTokiKojoYoyugaku1x2)
        Me.pnlMain.Controls.Add(Me.ItemLabel8)
        Me.pnlMain.Controls.Add(Me.lblTokiKojoYoyugaku1x3)
        Me.pnlMain.Controls.Add(Me.txtShichosonYokukiKurikoshigaku3)
        Me.pnlMain.Controls.Add(Me.txtShichosonYokukiKurikoshigaku2)
        Me.pnlMain.Controls.Add(Me.txtDofukenYokukiKurikoshigaku4)
        Me.pnlMain.Controls.Add(Me.txtDofukenYokukiKurikoshigaku3)
        Me.pnlMain.Controls.Add(Me.txtDofukenYokukiKurikoshigaku2)
        Me.pnlMain.Controls.Add(Me.txtShichosonTokiKojogaku3)
        Me.pnlMain.Controls.Add(Me.txtShichosonTokiKojogaku2)
        Me.pnlMain.Controls.Add(Me.txtDofukenTokiKojogaku4)
        Me.pnlMain.Controls.Add(Me.txtDofukenTokiKojogaku3)
        Me.pnlMain.Controls.Add(Me.txtDofukenTokiKojogaku2)
        Me.pnlMain.Controls.Add(Me.txtShichosonTokiKojogaku1)
        Me.pnlMain.Controls.Add(Me.txtDofukenTokiKojogaku1)
        Me.pnlMain.Controls.Add(Me.txtKojoTaishoTokiKojoForeignZei)
        Me.pnlMain.Controls.Add(Me.txtTokiChokaForeignZeiGedan)
        Me.pnlMain.Controls.Add(Me.txtTokiChokaForeignZeiJodan)
        Me.pnlMain.Controls.Add(Me.txtTokiKokuzeiKojoGendogaku)
        Me.pnlMain.Controls.Add(Me.txtTokiDofukenKojoGendogaku)
        Me.pnlMain.Controls.Add(Me.txtKojoTaishoKei)
        Me.pnlMain.Controls.Add(Me.txtKojoTaishoGendoChokaForeignZei)
        Me.pnlMain.Controls.Add(Me.JalnorexLine6)
        Me.pnlMain.Controls.Add(Me.pnlSeireiShichosonTekiyoUmu)
        Me.pnlMain.Controls.Add(Me.pnlSeireiDofukenTekiyoUmu)
        Me.pnlMain.Controls.Add(Me.txtJigyoNendoTo3)
        Me.pnlMain.Controls.Add(Me.txtJigyoNendoTo2)
        Me.pnlMain.Controls.Add(Me.txtJigyoNendoTo1)
        Me.pnlMain.Controls.Add(Me.JalnorexLine49)
        Me.pnlMain.Controls.Add(Me.JalnorexLine48)
        Me.pnlMain.Controls.Add(Me.lblYen4)
        Me.pnlMain.Controls.Add(Me.JalnorexLine46)
        Me.pnlMain.Controls.Add(Me.lblKojoTaishoGendoChokaForeignZei1x1)
        Me.pnlMain.Controls.Add(Me.lblKomoku2)
        Me.pnlMain.Controls.Add(Me.lblKojoTaishoKei1x1)
        Me.pnlMain.Controls.Add(Me.lblKomoku3)
        Me.pnlMain.Controls.Add(Me.lblTokiKokuzeiKojoGendogaku1x1)
        Me.pnlMain.Controls.Add(Me.lblKomoku4)
        Me.pnlMain.Controls.Add(Me.lblTokiDofukenKojoGendogaku1x1)
        Me.pnlMain.Controls.Add(Me.lblKomoku6)
        Me.pnlMain.Controls.Add(Me.txtDofukenKojoMisaiGaikokuzei4)
        Me.pnlMain.Controls.Add(Me.txtShichosonKojoMisaiGaikokuzei3)
        Me.pnlMain.Controls.Add(Me.txtDofukenKojoMisaiGaikokuzei3)
        Me.pnlMain.Controls.Add(Me.txtShichosonKojoMisaiGaikokuzei2)
        Me.pnlMain.Controls.Add(Me.txtDofukenKojoMisaiGaikokuzei2)
        Me.pnlMain.Controls.Add(Me.txtShichosonKojoMisaiGaikokuzei1)
        Me.pnlMain.Controls.Add(Me.JalnorexLine40)
        Me.pnlMain.Controls.Add(Me.JalnorexLine39)
        Me.pnlMain.Controls.Add(Me.JalnorexLine38)
        Me.pnlMain.Controls.Add(Me.lblSubTitle1_2)
        Me.pnlMain.Controls.Add(Me.lblTokiDofukenKojoGendogaku1x2)
        Me.pnlMain.Controls.Add(Me.lblKobanRo1)
        Me.pnlMain.Controls.Add(Me.lblKobanI1)
        Me.pnlMain.Controls.Add(Me.JalnorexLine23)
        Me.pnlMain.Controls.Add(Me.lblTokiChokaForeignZei1x1)
        Me.pnlMain.Controls.Add(Me.lblTokiChokaForeignZei1x2)
        Me.pnlMain.Controls.Add(Me.JalnorexLine19)
        Me.pnlMain.Controls.Add(Me.lblYen1)
        Me.pnlMain.Controls.Add(Me.lblKojoTaishoTokiKojoForeignZei1x1)
        Me.pnlMain.Controls.Add(Me.lblKomoku1)
        Me.pnlMain.Controls.Add(Me.lblSubTitle1_1)
        Me.pnlMain.Controls.Add(Me.JalnorexLine15)
        Me.pnlMain.Controls.Add(Me.lblYen3)
        Me.pnlMain.Controls.Add(Me.lblYen2)
        Me.pnlMain.Controls.Add(Me.lblYokukiKurikoshigaku1x1)
        Me.pnlMain.Controls.Add(Me.lblKomoku16)
        Me.pnlMain.Controls.Add(Me.lblTokiKojogaku1)
        Me.pnlMain.Controls.Add(Me.lblKomoku15)
        Me.pnlMain.Controls.Add(Me.lblKomoku14)
        Me.pnlMain.Controls.Add(Me.lblKojoMisaiGaikokuzei1x2)
        Me.pnlMain.Controls.Add(Me.lblKojoMisaiGaikokuzei1x1)
        Me.pnlMain.Controls.Add(Me.txtJigyoNendoFrom4)
        Me.pnlMain.Controls.Add(Me.lblJigyoNendoFrom1x2)
        Me.pnlMain.Controls.Add(Me.txtJigyoNendoFrom3)
        Me.pnlMain.Controls.Add(Me.lblJigyoNendoFrom1x1)
        Me.pnlMain.Controls.Add(Me.txtJigyoNendoFrom2)
        Me.pnlMain.Controls.Add(Me.txtJigyoNendoFrom1)
        Me.pnlMain.Controls.Add(Me.txtDofukenKojoMisaiGaikokuzei1)
        Me.pnlMain.Controls.Add(Me.JalnorexLine14)
        Me.pnlMain.Controls.Add(Me.JalnorexLine13)
        Me.pnlMain.Controls.Add(Me.JalnorexLine12)
        Me.pnlMain.Controls.Add(Me.JalnorexLine11)
        Me.pnlMain.Controls.Add(Me.lblSubTitle2)
        Me.pnlMain.Controls.Add(Me.JalnorexLine9)
        Me.pnlMain.Controls.Add(Me.lblSeireiShichosonTekiyoUmu)
        Me.pnlMain.Controls.Add(Me.lblSeireiDofukenTekiyoUmu)
        Me.pnlMain.Controls.Add(Me.lnSummayMiddole2)
        Me.pnlMain.Controls.Add(Me.lnSummayMiddole1)
        Me.pnlMain.Controls.Add(Me.JalnorexLine7)
        Me.pnlMain.Controls.Add(Me.JalnorexLine8)
        Me.pnlMain.Controls.Add(Me.JalnorexLine10)
        Me.pnlMain.Controls.Add(Me.lblYokukiKurikoshigaku1x2)
        Me.pnlMain.Controls.Add(Me.JalnorexLine16)
        Me.pnlMain.Controls.Add(Me.lblKojoTaishoTokiKojoForeignZei1x2)
        Me.pnlMain.Controls.Add(Me.JalnorexLine18)
        Me.pnlMain.Controls.Add(Me.JalnorexLine20)
        Me.pnlMain.Controls.Add(Me.JalnorexLine21)
        Me.pnlMain.Controls.Add(Me.JalnorexLine22)
        Me.pnlMain.Controls.Add(Me.ItemLabel5)
        Me.pnlMain.Controls.Add(Me.lblTokiChokaForeignZei1x3)
        Me.pnlMain.Controls.Add(Me.lblTokiKokuzeiKojoGendogaku1x2)
        Me.pnlMain.Controls.Add(Me.lblKojoTaishoKei1x2)
        Me.pnlMain.Controls.Add(Me.lblKojoTaishoGendoChokaForeignZei1x2)
        Me.pnlMain.Controls.Add(Me.lnMainTop)
        Me.pnlMain.Controls.Add(Me.JalnorexLine47)
        Me.pnlMain.Controls.Add(Me.JalnorexLine83)
        Me.pnlMain.Controls.Add(Me.JalnorexLine55)
        Me.pnlMain.Controls.Add(Me.JalnorexLine57)
        Me.pnlMain.Controls.Add(Me.lblTokubetsukuIgai)
        Me.pnlMain.Controls.Add(Me.lblColumnHeader1Sub1)
        Me.pnlMain.Controls.Add(Me.lblColumnHeader1Sub2)
        Me.pnlMain.Controls.Add(Me.lblShokei)
        Me.pnlMain.Controls.Add(Me.JalnorexLine56)
        Me.pnlMain.Controls.Add(Me.JalnorexLine58)
        Me.pnlMain.Location = New System.Drawing.Point(3, 32)
        Me.pnlMain.Name = "pnlMain"
        Me.pnlMain.Size = New System.Drawing.Size(844, 484)
        Me.pnlMain.TabIndex = 1
        '
        'lblSubTitle1
        '
        Appearance85.TextHAlignAsString = "Center"
        Appearance85.TextVAlignAsString = "Middle"
        Me.lblSubTitle1.Appearance = Appearance85
        Me.lblSubTitle1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblSubTitle1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblSubTitle1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSubTitle1.JustifyFull = True
        Me.lblSubTitle1.JustifyPaddingLeft = 5
        Me.lblSubTitle1.JustifyPaddingRight = 5
        Me.lblSubTitle1.Location = New System.Drawing.Point(4, 61)
        Me.lblSubTitle1.Name = "lblSubTitle1"
        Me.lblSubTitle1.Size = New System.Drawing.Size(403, 28)
        Me.lblSubTitle1.TabIndex = 2374
        Me.lblSubTitle1.Text = "当期において控除する外国税額及び税額控除不足額相当額の計算"
        '
        'JalnorexLine34
        '
        Me.JalnorexLine34.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.HorizonUnder
        Me.JalnorexLine34.Location = New System.Drawing.Point(287, 836)
        Me.JalnorexLine34.Name = "JalnorexLine34"
        Me.JalnorexLine34.Size = New System.Drawing.Size(123, 1)
        Me.JalnorexLine34.TabIndex = 2514
        Me.JalnorexLine34.TabStop = False
        '
        'JalnorexLine17
        '
        Me.JalnorexLine17.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine17.Location = New System.Drawing.Point(287, 88)
        Me.JalnorexLine17.Name = "JalnorexLine17"
        Me.JalnorexLine17.Size = New System.Drawing.Size(1, 845)
        Me.JalnorexLine17.TabIndex = 2397
        Me.JalnorexLine17.TabStop = False
        '
        'ItemLabel11
        '
        Appearance86.TextHAlignAsString = "Center"
        Appearance86.TextVAlignAsString = "Bottom"
        Me.ItemLabel11.Appearance = Appearance86
        Me.ItemLabel11.BackColorInternal = System.Drawing.Color.Transparent
        Me.ItemLabel11.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.ItemLabel11.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ItemLabel11.Location = New System.Drawing.Point(270, 676)
        Me.ItemLabel11.Name = "lblKomoku11"
        Me.ItemLabel11.Size = New System.Drawing.Size(17, 63)
        Me.ItemLabel11.TabIndex = 0
        Me.ItemLabel11.Text = "⑫"
        '
        'lblKojoMisaiForeignZei2
        '
        Appearance87.TextHAlignAsString = "Center"
        Appearance87.TextVAlignAsString = "Middle"
        Me.lblKojoMisaiForeignZei2.Appearance = Appearance87
        Me.lblKojoMisaiForeignZei2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKojoMisaiForeignZei2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKojoMisaiForeignZei2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKojoMisaiForeignZei2.JustifyFull = True
        Me.lblKojoMisaiForeignZei2.JustifyPaddingLeft = 13
        Me.lblKojoMisaiForeignZei2.JustifyPaddingRight = 17
        Me.lblKojoMisaiForeignZei2.Location = New System.Drawing.Point(2, 707)
        Me.lblKojoMisaiForeignZei2.Name = "lblKojoMisaiForeignZei2"
        Me.lblKojoMisaiForeignZei2.Size = New System.Drawing.Size(285, 20)
        Me.lblKojoMisaiForeignZei2.TabIndex = 2692
        Me.lblKojoMisaiForeignZei2.Text = "控除未済税額控除不足額相当額"
        '
        'lblKojoMisaiForeignZei
        '
        Appearance88.TextHAlignAsString = "Center"
        Appearance88.TextVAlignAsString = "Middle"
        Me.lblKojoMisaiForeignZei.Appearance = Appearance88
        Me.lblKojoMisaiForeignZei.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKojoMisaiForeignZei.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKojoMisaiForeignZei.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKojoMisaiForeignZei.JustifyFull = True
        Me.lblKojoMisaiForeignZei.JustifyPaddingLeft = 13
        Me.lblKojoMisaiForeignZei.JustifyPaddingRight = 17
        Me.lblKojoMisaiForeignZei.Location = New System.Drawing.Point(2, 688)
        Me.lblKojoMisaiForeignZei.Name = "lblKojoMisaiForeignZei"
        Me.lblKojoMisaiForeignZei.Size = New System.Drawing.Size(285, 20)
        Me.lblKojoMisaiForeignZei.TabIndex = 0
        Me.lblKojoMisaiForeignZei.Text = "前3年以内の控除未済外国税額及び"
        '
        'lblToshoShinkokuZei
        '
        Appearance89.TextHAlignAsString = "Center"
        Appearance89.TextVAlignAsString = "Middle"
        Me.lblToshoShinkokuZei.Appearance = Appearance89
        Me.lblToshoShinkokuZei.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblToshoShinkokuZei.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblToshoShinkokuZei.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblToshoShinkokuZei.JustifyFull = True
        Me.lblToshoShinkokuZei.JustifyPaddingLeft = 13
        Me.lblToshoShinkokuZei.JustifyPaddingRight = 17
        Me.lblToshoShinkokuZei.Location = New System.Drawing.Point(2, 634)
        Me.lblToshoShinkokuZei.Name = "lblToshoShinkokuZei"
        Me.lblToshoShinkokuZei.Size = New System.Drawing.Size(285, 20)
        Me.lblToshoShinkokuZei.TabIndex = 2690
        Me.lblToshoShinkokuZei.Text = "⑩又は当初申告税額控除額"
        '
        'txtToshoShinkokuZeiGedan
        '
        Me.txtToshoShinkokuZeiGedan.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtToshoShinkokuZeiGedan.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtToshoShinkokuZeiGedan.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtToshoShinkokuZeiGedan.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtToshoShinkokuZeiGedan.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtToshoShinkokuZeiGedan.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtToshoShinkokuZeiGedan.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtToshoShinkokuZeiGedan.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtToshoShinkokuZeiGedan.Location = New System.Drawing.Point(313, 649)
        Me.txtToshoShinkokuZeiGedan.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtToshoShinkokuZeiGedan.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtToshoShinkokuZeiGedan.Name = "txtToshoShinkokuZeiGedan"
        Me.txtToshoShinkokuZeiGedan.ReadOnly = True
        Me.txtToshoShinkokuZeiGedan.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtToshoShinkokuZeiGedan.Size = New System.Drawing.Size(95, 21)
        Me.txtToshoShinkokuZeiGedan.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtToshoShinkokuZeiGedan.TabIndex = 2699
        Me.txtToshoShinkokuZeiGedan.TabStop = False
        Me.txtToshoShinkokuZeiGedan.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtToshoShinkokuZeiGedan.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtToshoShinkokuZeiJodan
        '
        Me.txtToshoShinkokuZeiJodan.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtToshoShinkokuZeiJodan.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtToshoShinkokuZeiJodan.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtToshoShinkokuZeiJodan.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtToshoShinkokuZeiJodan.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtToshoShinkokuZeiJodan.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtToshoShinkokuZeiJodan.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtToshoShinkokuZeiJodan.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtToshoShinkokuZeiJodan.Location = New System.Drawing.Point(313, 617)
        Me.txtToshoShinkokuZeiJodan.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtToshoShinkokuZeiJodan.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtToshoShinkokuZeiJodan.Name = "txtToshoShinkokuZeiJodan"
        Me.txtToshoShinkokuZeiJodan.ReadOnly = True
        Me.txtToshoShinkokuZeiJodan.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtToshoShinkokuZeiJodan.Size = New System.Drawing.Size(95, 21)
        Me.txtToshoShinkokuZeiJodan.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtToshoShinkokuZeiJodan.TabIndex = 2698
        Me.txtToshoShinkokuZeiJodan.TabStop = False
        Me.txtToshoShinkokuZeiJodan.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtToshoShinkokuZeiJodan.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'lblKobanInyo11
        '
        Appearance90.TextHAlignAsString = "Center"
        Appearance90.TextVAlignAsString = "Middle"
        Me.lblKobanInyo11.Appearance = Appearance90
        Me.lblKobanInyo11.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKobanInyo11.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKobanInyo11.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKobanInyo11.Location = New System.Drawing.Point(506, 611)
        Me.lblKobanInyo11.Name = "lblKobanInyo11"
        Me.lblKobanInyo11.Size = New System.Drawing.Size(18, 15)
        Me.lblKobanInyo11.TabIndex = 0
        Me.lblKobanInyo11.Text = "⑫"
        '
        'lblMeisaiKeiGedan
        '
        Appearance91.TextHAlignAsString = "Center"
        Appearance91.TextVAlignAsString = "Middle"
        Me.lblMeisaiKeiGedan.Appearance = Appearance91
        Me.lblMeisaiKeiGedan.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblMeisaiKeiGedan.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblMeisaiKeiGedan.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMeisaiKeiGedan.JustifyFull = True
        Me.lblMeisaiKeiGedan.Location = New System.Drawing.Point(504, 631)
        Me.lblMeisaiKeiGedan.Name = "lblMeisaiKeiGedan"
        Me.lblMeisaiKeiGedan.Size = New System.Drawing.Size(22, 31)
        Me.lblMeisaiKeiGedan.TabIndex = 2697
        Me.lblMeisaiKeiGedan.Text = "(ロ)"
        '
        'lblMeisaiKeiJodan
        '
        Appearance92.TextHAlignAsString = "Center"
        Appearance92.TextVAlignAsString = "Middle"
        Me.lblMeisaiKeiJodan.Appearance = Appearance92
        Me.lblMeisaiKeiJodan.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblMeisaiKeiJodan.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblMeisaiKeiJodan.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMeisaiKeiJodan.JustifyFull = True
        Me.lblMeisaiKeiJodan.Location = New System.Drawing.Point(504, 575)
        Me.lblMeisaiKeiJodan.Name = "lblMeisaiKeiJodan"
        Me.lblMeisaiKeiJodan.Size = New System.Drawing.Size(22, 31)
        Me.lblMeisaiKeiJodan.TabIndex = 2696
        Me.lblMeisaiKeiJodan.Text = "(イ)"
        '
        'lblHouKojoKingakuNo
        '
        Appearance93.TextHAlignAsString = "Center"
        Appearance93.TextVAlignAsString = "Bottom"
        Me.lblHouKojoKingakuNo.Appearance = Appearance93
        Me.lblHouKojoKingakuNo.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHouKojoKingakuNo.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHouKojoKingakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHouKojoKingakuNo.Location = New System.Drawing.Point(270, 740)
        Me.lblHouKojoKingakuNo.Name = "lblHouKojoKingakuNo"
        Me.lblHouKojoKingakuNo.Size = New System.Drawing.Size(17, 63)
        Me.lblHouKojoKingakuNo.TabIndex = 2693
        Me.lblHouKojoKingakuNo.Text = "⑬"
        '
        'lblHouKojoKingaku2
        '
        Appearance94.TextHAlignAsString = "Center"
        Appearance94.TextVAlignAsString = "Middle"
        Me.lblHouKojoKingaku2.Appearance = Appearance94
        Me.lblHouKojoKingaku2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHouKojoKingaku2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHouKojoKingaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHouKojoKingaku2.JustifyFull = True
        Me.lblHouKojoKingaku2.JustifyPaddingLeft = 15
        Me.lblHouKojoKingaku2.JustifyPaddingRight = 15
        Me.lblHouKojoKingaku2.Location = New System.Drawing.Point(2, 771)
        Me.lblHouKojoKingaku2.Name = "lblHouKojoKingaku2"
        Me.lblHouKojoKingaku2.Size = New System.Drawing.Size(285, 20)
        Me.lblHouKojoKingaku2.TabIndex = 2695
        Me.lblHouKojoKingaku2.Text = "より控除できる金額(別表7(その2)の⑧)"
        '
        'lblHouKojoKingaku1
        '
        Appearance95.TextHAlignAsString = "Center"
        Appearance95.TextVAlignAsString = "Middle"
        Me.lblHouKojoKingaku1.Appearance = Appearance95
        Me.lblHouKojoKingaku1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHouKojoKingaku1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHouKojoKingaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHouKojoKingaku1.JustifyFull = True
        Me.lblHouKojoKingaku1.JustifyPaddingLeft = 15
        Me.lblHouKojoKingaku1.JustifyPaddingRight = 15
        Me.lblHouKojoKingaku1.Location = New System.Drawing.Point(2, 752)
        Me.lblHouKojoKingaku1.Name = "lblHouKojoKingaku1"
        Me.lblHouKojoKingaku1.Size = New System.Drawing.Size(285, 20)
        Me.lblHouKojoKingaku1.TabIndex = 2694
        Me.lblHouKojoKingaku1.Text = "法第53条第42項及び第321条の8第42項に"
        '
        'lblToshoShinkokuZeiNo
        '
        Appearance96.TextHAlignAsString = "Center"
        Appearance96.TextVAlignAsString = "Bottom"
        Me.lblToshoShinkokuZeiNo.Appearance = Appearance96
        Me.lblToshoShinkokuZeiNo.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblToshoShinkokuZeiNo.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblToshoShinkokuZeiNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblToshoShinkokuZeiNo.Location = New System.Drawing.Point(270, 612)
        Me.lblToshoShinkokuZeiNo.Name = "lblToshoShinkokuZeiNo"
        Me.lblToshoShinkokuZeiNo.Size = New System.Drawing.Size(17, 63)
        Me.lblToshoShinkokuZeiNo.TabIndex = 2691
        Me.lblToshoShinkokuZeiNo.Text = "⑪"
        '
        'lblToshoShinkokuZeiJodanGedan
        '
        Appearance97.TextHAlignAsString = "Center"
        Appearance97.TextVAlignAsString = "Middle"
        Me.lblToshoShinkokuZeiJodanGedan.Appearance = Appearance97
        Me.lblToshoShinkokuZeiJodanGedan.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblToshoShinkokuZeiJodanGedan.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblToshoShinkokuZeiJodanGedan.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblToshoShinkokuZeiJodanGedan.JustifyFull = True
        Me.lblToshoShinkokuZeiJodanGedan.Location = New System.Drawing.Point(289, 644)
        Me.lblToshoShinkokuZeiJodanGedan.Name = "lblToshoShinkokuZeiJodanGedan"
        Me.lblToshoShinkokuZeiJodanGedan.Size = New System.Drawing.Size(22, 31)
        Me.lblToshoShinkokuZeiJodanGedan.TabIndex = 2689
        Me.lblToshoShinkokuZeiJodanGedan.Text = "(ロ)"
        '
        'lblToshoShinkokuZeiJodan
        '
        Appearance98.TextHAlignAsString = "Center"
        Appearance98.TextVAlignAsString = "Middle"
        Me.lblToshoShinkokuZeiJodan.Appearance = Appearance98
        Me.lblToshoShinkokuZeiJodan.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblToshoShinkokuZeiJodan.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblToshoShinkokuZeiJodan.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblToshoShinkokuZeiJodan.JustifyFull = True
        Me.lblToshoShinkokuZeiJodan.Location = New System.Drawing.Point(289, 612)
        Me.lblToshoShinkokuZeiJodan.Name = "lblToshoShinkokuZeiJodan"
        Me.lblToshoShinkokuZeiJodan.Size = New System.Drawing.Size(22, 31)
        Me.lblToshoShinkokuZeiJodan.TabIndex = 2688
        Me.lblToshoShinkokuZeiJodan.Text = "(イ)"
        '
        'lblHouKojoKingakuGedan
        '
        Appearance99.TextHAlignAsString = "Center"
        Appearance99.TextVAlignAsString = "Middle"
        Me.lblHouKojoKingakuGedan.Appearance = Appearance99
        Me.lblHouKojoKingakuGedan.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHouKojoKingakuGedan.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHouKojoKingakuGedan.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHouKojoKingakuGedan.JustifyFull = True
        Me.lblHouKojoKingakuGedan.Location = New System.Drawing.Point(289, 772)
        Me.lblHouKojoKingakuGedan.Name = "lblHouKojoKingakuGedan"
        Me.lblHouKojoKingakuGedan.Size = New System.Drawing.Size(22, 31)
        Me.lblHouKojoKingakuGedan.TabIndex = 2687
        Me.lblHouKojoKingakuGedan.Text = "(ロ)"
        '
        'lblHouKojoKingakuJodan
        '
        Appearance100.TextHAlignAsString = "Center"
        Appearance100.TextVAlignAsString = "Middle"
        Me.lblHouKojoKingakuJodan.Appearance = Appearance100
        Me.lblHouKojoKingakuJodan.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHouKojoKingakuJodan.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHouKojoKingakuJodan.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHouKojoKingakuJodan.JustifyFull = True
        Me.lblHouKojoKingakuJodan.Location = New System.Drawing.Point(289, 740)
        Me.lblHouKojoKingakuJodan.Name = "lblHouKojoKingakuJodan"
        Me.lblHouKojoKingakuJodan.Size = New System.Drawing.Size(22, 31)
        Me.lblHouKojoKingakuJodan.TabIndex = 2686
    End Sub

End Class

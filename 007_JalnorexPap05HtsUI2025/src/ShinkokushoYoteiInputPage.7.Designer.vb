Option Strict Off
Option Explicit On

Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.Data
Partial Public Class frmHtsY20x03
    Inherits frmHtsShinkokushoYoteiInputTreePageBase
#Region "Windows フォーム デザイナで生成されたコード "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart2()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance44 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()

        Me.pnlMain.Controls.Add(Me.JalnorexLine60)
        Me.pnlMain.Controls.Add(Me.JalnorexLine59)
        Me.pnlMain.Controls.Add(Me.JalnorexLine57)
        Me.pnlMain.Controls.Add(Me.JalnorexLine56)
        Me.pnlMain.Controls.Add(Me.JalnorexLine55)
        Me.pnlMain.Controls.Add(Me.JalnorexLine54)
        Me.pnlMain.Controls.Add(Me.JalnorexLine53)
        Me.pnlMain.Controls.Add(Me.JalnorexLine51)
        Me.pnlMain.Controls.Add(Me.JalnorexLine50)
        Me.pnlMain.Controls.Add(Me.JalnorexLine49)
        Me.pnlMain.Controls.Add(Me.JalnorexLine47)
        Me.pnlMain.Controls.Add(Me.JalnorexLine45)
        Me.pnlMain.Controls.Add(Me.JalnorexLine42)
        Me.pnlMain.Controls.Add(Me.JalnorexLine41)
        Me.pnlMain.Controls.Add(Me.JalnorexLine40)
        Me.pnlMain.Controls.Add(Me.JalnorexLine39)
        Me.pnlMain.Controls.Add(Me.JalnorexLine38)
        Me.pnlMain.Controls.Add(Me.JalnorexLine36)
        Me.pnlMain.Controls.Add(Me.JalnorexLine35)
        Me.pnlMain.Controls.Add(Me.lblYen3)
        Me.pnlMain.Controls.Add(Me.txtShitoHitokuKin)
        Me.pnlMain.Controls.Add(Me.JalnorexLine34)
        Me.pnlMain.Controls.Add(Me.lblYen4)
        Me.pnlMain.Controls.Add(Me.JalnorexLine33)
        Me.pnlMain.Controls.Add(Me.txtHo15Jo4)
        Me.pnlMain.Controls.Add(Me.lblHo15Jo4)
        Me.pnlMain.Controls.Add(Me.lblShinkokuKikan)
        Me.pnlMain.Controls.Add(Me.txtJugyoshaSuTotal)
        Me.pnlMain.Controls.Add(Me.lblJugyoshaSuTotal)
        Me.pnlMain.Controls.Add(Me.lblNo8)
        Me.pnlMain.Controls.Add(Me.JalnorexLine32)
        Me.pnlMain.Controls.Add(Me.lblJimushoShozaichi)
        Me.pnlMain.Controls.Add(Me.lblJimushoMeisho)
        Me.pnlMain.Controls.Add(Me.lblShozaiJimusho)
        Me.pnlMain.Controls.Add(Me.JalnorexLine30)
        Me.pnlMain.Controls.Add(Me.lblNin1)
        Me.pnlMain.Controls.Add(Me.lblYen2)
        Me.pnlMain.Controls.Add(Me.lblJugyoshaSu3)
        Me.pnlMain.Controls.Add(Me.lblJugyoshaSu2)
        Me.pnlMain.Controls.Add(Me.lblJugyoshaSu1)
        Me.pnlMain.Controls.Add(Me.lblTsuki)
        Me.pnlMain.Controls.Add(Me.JalnorexLine29)
        Me.pnlMain.Controls.Add(Me.txtNofuShichosonZei)
        Me.pnlMain.Controls.Add(Me.linBunsu)
        Me.pnlMain.Controls.Add(Me.lblBunbo2)
        Me.pnlMain.Controls.Add(Me.lblBunshi2)
        Me.pnlMain.Controls.Add(Me.lblShiki2)
        Me.pnlMain.Controls.Add(Me.JalnorexLine25)
        Me.pnlMain.Controls.Add(Me.lblZeigaku)
        Me.pnlMain.Controls.Add(Me.JalnorexLine82)
        Me.pnlMain.Controls.Add(Me.txtJimushoShozaichi2)
        Me.pnlMain.Controls.Add(Me.JalnorexLine84)
        Me.pnlMain.Controls.Add(Me.txtJimushoMeisho2)
        Me.pnlMain.Controls.Add(Me.txtJimushoShozaichi1)
        Me.pnlMain.Controls.Add(Me.txtJimushoMeisho1)
        Me.pnlMain.Controls.Add(Me.JalnorexLine75)
        Me.pnlMain.Controls.Add(Me.lblKintoWarigaku)
        Me.pnlMain.Controls.Add(Me.JalnorexLine67)
        Me.pnlMain.Controls.Add(Me.JalnorexLine65)
        Me.pnlMain.Controls.Add(Me.txtKintoWarigaku)
        Me.pnlMain.Controls.Add(Me.JalnorexLine64)
        Me.pnlMain.Controls.Add(Me.JalnorexLine61)
        Me.pnlMain.Controls.Add(Me.txtNofuHojinZeiWarigaku)
        Me.pnlMain.Controls.Add(Me.JalnorexLine58)
        Me.pnlMain.Controls.Add(Me.txtHojinzeiWarigaku1)
        Me.pnlMain.Controls.Add(Me.lblNofuShichosonZei)
        Me.pnlMain.Controls.Add(Me.JalnorexLine52)
        Me.pnlMain.Controls.Add(Me.txtTokiHojinZeiWarigaku)
        Me.pnlMain.Controls.Add(Me.lblNo7)
        Me.pnlMain.Controls.Add(Me.JalnorexLine44)
        Me.pnlMain.Controls.Add(Me.lblNo6)
        Me.pnlMain.Controls.Add(Me.JalnorexLine46)
        Me.pnlMain.Controls.Add(Me.lblNofuHojinZeiWarigaku)
        Me.pnlMain.Controls.Add(Me.lblNo5)
        Me.pnlMain.Controls.Add(Me.JalnorexLine43)
        Me.pnlMain.Controls.Add(Me.lblTokiHojinZeiWarigaku)
        Me.pnlMain.Controls.Add(Me.lblNo4)
        Me.pnlMain.Controls.Add(Me.lblYoteiShinkokuZeigaku)
        Me.pnlMain.Controls.Add(Me.lblNo3)
        Me.pnlMain.Controls.Add(Me.JalnorexLine37)
        Me.pnlMain.Controls.Add(Me.lblNo2)
        Me.pnlMain.Controls.Add(Me.lblNo1)
        Me.pnlMain.Controls.Add(Me.lblTEkiyo)
        Me.pnlMain.Controls.Add(Me.JalnorexLine26)
        Me.pnlMain.Controls.Add(Me.JalnorexLine24)
        Me.pnlMain.Controls.Add(Me.JalnorexLine21)
        Me.pnlMain.Controls.Add(Me.JalnorexLine23)
        Me.pnlMain.Controls.Add(Me.JalnorexLine31)
        Me.pnlMain.Controls.Add(Me.lblJimushoTsukisu)
        Me.pnlMain.Controls.Add(Me.JalnorexLine66)
        Me.pnlMain.Controls.Add(Me.JalnorexLine80)
        Me.pnlMain.Controls.Add(Me.JalnorexLine83)
        Me.pnlMain.Controls.Add(Me.JalnorexLine78)
        Me.pnlMain.Controls.Add(Me.lblShiteiToshiCalc1)
        Me.pnlMain.Controls.Add(Me.lblKakko1)
        Me.pnlMain.Controls.Add(Me.lblKakko2)
        Me.pnlMain.Controls.Add(Me.lblZennenMeisaiForeignShotokuKojoGaku2)
        Me.pnlMain.Controls.Add(Me.lblZennenMeisaiForeignShotokuKojoGaku1)
        Me.pnlMain.Controls.Add(Me.lblNoZeigakuKoujoKasangaku)
        Me.pnlMain.Controls.Add(Me.lblNo11)
        Me.pnlMain.Controls.Add(Me.JalnorexLine81)
        Me.pnlMain.Controls.Add(Me.JalnorexLine79)
        Me.pnlMain.Location = New System.Drawing.Point(0, 353)
        Me.pnlMain.Name = "pnlMain"
        Me.pnlMain.Size = New System.Drawing.Size(826, 1002)
        Me.pnlMain.TabIndex = 2002
        '
        'JalnorexLine48
        '
        Me.JalnorexLine48.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Double
        Me.JalnorexLine48.LineWidth = 2
        Me.JalnorexLine48.Location = New System.Drawing.Point(0, 1000)
        Me.JalnorexLine48.Name = "JalnorexLine48"
        Me.JalnorexLine48.Size = New System.Drawing.Size(826, 2)
        Me.JalnorexLine48.TabIndex = 2098
        Me.JalnorexLine48.TabStop = False
        '
        'txtZenJigyoNendoTo
        '
        Me.txtZenJigyoNendoTo.ButtonWidth = 10
        Me.txtZenJigyoNendoTo.Day = 0
        Me.txtZenJigyoNendoTo.DefaultValue = New Date(CType(0, Long))
        Me.txtZenJigyoNendoTo.Era = "令和"
        Me.txtZenJigyoNendoTo.EraNumber = 5
        Me.txtZenJigyoNendoTo.EraRangeDate = New Date(CType(0, Long))
        Me.txtZenJigyoNendoTo.EraSetting = True
        Me.txtZenJigyoNendoTo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZenJigyoNendoTo.Location = New System.Drawing.Point(568, 555)
        Me.txtZenJigyoNendoTo.Month = 0
        Me.txtZenJigyoNendoTo.Name = "txtZenJigyoNendoTo"
        Me.txtZenJigyoNendoTo.Size = New System.Drawing.Size(160, 24)
        Me.txtZenJigyoNendoTo.TabIndex = 30
        Me.txtZenJigyoNendoTo.Value = New Date(CType(0, Long))
        Me.txtZenJigyoNendoTo.Year = 0
        '
        'JalnorexLine103
        '
        Me.JalnorexLine103.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Double
        Me.JalnorexLine103.Location = New System.Drawing.Point(-8, 1000)
        Me.JalnorexLine103.Name = "JalnorexLine103"
        Me.JalnorexLine103.Size = New System.Drawing.Size(0, 0)
        Me.JalnorexLine103.TabIndex = 2524
        Me.JalnorexLine103.TabStop = False
        '
        'JalnorexLine104
        '
        Me.JalnorexLine104.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Double
        Me.JalnorexLine104.Location = New System.Drawing.Point(226, 1000)
        Me.JalnorexLine104.Name = "JalnorexLine104"
        Me.JalnorexLine104.Size = New System.Drawing.Size(0, 0)
        Me.JalnorexLine104.TabIndex = 2523
        Me.JalnorexLine104.TabStop = False
        '
        'JalnorexLine102
        '
        Me.JalnorexLine102.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Double
        Me.JalnorexLine102.Location = New System.Drawing.Point(385, 662)
        Me.JalnorexLine102.Name = "JalnorexLine102"
        Me.JalnorexLine102.Size = New System.Drawing.Size(440, 1)
        Me.JalnorexLine102.TabIndex = 2522
        Me.JalnorexLine102.TabStop = False
        '
        'JalnorexLine101
        '
        Me.JalnorexLine101.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Double
        Me.JalnorexLine101.Location = New System.Drawing.Point(2, 732)
        Me.JalnorexLine101.Name = "JalnorexLine101"
        Me.JalnorexLine101.Size = New System.Drawing.Size(381, 1)
        Me.JalnorexLine101.TabIndex = 2521
        Me.JalnorexLine101.TabStop = False
        '
        'lblZeigakuKoujoKasangaku
        '
        Me.lblZeigakuKoujoKasangaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeigakuKoujoKasangaku.Location = New System.Drawing.Point(4, 709)
        Me.lblZeigakuKoujoKasangaku.Name = "lblZeigakuKoujoKasangaku"
        Me.lblZeigakuKoujoKasangaku.Size = New System.Drawing.Size(190, 16)
        Me.lblZeigakuKoujoKasangaku.TabIndex = 2519
        Me.lblZeigakuKoujoKasangaku.Text = "税額控除超過額相当額の加算額"
        '
        'lblTsusanOyaHojinJigyoNendoKikan
        '
        Me.lblTsusanOyaHojinJigyoNendoKikan.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTsusanOyaHojinJigyoNendoKikan.Location = New System.Drawing.Point(388, 593)
        Me.lblTsusanOyaHojinJigyoNendoKikan.Name = "lblTsusanOyaHojinJigyoNendoKikan"
        Me.lblTsusanOyaHojinJigyoNendoKikan.Size = New System.Drawing.Size(154, 32)
        Me.lblTsusanOyaHojinJigyoNendoKikan.TabIndex = 2516
        Me.lblTsusanOyaHojinJigyoNendoKikan.Text = "通算親法人の          事業年度の期間"
        '
        'txtZennenMeisaiForeignShotokuKojoGaku
        '
        Me.txtZennenMeisaiForeignShotokuKojoGaku.BackColor = System.Drawing.Color.White
        Me.txtZennenMeisaiForeignShotokuKojoGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtZennenMeisaiForeignShotokuKojoGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ValueClear
        Me.txtZennenMeisaiForeignShotokuKojoGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtZennenMeisaiForeignShotokuKojoGaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtZennenMeisaiForeignShotokuKojoGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtZennenMeisaiForeignShotokuKojoGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Inherit, System.Windows.Forms.FlatStyle.System)
        Me.txtZennenMeisaiForeignShotokuKojoGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZennenMeisaiForeignShotokuKojoGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtZennenMeisaiForeignShotokuKojoGaku.Location = New System.Drawing.Point(236, 744)
        Me.txtZennenMeisaiForeignShotokuKojoGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtZennenMeisaiForeignShotokuKojoGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtZennenMeisaiForeignShotokuKojoGaku.Name = "txtZennenMeisaiForeignShotokuKojoGaku"
        Me.txtZennenMeisaiForeignShotokuKojoGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtZennenMeisaiForeignShotokuKojoGaku.Size = New System.Drawing.Size(128, 21)
        Me.txtZennenMeisaiForeignShotokuKojoGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Inherit, System.Windows.Forms.FlatStyle.System)
        Me.txtZennenMeisaiForeignShotokuKojoGaku.TabIndex = 35
        Me.txtZennenMeisaiForeignShotokuKojoGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtZennenMeisaiForeignShotokuKojoGaku.Value = Nothing
        '
        'lblZennenMeisaiForeignShotokuKojoGakuNo
        '
        Me.lblZennenMeisaiForeignShotokuKojoGakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZennenMeisaiForeignShotokuKojoGakuNo.Location = New System.Drawing.Point(206, 747)
        Me.lblZennenMeisaiForeignShotokuKojoGakuNo.Name = "lblZennenMeisaiForeignShotokuKojoGakuNo"
        Me.lblZennenMeisaiForeignShotokuKojoGakuNo.Size = New System.Drawing.Size(24, 16)
        Me.lblZennenMeisaiForeignShotokuKojoGakuNo.TabIndex = 2515
        Me.lblZennenMeisaiForeignShotokuKojoGakuNo.Text = "⑬"
        '
        'JalnorexLine100
        '
        Me.JalnorexLine100.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Double
        Me.JalnorexLine100.Location = New System.Drawing.Point(2, 777)
        Me.JalnorexLine100.Name = "JalnorexLine100"
        Me.JalnorexLine100.Size = New System.Drawing.Size(380, 1)
        Me.JalnorexLine100.TabIndex = 2511
        Me.JalnorexLine100.TabStop = False
        '
        'txtZennenMeisaiNoufuHojinzeiKbn
        '
        Me.txtZennenMeisaiNoufuHojinzeiKbn.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtZennenMeisaiNoufuHojinzeiKbn.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtZennenMeisaiNoufuHojinzeiKbn.ClearAction = GrapeCity.Win.Input.ClearAction.ValueClear
        Me.txtZennenMeisaiNoufuHojinzeiKbn.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtZennenMeisaiNoufuHojinzeiKbn.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtZennenMeisaiNoufuHojinzeiKbn.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Inherit, System.Windows.Forms.FlatStyle.System)
        Me.txtZennenMeisaiNoufuHojinzeiKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZennenMeisaiNoufuHojinzeiKbn.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtZennenMeisaiNoufuHojinzeiKbn.Location = New System.Drawing.Point(236, 895)
        Me.txtZennenMeisaiNoufuHojinzeiKbn.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtZennenMeisaiNoufuHojinzeiKbn.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtZennenMeisaiNoufuHojinzeiKbn.Name = "txtZennenMeisaiNoufuHojinzeiKbn"
        Me.txtZennenMeisaiNoufuHojinzeiKbn.ReadOnly = True
        Me.txtZennenMeisaiNoufuHojinzeiKbn.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtZennenMeisaiNoufuHojinzeiKbn.Size = New System.Drawing.Size(128, 21)
        Me.txtZennenMeisaiNoufuHojinzeiKbn.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Inherit, System.Windows.Forms.FlatStyle.System)
        Me.txtZennenMeisaiNoufuHojinzeiKbn.TabIndex = 39
        Me.txtZennenMeisaiNoufuHojinzeiKbn.Value = Nothing
        '
        'txtZennenMeisaiShichosonTokuteiKifuKojo
        '
        Me.txtZennenMeisaiShichosonTokuteiKifuKojo.BackColor = System.Drawing.Color.White
        Me.txtZennenMeisaiShichosonTokuteiKifuKojo.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtZennenMeisaiShichosonTokuteiKifuKojo.ClearAction = GrapeCity.Win.Input.ClearAction.ValueClear
        Me.txtZennenMeisaiShichosonTokuteiKifuKojo.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtZennenMeisaiShichosonTokuteiKifuKojo.DisabledForeColor = System.Drawing.Color.Black
        Me.txtZennenMeisaiShichosonTokuteiKifuKojo.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtZennenMeisaiShichosonTokuteiKifuKojo.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Inherit, System.Windows.Forms.FlatStyle.System)
        Me.txtZennenMeisaiShichosonTokuteiKifuKojo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZennenMeisaiShichosonTokuteiKifuKojo.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtZennenMeisaiShichosonTokuteiKifuKojo.Location = New System.Drawing.Point(236, 673)
        Me.txtZennenMeisaiShichosonTokuteiKifuKojo.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtZennenMeisaiShichosonTokuteiKifuKojo.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtZennenMeisaiShichosonTokuteiKifuKojo.Name = "txtZennenMeisaiShichosonTokuteiKifuKojo"
        Me.txtZennenMeisaiShichosonTokuteiKifuKojo.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtZennenMeisaiShichosonTokuteiKifuKojo.Size = New System.Drawing.Size(128, 21)
        Me.txtZennenMeisaiShichosonTokuteiKifuKojo.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Inherit, System.Windows.Forms.FlatStyle.System)
        Me.txtZennenMeisaiShichosonTokuteiKifuKojo.TabIndex = 34
        Me.txtZennenMeisaiShichosonTokuteiKifuKojo.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtZennenMeisaiShichosonTokuteiKifuKojo.Value = Nothing
        '
        'lblNoZennenMeisaiShichosonTokuteiKifuKojo
        '
        Me.lblNoZennenMeisaiShichosonTokuteiKifuKojo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNoZennenMeisaiShichosonTokuteiKifuKojo.Location = New System.Drawing.Point(206, 676)
        Me.lblNoZennenMeisaiShichosonTokuteiKifuKojo.Name = "lblNoZennenMeisaiShichosonTokuteiKifuKojo"
        Me.lblNoZennenMeisaiShichosonTokuteiKifuKojo.Size = New System.Drawing.Size(24, 16)
        Me.lblNoZennenMeisaiShichosonTokuteiKifuKojo.TabIndex = 2510
        Me.lblNoZennenMeisaiShichosonTokuteiKifuKojo.Text = "⑪"
        '
        'lblZennenMeisaiShichosonTokuteiKifuKojo
        '
        Me.lblZennenMeisaiShichosonTokuteiKifuKojo.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZennenMeisaiShichosonTokuteiKifuKojo.Location = New System.Drawing.Point(3, 677)
        Me.lblZennenMeisaiShichosonTokuteiKifuKojo.Name = "lblZennenMeisaiShichosonTokuteiKifuKojo"
        Me.lblZennenMeisaiShichosonTokuteiKifuKojo.Size = New System.Drawing.Size(197, 16)
        Me.lblZennenMeisaiShichosonTokuteiKifuKojo.TabIndex = 2509
        Me.lblZennenMeisaiShichosonTokuteiKifuKojo.Text = "市町村民税の特定寄附金税額控除額"
        '
        'JalnorexLine99
        '
        Me.JalnorexLine99.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Double
        Me.JalnorexLine99.Location = New System.Drawing.Point(232, 699)
        Me.JalnorexLine99.Name = "JalnorexLine99"
        Me.JalnorexLine99.Size = New System.Drawing.Size(151, 1)
        Me.JalnorexLine99.TabIndex = 2508
        Me.JalnorexLine99.TabStop = False
        '
        'JalnorexLine98
        '
        Me.JalnorexLine98.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Double
        Me.JalnorexLine98.Location = New System.Drawing.Point(0, 699)
        Me.JalnorexLine98.Name = "JalnorexLine98"
        Me.JalnorexLine98.Size = New System.Drawing.Size(236, 1)
        Me.JalnorexLine98.TabIndex = 2507
        Me.JalnorexLine98.TabStop = False
        '
        'txtYoteiShinkokuZeigaku
        '
        Me.txtYoteiShinkokuZeigaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtYoteiShinkokuZeigaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtYoteiShinkokuZeigaku.ClearAction = GrapeCity.Win.Input.ClearAction.ValueClear
        Me.txtYoteiShinkokuZeigaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtYoteiShinkokuZeigaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtYoteiShinkokuZeigaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Inherit, System.Windows.Forms.FlatStyle.System)
        Me.txtYoteiShinkokuZeigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtYoteiShinkokuZeigaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtYoteiShinkokuZeigaku.Location = New System.Drawing.Point(632, 92)
        Me.txtYoteiShinkokuZeigaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtYoteiShinkokuZeigaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtYoteiShinkokuZeigaku.Name = "txtYoteiShinkokuZeigaku"
        Me.txtYoteiShinkokuZeigaku.ReadOnly = True
        Me.txtYoteiShinkokuZeigaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtYoteiShinkokuZeigaku.Size = New System.Drawing.Size(137, 21)
        Me.txtYoteiShinkokuZeigaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Inherit, System.Windows.Forms.FlatStyle.System)
        Me.txtYoteiShinkokuZeigaku.TabIndex = 21
        Me.txtYoteiShinkokuZeigaku.Value = Nothing
        '
        'JalnorexLine71
        '
        Me.JalnorexLine71.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Double
        Me.JalnorexLine71.Location = New System.Drawing.Point(0, 965)
        Me.JalnorexLine71.Name = "JalnorexLine71"
        Me.JalnorexLine71.Size = New System.Drawing.Size(244, 1)
        Me.JalnorexLine71.TabIndex = 2114
        Me.JalnorexLine71.TabStop = False
        '
        'txtZenJigyoNendoFrom
        '
        Me.txtZenJigyoNendoFrom.ButtonWidth = 10
        Me.txtZenJigyoNendoFrom.Day = 0
        Me.txtZenJigyoNendoFrom.DefaultValue = New Date(CType(0, Long))
        Me.txtZenJigyoNendoFrom.Era = "令和"
        Me.txtZenJigyoNendoFrom.EraNumber = 5
        Me.txtZenJigyoNendoFrom.EraRangeDate = New Date(CType(0, Long))
        Me.txtZenJigyoNendoFrom.EraSetting = True
        Me.txtZenJigyoNendoFrom.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZenJigyoNendoFrom.Location = New System.Drawing.Point(568, 530)
        Me.txtZenJigyoNendoFrom.Month = 0
        Me.txtZenJigyoNendoFrom.Name = "txtZenJigyoNendoFrom"
        Me.txtZenJigyoNendoFrom.Size = New System.Drawing.Size(160, 23)
        Me.txtZenJigyoNendoFrom.TabIndex = 29
        Me.txtZenJigyoNendoFrom.Value = New Date(CType(0, Long))
        Me.txtZenJigyoNendoFrom.Year = 0
        '
        'lblZenJigyouNendoKikan
        '
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblZenJigyouNendoKikan.Appearance = Appearance1
        Me.lblZenJigyouNendoKikan.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZenJigyouNendoKikan.JustifyFull = True
        Me.lblZenJigyouNendoKikan.Location = New System.Drawing.Point(388, 539)
        Me.lblZenJigyouNendoKikan.Name = "lblZenJigyouNendoKikan"
        Me.lblZenJigyouNendoKikan.Size = New System.Drawing.Size(164, 32)
        Me.lblZenJigyouNendoKikan.TabIndex = 2506
        Me.lblZenJigyouNendoKikan.Text = "前事業年度の期間"
        '
        'lblHojinzeiMeisai
        '
        Me.lblHojinzeiMeisai.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHojinzeiMeisai.JustifyFull = True
        Me.lblHojinzeiMeisai.Location = New System.Drawing.Point(10, 498)
        Me.lblHojinzeiMeisai.Name = "lblHojinzeiMeisai"
        Me.lblHojinzeiMeisai.Size = New System.Drawing.Size(368, 19)
        Me.lblHojinzeiMeisai.TabIndex = 2505
        Me.lblHojinzeiMeisai.Text = "前事業年度の法人税割額の明細"
        '
        'JalnorexLine95
        '
        Me.JalnorexLine95.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Double
        Me.JalnorexLine95.Location = New System.Drawing.Point(208, 100)
        Me.JalnorexLine95.Name = "JalnorexLine95"
        Me.JalnorexLine95.Size = New System.Drawing.Size(192, 1)
        Me.JalnorexLine95.TabIndex = 2502
        Me.JalnorexLine95.TabStop = False
        '
        'JalnorexLine28
        '
        Me.JalnorexLine28.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Double
        Me.JalnorexLine28.Location = New System.Drawing.Point(0, 80)
        Me.JalnorexLine28.Name = "JalnorexLine28"
        Me.JalnorexLine28.Size = New System.Drawing.Size(824, 1)
        Me.JalnorexLine28.TabIndex = 1665
        Me.JalnorexLine28.TabStop = False
        '
        'lblBunshi1
        '
        Appearance44.TextHAlignAsString = "Center"
        Appearance44.TextVAlignAsString = "Middle"
        Me.lblBunshi1.Appearance = Appearance44
        Me.lblBunshi1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBunshi1.Location = New System.Drawing.Point(286, 81)
        Me.lblBunshi1.Name = "lblBunshi1"
        Me.lblBunshi1.Size = New System.Drawing.Size(18, 20)
        Me.lblBunshi1.TabIndex = 2503
        Me.lblBunshi1.Text = "6"
        '
        'txtZenJigyoNendoTsuki
        '
        Me.txtZenJigyoNendoTsuki.BackColor = System.Drawing.Color.White
        Me.txtZenJigyoNendoTsuki.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtZenJigyoNendoTsuki.ClearAction = GrapeCity.Win.Input.ClearAction.ValueClear
        Me.txtZenJigyoNendoTsuki.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtZenJigyoNendoTsuki.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtZenJigyoNendoTsuki.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "-", "", "", "")
        Me.txtZenJigyoNendoTsuki.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Inherit, System.Windows.Forms.FlatStyle.System)
        Me.txtZenJigyoNendoTsuki.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZenJigyoNendoTsuki.Format = New GrapeCity.Win.Input.NumberFormat("##", "", "", "-", "", "", "")
        Me.txtZenJigyoNendoTsuki.Location = New System.Drawing.Point(352, 103)
        Me.txtZenJigyoNendoTsuki.MaxValue = New Decimal(New Integer() {12, 0, 0, 0})
        Me.txtZenJigyoNendoTsuki.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtZenJigyoNendoTsuki.Name = "txtZenJigyoNendoTsuki"
        Me.txtZenJigyoNendoTsuki.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtZenJigyoNendoTsuki.Size = New System.Drawing.Size(32, 20)
        Me.txtZenJigyoNendoTsuki.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Inherit, System.Windows.Forms.FlatStyle.System)
        Me.txtZenJigyoNendoTsuki.TabIndex = 20
        Me.txtZenJigyoNendoTsuki.TabStop = False
        Me.txtZenJigyoNendoTsuki.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtZenJigyoNendoTsuki.Value = Nothing
        '
        'lblBunbo1
        '
        Appearance14.TextVAlignAsString = "Middle"
        Me.lblBunbo1.Appearance = Appearance14
        Me.lblBunbo1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBunbo1.JustifyPaddingLeft = 10
        Me.lblBunbo1.JustifyPaddingRight = 180
        Me.lblBunbo1.Location = New System.Drawing.Point(220, 106)
        Me.lblBunbo1.Name = "lblBunbo1"
        Me.lblBunbo1.Size = New System.Drawing.Size(150, 18)
        Me.lblBunbo1.TabIndex = 2500
        Me.lblBunbo1.Text = "前事業年度の月数"
        '
        'lblHojinzeiWarigaku1
        '
        Appearance19.TextVAlignAsString = "Middle"
        Me.lblHojinzeiWarigaku1.Appearance = Appearance19
        Me.lblHojinzeiWarigaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHojinzeiWarigaku1.JustifyPaddingLeft = 10
        Me.lblHojinzeiWarigaku1.JustifyPaddingRight = 180
        Me.lblHojinzeiWarigaku1.Location = New System.Drawing.Point(16, 43)
        Me.lblHojinzeiWarigaku1.Name = "lblHojinzeiWarigaku1"
        Me.lblHojinzeiWarigaku1.Size = New System.Drawing.Size(508, 30)
        Me.lblHojinzeiWarigaku1.TabIndex = 2499
        Me.lblHojinzeiWarigaku1.Text = "前事業年度の法人税割額（⑲の金額）"
        '
        'lblShiki1
        '
        Me.lblShiki1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShiki1.Location = New System.Drawing.Point(146, 93)
        Me.lblShiki1.Name = "lblShiki1"
        Me.lblShiki1.Size = New System.Drawing.Size(58, 16)
        Me.lblShiki1.TabIndex = 2010
        Me.lblShiki1.Text = "①　×"
        '
        'txtJugyoshaSu1
        '
        Me.txtJugyoshaSu1.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJugyoshaSu1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJugyoshaSu1.ClearAction = GrapeCity.Win.Input.ClearAction.ValueClear
        Me.txtJugyoshaSu1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtJugyoshaSu1.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJugyoshaSu1.DisabledForeColor = System.Drawing.Color.Black
        Me.txtJugyoshaSu1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,##0", "", "", "-", "", "0", "")
        Me.txtJugyoshaSu1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Inherit, System.Windows.Forms.FlatStyle.System)
        Me.txtJugyoshaSu1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJugyoshaSu1.Format = New GrapeCity.Win.Input.NumberFormat("#,###,##0", "", "", "-", "", "0", "")
        Me.txtJugyoshaSu1.Location = New System.Drawing.Point(688, 397)
        Me.txtJugyoshaSu1.MaxValue = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.txtJugyoshaSu1.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJugyoshaSu1.Name = "txtJugyoshaSu1"
        Me.txtJugyoshaSu1.ReadOnly = True
    End Sub
#End Region
End Class

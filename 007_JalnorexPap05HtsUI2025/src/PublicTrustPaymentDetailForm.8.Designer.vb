Partial Public Class frmHtsB14x02
    Inherits frmHtsTreePageBase

    '''<summary>
    '''デザイナーのサポートに必要なメソッドです。このメソッドの内容を
    '''コード エディターで変更しないでください。
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim SheetToolTipDataCollection1 As Jalnorex.Pap05.Framework.Data.SheetToolTipDataCollection = New Jalnorex.Pap05.Framework.Data.SheetToolTipDataCollection()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmHtsB14x02))
        Dim appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'txtOtherShihonTukiAmbunGakuTuki
        '
        Me.txtOtherShihonTukiAmbunGakuTuki.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtOtherShihonTukiAmbunGakuTuki.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtOtherShihonTukiAmbunGakuTuki.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtOtherShihonTukiAmbunGakuTuki.DisabledForeColor = System.Drawing.Color.Black
        Me.txtOtherShihonTukiAmbunGakuTuki.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "-", "", "", "")
        Me.txtOtherShihonTukiAmbunGakuTuki.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtOtherShihonTukiAmbunGakuTuki.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtOtherShihonTukiAmbunGakuTuki.Format = New GrapeCity.Win.Input.NumberFormat("##", "", "", "-", "", "", "")
        Me.txtOtherShihonTukiAmbunGakuTuki.Location = New System.Drawing.Point(157, 505)
        Me.txtOtherShihonTukiAmbunGakuTuki.MaxValue = CType(New Decimal(New Integer() {99, 0, 0, 0}), Decimal)
        Me.txtOtherShihonTukiAmbunGakuTuki.MinValue = CType(New Decimal(New Integer() {0, 0, 0, 0}), Decimal)
        Me.txtOtherShihonTukiAmbunGakuTuki.Name = "txtOtherShihonTukiAmbunGakuTuki"
        Me.txtOtherShihonTukiAmbunGakuTuki.ReadOnly = True
        Me.txtOtherShihonTukiAmbunGakuTuki.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.MoveNextCell, GrapeCity.Win.Input.KeyActions.MovePreviousCell})
        Me.txtOtherShihonTukiAmbunGakuTuki.Size = New System.Drawing.Size(18, 15)
        Me.txtOtherShihonTukiAmbunGakuTuki.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtOtherShihonTukiAmbunGakuTuki.TabIndex = 1065
        Me.txtOtherShihonTukiAmbunGakuTuki.TabStop = False
        Me.txtOtherShihonTukiAmbunGakuTuki.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtOtherShihonTukiAmbunGakuTuki.Value = Nothing
        '
        'JalnorexLine30
        '
        Me.JalnorexLine30.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal_Line
        Me.JalnorexLine30.Location = New System.Drawing.Point(21, 480)
        Me.JalnorexLine30.Name = "JalnorexLine30"
        Me.JalnorexLine30.Size = New System.Drawing.Size(390, 1)
        Me.JalnorexLine30.TabIndex = 906
        Me.JalnorexLine30.TabStop = False
        '
        'JalnorexLine31
        '
        Me.JalnorexLine31.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal_Line
        Me.JalnorexLine31.Location = New System.Drawing.Point(21, 541)
        Me.JalnorexLine31.Name = "JalnorexLine31"
        Me.JalnorexLine31.Size = New System.Drawing.Size(390, 1)
        Me.JalnorexLine31.TabIndex = 912
        Me.JalnorexLine31.TabStop = False
        '
        'pnlKoekiShishutsumaeShotokuPercentGaku
        '
        Me.pnlKoekiShishutsumaeShotokuPercentGaku.Controls.Add(Me.lblKoekiShishutsumaeShotokuPercentGaku6)
        Me.pnlKoekiShishutsumaeShotokuPercentGaku.Controls.Add(Me.lblKoekiShishutsumaeShotokuPercentGaku5)
        Me.pnlKoekiShishutsumaeShotokuPercentGaku.Controls.Add(Me.lblKoekiShishutsumaeShotokuPercentGaku3)
        Me.pnlKoekiShishutsumaeShotokuPercentGaku.Controls.Add(Me.lblKoekiShishutsumaeShotokuPercentGaku4)
        Me.pnlKoekiShishutsumaeShotokuPercentGaku.Controls.Add(Me.JalnorexLine64)
        Me.pnlKoekiShishutsumaeShotokuPercentGaku.Location = New System.Drawing.Point(456, 396)
        Me.pnlKoekiShishutsumaeShotokuPercentGaku.Name = "pnlKoekiShishutsumaeShotokuPercentGaku"
        Me.pnlKoekiShishutsumaeShotokuPercentGaku.Size = New System.Drawing.Size(176, 80)
        Me.pnlKoekiShishutsumaeShotokuPercentGaku.TabIndex = 116
        '
        'lblKoekiShishutsumaeShotokuPercentGaku6
        '
        appearance1.TextVAlignAsString = "Middle"
        Me.lblKoekiShishutsumaeShotokuPercentGaku6.Appearance = appearance1
        Me.lblKoekiShishutsumaeShotokuPercentGaku6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoekiShishutsumaeShotokuPercentGaku6.Location = New System.Drawing.Point(5, 27)
        Me.lblKoekiShishutsumaeShotokuPercentGaku6.Name = "lblKoekiShishutsumaeShotokuPercentGaku6"
        Me.lblKoekiShishutsumaeShotokuPercentGaku6.Size = New System.Drawing.Size(170, 50)
        Me.lblKoekiShishutsumaeShotokuPercentGaku6.TabIndex = 1014
        Me.lblKoekiShishutsumaeShotokuPercentGaku6.Text = "たない場合（当該法人が公益社団法人又は公益財団法人である場合を除く。）は、年200万円"
        '
        'lblKoekiShishutsumaeShotokuPercentGaku5
        '
        appearance2.TextHAlignAsString = "Center"
        appearance2.TextVAlignAsString = "Middle"
        Me.lblKoekiShishutsumaeShotokuPercentGaku5.Appearance = appearance2
        Me.lblKoekiShishutsumaeShotokuPercentGaku5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoekiShishutsumaeShotokuPercentGaku5.JustifyFull = True
        Me.lblKoekiShishutsumaeShotokuPercentGaku5.Location = New System.Drawing.Point(40, 4)
        Me.lblKoekiShishutsumaeShotokuPercentGaku5.Name = "lblKoekiShishutsumaeShotokuPercentGaku5"
        Me.lblKoekiShishutsumaeShotokuPercentGaku5.Size = New System.Drawing.Size(128, 20)
        Me.lblKoekiShishutsumaeShotokuPercentGaku5.TabIndex = 1013
        Me.lblKoekiShishutsumaeShotokuPercentGaku5.Text = "相当額が年200万円に満"
        '
        'lblKoekiShishutsumaeShotokuPercentGaku3
        '
        appearance3.TextHAlignAsString = "Center"
        appearance3.TextVAlignAsString = "Middle"
        Me.lblKoekiShishutsumaeShotokuPercentGaku3.Appearance = appearance3
        Me.lblKoekiShishutsumaeShotokuPercentGaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoekiShishutsumaeShotokuPercentGaku3.JustifyPaddingLeft = 1
        Me.lblKoekiShishutsumaeShotokuPercentGaku3.JustifyPaddingRight = 1
        Me.lblKoekiShishutsumaeShotokuPercentGaku3.Location = New System.Drawing.Point(14, 0)
        Me.lblKoekiShishutsumaeShotokuPercentGaku3.Name = "lblKoekiShishutsumaeShotokuPercentGaku3"
        Me.lblKoekiShishutsumaeShotokuPercentGaku3.Size = New System.Drawing.Size(17, 13)
        Me.lblKoekiShishutsumaeShotokuPercentGaku3.TabIndex = 1012
        Me.lblKoekiShishutsumaeShotokuPercentGaku3.Text = "50"
        '
        'lblKoekiShishutsumaeShotokuPercentGaku4
        '
        appearance4.TextHAlignAsString = "Center"
        appearance4.TextVAlignAsString = "Middle"
        Me.lblKoekiShishutsumaeShotokuPercentGaku4.Appearance = appearance4
        Me.lblKoekiShishutsumaeShotokuPercentGaku4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoekiShishutsumaeShotokuPercentGaku4.JustifyPaddingLeft = 1
        Me.lblKoekiShishutsumaeShotokuPercentGaku4.JustifyPaddingRight = 1
        Me.lblKoekiShishutsumaeShotokuPercentGaku4.Location = New System.Drawing.Point(10, 15)
        Me.lblKoekiShishutsumaeShotokuPercentGaku4.Name = "lblKoekiShishutsumaeShotokuPercentGaku4"
        Me.lblKoekiShishutsumaeShotokuPercentGaku4.Size = New System.Drawing.Size(24, 14)
        Me.lblKoekiShishutsumaeShotokuPercentGaku4.TabIndex = 1011
        Me.lblKoekiShishutsumaeShotokuPercentGaku4.Text = "100"
        '
        'JalnorexLine64
        '
        Me.JalnorexLine64.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal_Line
        Me.JalnorexLine64.Location = New System.Drawing.Point(8, 13)
        Me.JalnorexLine64.Name = "JalnorexLine64"
        Me.JalnorexLine64.Size = New System.Drawing.Size(28, 1)
        Me.JalnorexLine64.TabIndex = 1010
        Me.JalnorexLine64.TabStop = False
        '
        'JalnorexLine63
        '
        Me.JalnorexLine63.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Perimeter
        Me.JalnorexLine63.Location = New System.Drawing.Point(451, 405)
        Me.JalnorexLine63.Name = "JalnorexLine63"
        Me.JalnorexLine63.Size = New System.Drawing.Size(186, 68)
        Me.JalnorexLine63.TabIndex = 115
        Me.JalnorexLine63.TabStop = False
        '
        'lblShiteiKifukinMeisai
        '
        appearance5.TextHAlignAsString = "Center"
        appearance5.TextVAlignAsString = "Middle"
        Me.lblShiteiKifukinMeisai.Appearance = appearance5
        Me.lblShiteiKifukinMeisai.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShiteiKifukinMeisai.JustifyFull = True
        Me.lblShiteiKifukinMeisai.JustifyPaddingLeft = 200
        Me.lblShiteiKifukinMeisai.JustifyPaddingRight = 200
        Me.lblShiteiKifukinMeisai.Location = New System.Drawing.Point(3, 1145)
        Me.lblShiteiKifukinMeisai.Name = "lblShiteiKifukinMeisai"
        Me.lblShiteiKifukinMeisai.Size = New System.Drawing.Size(816, 30)
        Me.lblShiteiKifukinMeisai.TabIndex = 1064
        Me.lblShiteiKifukinMeisai.Text = "寄附金額又は支出金額に関する明細"
        '
        'txtOtherKokugaiKifuGaku
        '
        Me.txtOtherKokugaiKifuGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtOtherKokugaiKifuGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtOtherKokugaiKifuGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtOtherKokugaiKifuGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtOtherKokugaiKifuGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtOtherKokugaiKifuGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtOtherKokugaiKifuGaku.Location = New System.Drawing.Point(272, 909)
        Me.txtOtherKokugaiKifuGaku.MaxValue = CType(New Decimal(New Integer() {1215752191, 23, 0, 0}), Decimal)
        Me.txtOtherKokugaiKifuGaku.MinValue = CType(New Decimal(New Integer() {1215752191, 23, 0, -2147483648}), Decimal)
        Me.txtOtherKokugaiKifuGaku.Name = "txtOtherKokugaiKifuGaku"
        Me.txtOtherKokugaiKifuGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.MoveNextCell, GrapeCity.Win.Input.KeyActions.MovePreviousCell})
        Me.txtOtherKokugaiKifuGaku.Size = New System.Drawing.Size(137, 21)
        Me.txtOtherKokugaiKifuGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtOtherKokugaiKifuGaku.TabIndex = 4
        Me.txtOtherKokugaiKifuGaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtOtherKokugaiKifuGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtOtherKokugaiKifuGaku.Value = Nothing
        '
        'pnlShiteiKifukinMeisai
        '
        Me.pnlShiteiKifukinMeisai.BackColor = System.Drawing.SystemColors.Control
        Me.pnlShiteiKifukinMeisai.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlShiteiKifukinMeisai.Controls.Add(Me.JalnorexLine61)
        Me.pnlShiteiKifukinMeisai.Controls.Add(Me.JalnorexLine66)
        Me.pnlShiteiKifukinMeisai.Controls.Add(Me.JalnorexLine65)
        Me.pnlShiteiKifukinMeisai.Controls.Add(Me.JalnorexLine60)
        Me.pnlShiteiKifukinMeisai.Controls.Add(Me.txtOtherKifuTotal)
        Me.pnlShiteiKifukinMeisai.Controls.Add(Me.txtTokuteiKifuTotal)
        Me.pnlShiteiKifukinMeisai.Controls.Add(Me.txtShiteiKifuTotal)
        Me.pnlShiteiKifukinMeisai.Controls.Add(Me.lblShiteiKifuTotal)
        Me.pnlShiteiKifukinMeisai.Controls.Add(Me.lblTokuteiKifuTotal)
        Me.pnlShiteiKifukinMeisai.Controls.Add(Me.lblOtherKifuTotal)
        Me.pnlShiteiKifukinMeisai.Controls.Add(Me.CurrencyLabel3)
        Me.pnlShiteiKifukinMeisai.Controls.Add(Me.dgdKifukinKoekiShintakuShisyutsukinMeisai)
        Me.pnlShiteiKifukinMeisai.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlShiteiKifukinMeisai.Location = New System.Drawing.Point(1, 1175)
        Me.pnlShiteiKifukinMeisai.Name = "pnlShiteiKifukinMeisai"
        Me.pnlShiteiKifukinMeisai.Size = New System.Drawing.Size(819, 514)
        Me.pnlShiteiKifukinMeisai.TabIndex = 16
        '
        'JalnorexLine61
        '
        Me.JalnorexLine61.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal_Line
        Me.JalnorexLine61.Location = New System.Drawing.Point(0, 404)
        Me.JalnorexLine61.Name = "JalnorexLine61"
        Me.JalnorexLine61.Size = New System.Drawing.Size(818, 1)
        Me.JalnorexLine61.TabIndex = 1074
        Me.JalnorexLine61.TabStop = False
        '
        'JalnorexLine66
        '
        Me.JalnorexLine66.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal_Line
        Me.JalnorexLine66.Location = New System.Drawing.Point(0, 475)
        Me.JalnorexLine66.Name = "JalnorexLine66"
        Me.JalnorexLine66.Size = New System.Drawing.Size(818, 1)
        Me.JalnorexLine66.TabIndex = 1073
        Me.JalnorexLine66.TabStop = False
        '
        'JalnorexLine65
        '
        Me.JalnorexLine65.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical_Line
        Me.JalnorexLine65.Location = New System.Drawing.Point(686, 405)
        Me.JalnorexLine65.Name = "JalnorexLine65"
        Me.JalnorexLine65.Size = New System.Drawing.Size(1, 106)
        Me.JalnorexLine65.TabIndex = 1072
        Me.JalnorexLine65.TabStop = False
        '
        'JalnorexLine60
        '
        Me.JalnorexLine60.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal_Line
        Me.JalnorexLine60.Location = New System.Drawing.Point(0, 440)
        Me.JalnorexLine60.Name = "JalnorexLine60"
        Me.JalnorexLine60.Size = New System.Drawing.Size(818, 1)
        Me.JalnorexLine60.TabIndex = 1071
        Me.JalnorexLine60.TabStop = False
        '
        'txtOtherKifuTotal
        '
        Me.txtOtherKifuTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtOtherKifuTotal.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtOtherKifuTotal.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtOtherKifuTotal.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtOtherKifuTotal.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtOtherKifuTotal.DisabledForeColor = System.Drawing.Color.Black
        Me.txtOtherKifuTotal.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtOtherKifuTotal.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtOtherKifuTotal.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!)
        Me.txtOtherKifuTotal.Format = New GrapeCity.Win.Input.NumberFormat("###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtOtherKifuTotal.Location = New System.Drawing.Point(689, 483)
        Me.txtOtherKifuTotal.MaxValue = CType(New Decimal(New Integer() {-727379969, 232, 0, 0}), Decimal)
        Me.txtOtherKifuTotal.MinValue = CType(New Decimal(New Integer() {-727379969, 232, 0, -2147483648}), Decimal)
        Me.txtOtherKifuTotal.Name = "txtOtherKifuTotal"
        Me.txtOtherKifuTotal.ReadOnly = True
        Me.txtOtherKifuTotal.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.MoveNextCell, GrapeCity.Win.Input.KeyActions.MovePreviousCell})
        Me.txtOtherKifuTotal.Size = New System.Drawing.Size(126, 21)
        Me.txtOtherKifuTotal.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtOtherKifuTotal.TabIndex = 1070
        Me.txtOtherKifuTotal.TabStop = False
        Me.txtOtherKifuTotal.Value = Nothing
        '
        'txtTokuteiKifuTotal
        '
        Me.txtTokuteiKifuTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokuteiKifuTotal.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTokuteiKifuTotal.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtTokuteiKifuTotal.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTokuteiKifuTotal.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokuteiKifuTotal.DisabledForeColor = System.Drawing.Color.Black
        Me.txtTokuteiKifuTotal.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtTokuteiKifuTotal.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtTokuteiKifuTotal.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!)
        Me.txtTokuteiKifuTotal.Format = New GrapeCity.Win.Input.NumberFormat("###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtTokuteiKifuTotal.Location = New System.Drawing.Point(689, 448)
        Me.txtTokuteiKifuTotal.MaxValue = CType(New Decimal(New Integer() {-727379969, 232, 0, 0}), Decimal)
        Me.txtTokuteiKifuTotal.MinValue = CType(New Decimal(New Integer() {-727379969, 232, 0, -2147483648}), Decimal)
        Me.txtTokuteiKifuTotal.Name = "txtTokuteiKifuTotal"
        Me.txtTokuteiKifuTotal.ReadOnly = True
        Me.txtTokuteiKifuTotal.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.MoveNextCell, GrapeCity.Win.Input.KeyActions.MovePreviousCell})
        Me.txtTokuteiKifuTotal.Size = New System.Drawing.Size(126, 21)
        Me.txtTokuteiKifuTotal.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtTokuteiKifuTotal.TabIndex = 1069
        Me.txtTokuteiKifuTotal.TabStop = False
        Me.txtTokuteiKifuTotal.Value = Nothing
        '
        'txtShiteiKifuTotal
        '
        Me.txtShiteiKifuTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShiteiKifuTotal.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShiteiKifuTotal.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtShiteiKifuTotal.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShiteiKifuTotal.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShiteiKifuTotal.DisabledForeColor = System.Drawing.Color.Black
        Me.txtShiteiKifuTotal.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtShiteiKifuTotal.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtShiteiKifuTotal.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShiteiKifuTotal.Format = New GrapeCity.Win.Input.NumberFormat("###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtShiteiKifuTotal.Location = New System.Drawing.Point(689, 412)
        Me.txtShiteiKifuTotal.MaxValue = CType(New Decimal(New Integer() {-727379969, 232, 0, 0}), Decimal)
        Me.txtShiteiKifuTotal.MinValue = CType(New Decimal(New Integer() {-727379969, 232, 0, -2147483648}), Decimal)
        Me.txtShiteiKifuTotal.Name = "txtShiteiKifuTotal"
        Me.txtShiteiKifuTotal.ReadOnly = True
        Me.txtShiteiKifuTotal.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.MoveNextCell, GrapeCity.Win.Input.KeyActions.MovePreviousCell})
        Me.txtShiteiKifuTotal.Size = New System.Drawing.Size(126, 21)
        Me.txtShiteiKifuTotal.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtShiteiKifuTotal.TabIndex = 1066
        Me.txtShiteiKifuTotal.TabStop = False
        Me.txtShiteiKifuTotal.Value = Nothing
        '
        'lblShiteiKifuTotal
        '
        appearance6.TextHAlignAsString = "Center"
        appearance6.TextVAlignAsString = "Middle"
        Me.lblShiteiKifuTotal.Appearance = appearance6
        Me.lblShiteiKifuTotal.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShiteiKifuTotal.JustifyPaddingLeft = 5
        Me.lblShiteiKifuTotal.JustifyPaddingRight = 5
        Me.lblShiteiKifuTotal.Location = New System.Drawing.Point(0, 405)
        Me.lblShiteiKifuTotal.Name = "lblShiteiKifuTotal"
        Me.lblShiteiKifuTotal.Size = New System.Drawing.Size(686, 35)
        Me.lblShiteiKifuTotal.TabIndex = 1066
        Me.lblShiteiKifuTotal.Text = "項番41計"
        '
        'lblTokuteiKifuTotal
        '
        appearance7.TextHAlignAsString = "Center"
        appearance7.TextVAlignAsString = "Middle"
        Me.lblTokuteiKifuTotal.Appearance = appearance7
        Me.lblTokuteiKifuTotal.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokuteiKifuTotal.JustifyPaddingLeft = 5
        Me.lblTokuteiKifuTotal.JustifyPaddingRight = 5
        Me.lblTokuteiKifuTotal.Location = New System.Drawing.Point(0, 441)
        Me.lblTokuteiKifuTotal.Name = "lblTokuteiKifuTotal"
        Me.lblTokuteiKifuTotal.Size = New System.Drawing.Size(686, 35)
        Me.lblTokuteiKifuTotal.TabIndex = 1067
        Me.lblTokuteiKifuTotal.Text = "項番42計"
        '
        'lblOtherKifuTotal
        '
        appearance8.TextHAlignAsString = "Center"
        appearance8.TextVAlignAsString = "Middle"
        Me.lblOtherKifuTotal.Appearance = appearance8
        Me.lblOtherKifuTotal.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblOtherKifuTotal.JustifyPaddingLeft = 5
        Me.lblOtherKifuTotal.JustifyPaddingRight = 5
        Me.lblOtherKifuTotal.Location = New System.Drawing.Point(0, 476)
        Me.lblOtherKifuTotal.Name = "lblOtherKifuTotal"
        Me.lblOtherKifuTotal.Size = New System.Drawing.Size(686, 35)
        Me.lblOtherKifuTotal.TabIndex = 1068
        Me.lblOtherKifuTotal.Text = "その他計"
        '
        'CurrencyLabel3
        '
        appearance9.TextHAlignAsString = "Center"
        appearance9.TextVAlignAsString = "Middle"
        Me.CurrencyLabel3.Appearance = appearance9
        Me.CurrencyLabel3.BackColorInternal = System.Drawing.SystemColors.Window
        Me.CurrencyLabel3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CurrencyLabel3.Location = New System.Drawing.Point(776, 48)
        Me.CurrencyLabel3.Name = "CurrencyLabel3"
        Me.CurrencyLabel3.Size = New System.Drawing.Size(18, 15)
        Me.CurrencyLabel3.TabIndex = 856
        Me.CurrencyLabel3.Text = "円"
        '
        'dgdKifukinKoekiShintakuShisyutsukinMeisai
        '
        Me.dgdKifukinKoekiShintakuShisyutsukinMeisai.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgdKifukinKoekiShintakuShisyutsukinMeisai.ColumnHeaders.AllowResize = GrapeCity.Win.ElTabelle.DirectionMode.None
        Me.dgdKifukinKoekiShintakuShisyutsukinMeisai.ColumnHeaders.Highlight = False
        Me.dgdKifukinKoekiShintakuShisyutsukinMeisai.CustomToolTipInfo = SheetToolTipDataCollection1
        Me.dgdKifukinKoekiShintakuShisyutsukinMeisai.Data = CType(resources.GetObject("dgdKifukinKoekiShintakuShisyutsukinMeisai.Data"), GrapeCity.Win.ElTabelle.TemplateData)
        Me.dgdKifukinKoekiShintakuShisyutsukinMeisai.EditType = GrapeCity.Win.ElTabelle.EditType.ComboBox
        Me.dgdKifukinKoekiShintakuShisyutsukinMeisai.ExitOnArrows = True
        Me.dgdKifukinKoekiShintakuShisyutsukinMeisai.HelpKind = Jalnorex.Pap05.Framework.Data.FwkConst.MultiRowSheetHelpKind.List
        Me.dgdKifukinKoekiShintakuShisyutsukinMeisai.HighlightEditText = True
        Me.dgdKifukinKoekiShintakuShisyutsukinMeisai.KeepHighlighted = False
        Me.dgdKifukinKoekiShintakuShisyutsukinMeisai.Location = New System.Drawing.Point(0, 0)
        Me.dgdKifukinKoekiShintakuShisyutsukinMeisai.MaxMRows = 10
        Me.dgdKifukinKoekiShintakuShisyutsukinMeisai.Name = "dgdKifukinKoekiShintakuShisyutsukinMeisai"
        Me.dgdKifukinKoekiShintakuShisyutsukinMeisai.RowFooters.MaxMFooters = 10
        Me.dgdKifukinKoekiShintakuShisyutsukinMeisai.RowHeaders.AllowResize = GrapeCity.Win.ElTabelle.DirectionMode.None
        Me.dgdKifukinKoekiShintakuShisyutsukinMeisai.RowHeaders.Highlight = False
        Me.dgdKifukinKoekiShintakuShisyutsukinMeisai.RowHeaders.MaxMHeaders = 10
        Me.dgdKifukinKoekiShintakuShisyutsukinMeisai.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgdKifukinKoekiShintakuShisyutsukinMeisai.SelectableArea = GrapeCity.Win.ElTabelle.SelectableArea.Cell
        Me.dgdKifukinKoekiShintakuShisyutsukinMeisai.Size = New System.Drawing.Size(817, 405)
        Me.dgdKifukinKoekiShintakuShisyutsukinMeisai.TabIndex = 16
        Me.dgdKifukinKoekiShintakuShisyutsukinMeisai.ToolTipDisplayPositionLowerRate = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'lblKoekiSonkinFusannyuSashihikiTotal2
        '
        appearance12.TextHAlignAsString = "Center"
        appearance12.TextVAlignAsString = "Middle"
        Me.lblKoekiSonkinFusannyuSashihikiTotal2.Appearance = appearance12
        Me.lblKoekiSonkinFusannyuSashihikiTotal2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoekiSonkinFusannyuSashihikiTotal2.JustifyPaddingLeft = 5
        Me.lblKoekiSonkinFusannyuSashihikiTotal2.JustifyPaddingRight = 5
        Me.lblKoekiSonkinFusannyuSashihikiTotal2.Location = New System.Drawing.Point(430, 1113)
        Me.lblKoekiSonkinFusannyuSashihikiTotal2.Name = "lblKoekiSonkinFusannyuSashihikiTotal2"
        Me.lblKoekiSonkinFusannyuSashihikiTotal2.Size = New System.Drawing.Size(230, 29)
        Me.lblKoekiSonkinFusannyuSashihikiTotal2.TabIndex = 1053
        Me.lblKoekiSonkinFusannyuSashihikiTotal2.Text = "(38)+(39)"
        '
        'lblKoekiSonkinFusannyuSashihikiTotal1
        '
        appearance10.TextHAlignAsString = "Center"
        appearance10.TextVAlignAsString = "Bottom"
        Me.lblKoekiSonkinFusannyuSashihikiTotal1.Appearance = appearance10
        Me.lblKoekiSonkinFusannyuSashihikiTotal1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoekiSonkinFusannyuSashihikiTotal1.JustifyPaddingLeft = 5
        Me.lblKoekiSonkinFusannyuSashihikiTotal1.JustifyPaddingRight = 5
        Me.lblKoekiSonkinFusannyuSashihikiTotal1.Location = New System.Drawing.Point(430, 1086)
        Me.lblKoekiSonkinFusannyuSashihikiTotal1.Name = "lblKoekiSonkinFusannyuSashihikiTotal1"
        Me.lblKoekiSonkinFusannyuSashihikiTotal1.Size = New System.Drawing.Size(230, 29)
        Me.lblKoekiSonkinFusannyuSashihikiTotal1.TabIndex = 1052
        Me.lblKoekiSonkinFusannyuSashihikiTotal1.Text = "計"
        '
        'txtKoekiSonkinFusannyuSashihikiTotal
        '
        Me.txtKoekiSonkinFusannyuSashihikiTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKoekiSonkinFusannyuSashihikiTotal.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKoekiSonkinFusannyuSashihikiTotal.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtKoekiSonkinFusannyuSashihikiTotal.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKoekiSonkinFusannyuSashihikiTotal.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKoekiSonkinFusannyuSashihikiTotal.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKoekiSonkinFusannyuSashihikiTotal.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKoekiSonkinFusannyuSashihikiTotal.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtKoekiSonkinFusannyuSashihikiTotal.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKoekiSonkinFusannyuSashihikiTotal.Format = New GrapeCity.Win.Input.NumberFormat("###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKoekiSonkinFusannyuSashihikiTotal.Location = New System.Drawing.Point(681, 1106)
        Me.txtKoekiSonkinFusannyuSashihikiTotal.MaxValue = CType(New Decimal(New Integer() {-727379969, 232, 0, 0}), Decimal)
        Me.txtKoekiSonkinFusannyuSashihikiTotal.MinValue = CType(New Decimal(New Integer() {-727379969, 232, 0, -2147483648}), Decimal)
        Me.txtKoekiSonkinFusannyuSashihikiTotal.Name = "txtKoekiSonkinFusannyuSashihikiTotal"
        Me.txtKoekiSonkinFusannyuSashihikiTotal.ReadOnly = True
        Me.txtKoekiSonkinFusannyuSashihikiTotal.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.MoveNextCell, GrapeCity.Win.Input.KeyActions.MovePreviousCell})
        Me.txtKoekiSonkinFusannyuSashihikiTotal.Size = New System.Drawing.Size(137, 21)
        Me.txtKoekiSonkinFusannyuSashihikiTotal.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtKoekiSonkinFusannyuSashihikiTotal.TabIndex = 39
        Me.txtKoekiSonkinFusannyuSashihikiTotal.TabStop = False
        Me.txtKoekiSonkinFusannyuSashihikiTotal.Value = Nothing
        '
        'lblKoekiSonkinFusannyuKokugaiKifuGaku2
        '
        appearance11.TextHAlignAsString = "Center"
        appearance11.TextVAlignAsString = "Middle"
        Me.lblKoekiSonkinFusannyuKokugaiKifuGaku2.Appearance = appearance11
        Me.lblKoekiSonkinFusannyuKokugaiKifuGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoekiSonkinFusannyuKokugaiKifuGaku2.JustifyPaddingLeft = 5
        Me.lblKoekiSonkinFusannyuKokugaiKifuGaku2.JustifyPaddingRight = 5
        Me.lblKoekiSonkinFusannyuKokugaiKifuGaku2.Location = New System.Drawing.Point(430, 1054)
        Me.lblKoekiSonkinFusannyuKokugaiKifuGaku2.Name = "lblKoekiSonkinFusannyuKokugaiKifuGaku2"
        Me.lblKoekiSonkinFusannyuKokugaiKifuGaku2.Size = New System.Drawing.Size(230, 29)
        Me.lblKoekiSonkinFusannyuKokugaiKifuGaku2.TabIndex = 1050
        Me.lblKoekiSonkinFusannyuKokugaiKifuGaku2.Text = "(36)"
        '
        'txtKoekiSonkinFusannyuKokugaiKifuGaku
        '
        Me.txtKoekiSonkinFusannyuKokugaiKifuGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKoekiSonkinFusannyuKokugaiKifuGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKoekiSonkinFusannyuKokugaiKifuGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtKoekiSonkinFusannyuKokugaiKifuGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKoekiSonkinFusannyuKokugaiKifuGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKoekiSonkinFusannyuKokugaiKifuGaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKoekiSonkinFusannyuKokugaiKifuGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKoekiSonkinFusannyuKokugaiKifuGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)

    End Sub

End Class

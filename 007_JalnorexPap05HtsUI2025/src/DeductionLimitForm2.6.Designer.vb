Partial Class frmHtsC07x02x01
    Inherits frmHtsTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim appearance137 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance144 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        appearance137.TextHAlignAsString = "Center"
        appearance137.TextVAlignAsString = "Middle"
        Me.lblZen3nenKojoGendogakuOverKei.Appearance = appearance137
        Me.lblZen3nenKojoGendogakuOverKei.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZen3nenKojoGendogakuOverKei.Location = New System.Drawing.Point(533, 165)
        Me.lblZen3nenKojoGendogakuOverKei.Name = "lblZen3nenKojoGendogakuOverKei"
        Me.lblZen3nenKojoGendogakuOverKei.Size = New System.Drawing.Size(44, 20)
        Me.lblZen3nenKojoGendogakuOverKei.TabIndex = 2363
        Me.lblZen3nenKojoGendogakuOverKei.Text = "計"
        Me.pnlSub2.Controls.Add(Me.lblToki)
        Me.pnlSub2.Controls.Add(Me.txtTokiKojoGendogakuOverZenkikurikoshigaku)
        Me.pnlSub2.Controls.Add(Me.txtTokiKojoGendogakuOverYokukiKurikoshigaku)
        Me.pnlSub2.Controls.Add(Me.txtTokiShichosonYoyugakuYokukiKurikoshigaku)
        Me.pnlSub2.Controls.Add(Me.txtTokiDofukenYoyugakuYokukiKurikoshigaku)
        Me.pnlSub2.Controls.Add(Me.txtTokiKokuzeiYoyugakuYokukiKurikoshigaku)
        Me.pnlSub2.Controls.Add(Me.txtTokiKojoGendogakuOverTokiMinashigaku)
        Me.pnlSub2.Controls.Add(Me.txtTokiShichosonYoyugakuTokiKasangaku)
        Me.pnlSub2.Controls.Add(Me.txtTokiDofukenYoyugakuTokiKasangaku)
        Me.pnlSub2.Controls.Add(Me.txtTokiKokuzeiYoyugakuTokiKasangaku)
        Me.pnlSub2.Controls.Add(Me.txtTokiShichosonYoyugakuZenkikurikoshigaku)
        Me.pnlSub2.Controls.Add(Me.lblTokiShichoson)
        Me.pnlSub2.Controls.Add(Me.JalnorexLine70)
        Me.pnlSub2.Controls.Add(Me.txtTokiDofukenYoyugakuZenkikurikoshigaku)
        Me.pnlSub2.Controls.Add(Me.JalnorexLine71)
        Me.pnlSub2.Controls.Add(Me.txtTokiKokuzeiYoyugakuZenkikurikoshigaku)
        Me.pnlSub2.Controls.Add(Me.lblTokiDofuken)
        Me.pnlSub2.Controls.Add(Me.lblTokiKokuzei)
        Me.pnlSub2.Controls.Add(Me.lblTotal)
        Me.pnlSub2.Controls.Add(Me.txtTotalYoyugakuZenkikurikoshigaku)
        Me.pnlSub2.Controls.Add(Me.JalnorexLine66)
        Me.pnlSub2.Controls.Add(Me.txtTotalYoyugakuYokukiKurikoshigaku)
        Me.pnlSub2.Controls.Add(Me.txtTotalShichosonYoyugakuYokukiKurikoshigaku)
        Me.pnlSub2.Controls.Add(Me.txtTotalDofukenYoyugakuYokukiKurikoshigaku)
        Me.pnlSub2.Controls.Add(Me.txtTotalKokuzeiYoyugakuYokukiKurikoshigaku)
        Me.pnlSub2.Controls.Add(Me.txtTotalYoyugakuTokiMinashigaku)
        Me.pnlSub2.Controls.Add(Me.txtTotalShichosonYoyugakuTokiKasangaku)
        Me.pnlSub2.Controls.Add(Me.txtTotalDofukenYoyugakuTokiKasangaku)
        Me.pnlSub2.Controls.Add(Me.txtTotalKokuzeiYoyugakuTokiKasangaku)
        Me.pnlSub2.Controls.Add(Me.txtTotalShichosonYoyugakuZenkikurikoshigaku)
        Me.pnlSub2.Controls.Add(Me.lblTotalShichoson)
        Me.pnlSub2.Controls.Add(Me.JalnorexLine67)
        Me.pnlSub2.Controls.Add(Me.txtTotalDofukenYoyugakuZenkikurikoshigaku)
        Me.pnlSub2.Controls.Add(Me.JalnorexLine68)
        Me.pnlSub2.Controls.Add(Me.txtTotalKokuzeiYoyugakuZenkikurikoshigaku)
        Me.pnlSub2.Controls.Add(Me.lblTotalDofuken)
        Me.pnlSub2.Controls.Add(Me.lblTotalKokuzei)
        Me.pnlSub2.Controls.Add(Me.JalnorexLine63)
        Me.pnlSub2.Controls.Add(Me.txtKojoGendogakuOverYokukiKurikoshigaku6)
        Me.pnlSub2.Controls.Add(Me.txtShichosonYoyugakuYokukiKurikoshigaku6)
        Me.pnlSub2.Controls.Add(Me.txtDofukenYoyugakuYokukiKurikoshigaku6)
        Me.pnlSub2.Controls.Add(Me.txtKokuzeiYoyugakuYokukiKurikoshigaku6)
        Me.pnlSub2.Controls.Add(Me.txtKojoGendogakuOverTokiMinashigaku6)
        Me.pnlSub2.Controls.Add(Me.txtShichosonYoyugakuTokiKasangaku6)
        Me.pnlSub2.Controls.Add(Me.txtDofukenYoyugakuTokiKasangaku6)
        Me.pnlSub2.Controls.Add(Me.txtKokuzeiYoyugakuTokiKasangaku6)
        Me.pnlSub2.Controls.Add(Me.txtJigyoNendoTo6)
        Me.pnlSub2.Controls.Add(Me.txtJigyoNendoFrom6)
        Me.pnlSub2.Controls.Add(Me.txtKojoGendogakuOverZenkikurikoshigaku6)
        Me.pnlSub2.Controls.Add(Me.txtShichosonYoyugakuZenkikurikoshigaku6)
        Me.pnlSub2.Controls.Add(Me.lblShichoson6)
        Me.pnlSub2.Controls.Add(Me.JalnorexLine64)
        Me.pnlSub2.Controls.Add(Me.txtDofukenYoyugakuZenkikurikoshigaku6)
        Me.pnlSub2.Controls.Add(Me.JalnorexLine65)
        Me.pnlSub2.Controls.Add(Me.txtKokuzeiYoyugakuZenkikurikoshigaku6)
        Me.pnlSub2.Controls.Add(Me.lblDofuken6)
        Me.pnlSub2.Controls.Add(Me.lblKokuzei6)
        Me.pnlSub2.Controls.Add(Me.JalnorexLine60)
        Me.pnlSub2.Controls.Add(Me.txtKojoGendogakuOverYokukiKurikoshigaku5)
        Me.pnlSub2.Controls.Add(Me.txtShichosonYoyugakuYokukiKurikoshigaku5)
        Me.pnlSub2.Controls.Add(Me.txtDofukenYoyugakuYokukiKurikoshigaku5)
        Me.pnlSub2.Controls.Add(Me.txtKokuzeiYoyugakuYokukiKurikoshigaku5)
        Me.pnlSub2.Controls.Add(Me.txtKojoGendogakuOverTokiMinashigaku5)
        Me.pnlSub2.Controls.Add(Me.txtShichosonYoyugakuTokiKasangaku5)
        Me.pnlSub2.Controls.Add(Me.txtDofukenYoyugakuTokiKasangaku5)
        Me.pnlSub2.Controls.Add(Me.txtKokuzeiYoyugakuTokiKasangaku5)
        Me.pnlSub2.Controls.Add(Me.txtJigyoNendoTo5)
        Me.pnlSub2.Controls.Add(Me.txtJigyoNendoFrom5)
        Me.pnlSub2.Controls.Add(Me.txtKojoGendogakuOverZenkikurikoshigaku5)
        Me.pnlSub2.Controls.Add(Me.txtShichosonYoyugakuZenkikurikoshigaku5)
        Me.pnlSub2.Controls.Add(Me.lblShichoson5)
        Me.pnlSub2.Controls.Add(Me.JalnorexLine61)
        Me.pnlSub2.Controls.Add(Me.txtDofukenYoyugakuZenkikurikoshigaku5)
        Me.pnlSub2.Controls.Add(Me.JalnorexLine62)
        Me.pnlSub2.Controls.Add(Me.txtKokuzeiYoyugakuZenkikurikoshigaku5)
        Me.pnlSub2.Controls.Add(Me.lblDofuken5)
        Me.pnlSub2.Controls.Add(Me.lblKokuzei5)
        Me.pnlSub2.Controls.Add(Me.JalnorexLine57)
        Me.pnlSub2.Controls.Add(Me.txtKojoGendogakuOverYokukiKurikoshigaku4)
        Me.pnlSub2.Controls.Add(Me.txtShichosonYoyugakuYokukiKurikoshigaku4)
        Me.pnlSub2.Controls.Add(Me.txtDofukenYoyugakuYokukiKurikoshigaku4)
        Me.pnlSub2.Controls.Add(Me.txtKokuzeiYoyugakuYokukiKurikoshigaku4)
        Me.pnlSub2.Controls.Add(Me.txtKojoGendogakuOverTokiMinashigaku4)
        Me.pnlSub2.Controls.Add(Me.txtShichosonYoyugakuTokiKasangaku4)
        Me.pnlSub2.Controls.Add(Me.txtDofukenYoyugakuTokiKasangaku4)
        Me.pnlSub2.Controls.Add(Me.txtKokuzeiYoyugakuTokiKasangaku4)
        Me.pnlSub2.Controls.Add(Me.txtJigyoNendoTo4)
        Me.pnlSub2.Controls.Add(Me.txtJigyoNendoFrom4)
        Me.pnlSub2.Controls.Add(Me.txtKojoGendogakuOverZenkikurikoshigaku4)
        Me.pnlSub2.Controls.Add(Me.txtShichosonYoyugakuZenkikurikoshigaku4)
        Me.pnlSub2.Controls.Add(Me.lblShichoson4)
        Me.pnlSub2.Controls.Add(Me.JalnorexLine58)
        Me.pnlSub2.Controls.Add(Me.txtDofukenYoyugakuZenkikurikoshigaku4)
        Me.pnlSub2.Controls.Add(Me.JalnorexLine59)
        Me.pnlSub2.Controls.Add(Me.txtKokuzeiYoyugakuZenkikurikoshigaku4)
        Me.pnlSub2.Controls.Add(Me.lblDofuken4)
        Me.pnlSub2.Controls.Add(Me.lblKokuzei4)
        Me.pnlSub2.Controls.Add(Me.JalnorexLine56)
        Me.pnlSub2.Controls.Add(Me.txtKojoGendogakuOverYokukiKurikoshigaku3)
        Me.pnlSub2.Controls.Add(Me.txtShichosonYoyugakuYokukiKurikoshigaku3)
        Me.pnlSub2.Controls.Add(Me.txtDofukenYoyugakuYokukiKurikoshigaku3)
        Me.pnlSub2.Controls.Add(Me.txtKokuzeiYoyugakuYokukiKurikoshigaku3)
        Me.pnlSub2.Controls.Add(Me.txtKojoGendogakuOverTokiMinashigaku3)
        Me.pnlSub2.Controls.Add(Me.txtShichosonYoyugakuTokiKasangaku3)
        Me.pnlSub2.Controls.Add(Me.txtDofukenYoyugakuTokiKasangaku3)
        Me.pnlSub2.Controls.Add(Me.txtKokuzeiYoyugakuTokiKasangaku3)
        Me.pnlSub2.Controls.Add(Me.txtJigyoNendoTo3)
        Me.pnlSub2.Controls.Add(Me.txtJigyoNendoFrom3)
        Me.pnlSub2.Controls.Add(Me.txtKojoGendogakuOverZenkikurikoshigaku3)
        Me.pnlSub2.Controls.Add(Me.txtShichosonYoyugakuZenkikurikoshigaku3)
        Me.pnlSub2.Controls.Add(Me.lblShichoson3)
        Me.pnlSub2.Controls.Add(Me.JalnorexLine54)
        Me.pnlSub2.Controls.Add(Me.txtDofukenYoyugakuZenkikurikoshigaku3)
        Me.pnlSub2.Controls.Add(Me.JalnorexLine55)
        Me.pnlSub2.Controls.Add(Me.txtKokuzeiYoyugakuZenkikurikoshigaku3)
        Me.pnlSub2.Controls.Add(Me.lblDofuken3)
        Me.pnlSub2.Controls.Add(Me.lblKokuzei3)
        Me.pnlSub2.Controls.Add(Me.JalnorexLine53)
        Me.pnlSub2.Controls.Add(Me.txtKojoGendogakuOverYokukiKurikoshigaku2)
        Me.pnlSub2.Controls.Add(Me.txtShichosonYoyugakuYokukiKurikoshigaku2)
        Me.pnlSub2.Controls.Add(Me.txtDofukenYoyugakuYokukiKurikoshigaku2)
        Me.pnlSub2.Controls.Add(Me.txtKokuzeiYoyugakuYokukiKurikoshigaku2)
        Me.pnlSub2.Controls.Add(Me.txtKojoGendogakuOverTokiMinashigaku2)
        Me.pnlSub2.Controls.Add(Me.txtShichosonYoyugakuTokiKasangaku2)
        Me.pnlSub2.Controls.Add(Me.txtDofukenYoyugakuTokiKasangaku2)
        Me.pnlSub2.Controls.Add(Me.txtKokuzeiYoyugakuTokiKasangaku2)
        Me.pnlSub2.Controls.Add(Me.txtJigyoNendoTo2)
        Me.pnlSub2.Controls.Add(Me.txtJigyoNendoFrom2)
        Me.pnlSub2.Controls.Add(Me.txtKojoGendogakuOverZenkikurikoshigaku2)
        Me.pnlSub2.Controls.Add(Me.txtShichosonYoyugakuZenkikurikoshigaku2)
        Me.pnlSub2.Controls.Add(Me.lblShichoson2)
        Me.pnlSub2.Controls.Add(Me.JalnorexLine46)
        Me.pnlSub2.Controls.Add(Me.txtDofukenYoyugakuZenkikurikoshigaku2)
        Me.pnlSub2.Controls.Add(Me.JalnorexLine52)
        Me.pnlSub2.Controls.Add(Me.txtKokuzeiYoyugakuZenkikurikoshigaku2)
        Me.pnlSub2.Controls.Add(Me.lblDofuken2)
        Me.pnlSub2.Controls.Add(Me.lblKokuzei2)
        Me.pnlSub2.Controls.Add(Me.JalnorexLine43)
        Me.pnlSub2.Controls.Add(Me.lblKojoGendogakuOverTokiMinashigaku2)
        Me.pnlSub2.Controls.Add(Me.txtKojoGendogakuOverTokiMinashigaku1)
        Me.pnlSub2.Controls.Add(Me.txtShichosonYoyugakuTokiKasangaku1)
        Me.pnlSub2.Controls.Add(Me.txtDofukenYoyugakuTokiKasangaku1)
        Me.pnlSub2.Controls.Add(Me.txtKokuzeiYoyugakuTokiKasangaku1)
        Me.pnlSub2.Controls.Add(Me.txtJigyoNendoTo1)
        Me.pnlSub2.Controls.Add(Me.txtJigyoNendoFrom1)
        Me.pnlSub2.Controls.Add(Me.JalnorexLine16)
        Me.pnlSub2.Controls.Add(Me.YenUnitLabel8)
        Me.pnlSub2.Controls.Add(Me.YenUnitLabel7)
        Me.pnlSub2.Controls.Add(Me.YenUnitLabel6)
        Me.pnlSub2.Controls.Add(Me.txtKojoGendogakuOverZenkikurikoshigaku1)
        Me.pnlSub2.Controls.Add(Me.YenUnitLabel5)
        Me.pnlSub2.Controls.Add(Me.JalnorexLine37)
        Me.pnlSub2.Controls.Add(Me.txtShichosonYoyugakuZenkikurikoshigaku1)
        Me.pnlSub2.Controls.Add(Me.lblShichoson1)
        Me.pnlSub2.Controls.Add(Me.JalnorexLine24)
        Me.pnlSub2.Controls.Add(Me.txtDofukenYoyugakuZenkikurikoshigaku1)
        Me.pnlSub2.Controls.Add(Me.JalnorexLine36)
        Me.pnlSub2.Controls.Add(Me.JalnorexLine38)
        Me.pnlSub2.Controls.Add(Me.YenUnitLabel4)
        Me.pnlSub2.Controls.Add(Me.YenUnitLabel3)
        Me.pnlSub2.Controls.Add(Me.JalnorexLine39)
        Me.pnlSub2.Controls.Add(Me.JalnorexLine40)
        Me.pnlSub2.Controls.Add(Me.JalnorexLine41)
        Me.pnlSub2.Controls.Add(Me.JalnorexLine42)
        Me.pnlSub2.Controls.Add(Me.lblKojoGendogakuOverYokukiKurikoshigaku)
        Me.pnlSub2.Controls.Add(Me.lblKojoGendogakuOverTokiMinashigaku1)
        Me.pnlSub2.Controls.Add(Me.lblKojoGendogakuOverZenkikurikoshigaku2)
        Me.pnlSub2.Controls.Add(Me.lblKojoGendogakuOverZenkikurikoshigaku1)
        Me.pnlSub2.Controls.Add(Me.lblYoyugakuYokukiKurikoshigaku)
        Me.pnlSub2.Controls.Add(Me.lblYoyugakuTokiKasangaku)
        Me.pnlSub2.Controls.Add(Me.lblKojoGendoOver)
        Me.pnlSub2.Controls.Add(Me.txtKokuzeiYoyugakuZenkikurikoshigaku1)
        Me.pnlSub2.Controls.Add(Me.JalnorexLine44)
        Me.pnlSub2.Controls.Add(Me.lblDofuken1)
        Me.pnlSub2.Controls.Add(Me.lblYoyugakuZenkikurikoshigaku2)
        Me.pnlSub2.Controls.Add(Me.lblYoyugakuZenkikurikoshigaku1)
        Me.pnlSub2.Controls.Add(Me.lblZen3YearKojoYoyugaku)
        Me.pnlSub2.Controls.Add(Me.JalnorexLine45)
        Me.pnlSub2.Controls.Add(Me.NationalTaxLabel1)
        Me.pnlSub2.Controls.Add(Me.lblKubun)
        Me.pnlSub2.Controls.Add(Me.lblJigyoNendo3)
        Me.pnlSub2.Controls.Add(Me.lblJigyoNendo2)
        Me.pnlSub2.Controls.Add(Me.lblJigyoNendo1)
        Me.pnlSub2.Controls.Add(Me.JalnorexLine47)
        Me.pnlSub2.Controls.Add(Me.JalnorexLine48)
        Me.pnlSub2.Controls.Add(Me.JalnorexLine49)
        Me.pnlSub2.Controls.Add(Me.JalnorexLine50)
        Me.pnlSub2.Controls.Add(Me.JalnorexLine51)
        Me.pnlSub2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlSub2.Location = New System.Drawing.Point(1, 374)
        Me.pnlSub2.Name = "pnlSub2"
        Me.pnlSub2.Size = New System.Drawing.Size(822, 965)
        Me.pnlSub2.TabIndex = 1
        Appearance144.TextVAlignAsString = "Middle"
        Me.lblToki.Appearance = Appearance144
        Me.lblToki.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblToki.JustifyFull = True
        Me.lblToki.JustifyPaddingLeft = 1
        Me.lblToki.Location = New System.Drawing.Point(14, 898)
        Me.lblToki.Name = "lblToki"
        Me.lblToki.Size = New System.Drawing.Size(99, 16)
        Me.lblToki.TabIndex = 1451
        Me.lblToki.Text = "当期分"
        '
        'txtTokiKojoGendogakuOverZenkikurikoshigaku
        '
        Me.txtTokiKojoGendogakuOverZenkikurikoshigaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokiKojoGendogakuOverZenkikurikoshigaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTokiKojoGendogakuOverZenkikurikoshigaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtTokiKojoGendogakuOverZenkikurikoshigaku.ControlEffect = CType(2, GrapeCity.Win.Input.ControlEffect)
        Me.txtTokiKojoGendogakuOverZenkikurikoshigaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTokiKojoGendogakuOverZenkikurikoshigaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokiKojoGendogakuOverZenkikurikoshigaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtTokiKojoGendogakuOverZenkikurikoshigaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtTokiKojoGendogakuOverZenkikurikoshigaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtTokiKojoGendogakuOverZenkikurikoshigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTokiKojoGendogakuOverZenkikurikoshigaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtTokiKojoGendogakuOverZenkikurikoshigaku.Location = New System.Drawing.Point(518, 935)
        Me.txtTokiKojoGendogakuOverZenkikurikoshigaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTokiKojoGendogakuOverZenkikurikoshigaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTokiKojoGendogakuOverZenkikurikoshigaku.Name = "txtTokiKojoGendogakuOverZenkikurikoshigaku"
        Me.txtTokiKojoGendogakuOverZenkikurikoshigaku.ReadOnly = True
        Me.txtTokiKojoGendogakuOverZenkikurikoshigaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtTokiKojoGendogakuOverZenkikurikoshigaku.Size = New System.Drawing.Size(95, 21)
        Me.txtTokiKojoGendogakuOverZenkikurikoshigaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtTokiKojoGendogakuOverZenkikurikoshigaku.TabIndex = 101
        Me.txtTokiKojoGendogakuOverZenkikurikoshigaku.TabStop = False
        Me.txtTokiKojoGendogakuOverZenkikurikoshigaku.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtTokiKojoGendogakuOverZenkikurikoshigaku.Value = Nothing
        '
        'txtTokiKojoGendogakuOverYokukiKurikoshigaku
        '
        Me.txtTokiKojoGendogakuOverYokukiKurikoshigaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokiKojoGendogakuOverYokukiKurikoshigaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTokiKojoGendogakuOverYokukiKurikoshigaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtTokiKojoGendogakuOverYokukiKurikoshigaku.ControlEffect = CType(2, GrapeCity.Win.Input.ControlEffect)
        Me.txtTokiKojoGendogakuOverYokukiKurikoshigaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTokiKojoGendogakuOverYokukiKurikoshigaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokiKojoGendogakuOverYokukiKurikoshigaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtTokiKojoGendogakuOverYokukiKurikoshigaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtTokiKojoGendogakuOverYokukiKurikoshigaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtTokiKojoGendogakuOverYokukiKurikoshigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTokiKojoGendogakuOverYokukiKurikoshigaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtTokiKojoGendogakuOverYokukiKurikoshigaku.Location = New System.Drawing.Point(722, 935)
        Me.txtTokiKojoGendogakuOverYokukiKurikoshigaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTokiKojoGendogakuOverYokukiKurikoshigaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTokiKojoGendogakuOverYokukiKurikoshigaku.Name = "txtTokiKojoGendogakuOverYokukiKurikoshigaku"
        Me.txtTokiKojoGendogakuOverYokukiKurikoshigaku.ReadOnly = True
        Me.txtTokiKojoGendogakuOverYokukiKurikoshigaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtTokiKojoGendogakuOverYokukiKurikoshigaku.Size = New System.Drawing.Size(95, 21)
        Me.txtTokiKojoGendogakuOverYokukiKurikoshigaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtTokiKojoGendogakuOverYokukiKurikoshigaku.TabIndex = 103
        Me.txtTokiKojoGendogakuOverYokukiKurikoshigaku.TabStop = False
        Me.txtTokiKojoGendogakuOverYokukiKurikoshigaku.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtTokiKojoGendogakuOverYokukiKurikoshigaku.Value = Nothing
        '
        'txtTokiShichosonYoyugakuYokukiKurikoshigaku
        '
        Me.txtTokiShichosonYoyugakuYokukiKurikoshigaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokiShichosonYoyugakuYokukiKurikoshigaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTokiShichosonYoyugakuYokukiKurikoshigaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtTokiShichosonYoyugakuYokukiKurikoshigaku.ControlEffect = CType(2, GrapeCity.Win.Input.ControlEffect)
        Me.txtTokiShichosonYoyugakuYokukiKurikoshigaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTokiShichosonYoyugakuYokukiKurikoshigaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokiShichosonYoyugakuYokukiKurikoshigaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtTokiShichosonYoyugakuYokukiKurikoshigaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtTokiShichosonYoyugakuYokukiKurikoshigaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtTokiShichosonYoyugakuYokukiKurikoshigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTokiShichosonYoyugakuYokukiKurikoshigaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtTokiShichosonYoyugakuYokukiKurikoshigaku.Location = New System.Drawing.Point(415, 935)
        Me.txtTokiShichosonYoyugakuYokukiKurikoshigaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTokiShichosonYoyugakuYokukiKurikoshigaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTokiShichosonYoyugakuYokukiKurikoshigaku.Name = "txtTokiShichosonYoyugakuYokukiKurikoshigaku"
        Me.txtTokiShichosonYoyugakuYokukiKurikoshigaku.ReadOnly = True
        Me.txtTokiShichosonYoyugakuYokukiKurikoshigaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtTokiShichosonYoyugakuYokukiKurikoshigaku.Size = New System.Drawing.Size(95, 21)
        Me.txtTokiShichosonYoyugakuYokukiKurikoshigaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtTokiShichosonYoyugakuYokukiKurikoshigaku.TabIndex = 100
        Me.txtTokiShichosonYoyugakuYokukiKurikoshigaku.TabStop = False
        Me.txtTokiShichosonYoyugakuYokukiKurikoshigaku.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtTokiShichosonYoyugakuYokukiKurikoshigaku.Value = Nothing
        '
        'txtTokiDofukenYoyugakuYokukiKurikoshigaku
        '
        Me.txtTokiDofukenYoyugakuYokukiKurikoshigaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokiDofukenYoyugakuYokukiKurikoshigaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTokiDofukenYoyugakuYokukiKurikoshigaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtTokiDofukenYoyugakuYokukiKurikoshigaku.ControlEffect = CType(2, GrapeCity.Win.Input.ControlEffect)
        Me.txtTokiDofukenYoyugakuYokukiKurikoshigaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTokiDofukenYoyugakuYokukiKurikoshigaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokiDofukenYoyugakuYokukiKurikoshigaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtTokiDofukenYoyugakuYokukiKurikoshigaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtTokiDofukenYoyugakuYokukiKurikoshigaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtTokiDofukenYoyugakuYokukiKurikoshigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTokiDofukenYoyugakuYokukiKurikoshigaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtTokiDofukenYoyugakuYokukiKurikoshigaku.Location = New System.Drawing.Point(415, 897)
        Me.txtTokiDofukenYoyugakuYokukiKurikoshigaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTokiDofukenYoyugakuYokukiKurikoshigaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTokiDofukenYoyugakuYokukiKurikoshigaku.Name = "txtTokiDofukenYoyugakuYokukiKurikoshigaku"
        Me.txtTokiDofukenYoyugakuYokukiKurikoshigaku.ReadOnly = True
        Me.txtTokiDofukenYoyugakuYokukiKurikoshigaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtTokiDofukenYoyugakuYokukiKurikoshigaku.Size = New System.Drawing.Size(95, 21)
        Me.txtTokiDofukenYoyugakuYokukiKurikoshigaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtTokiDofukenYoyugakuYokukiKurikoshigaku.TabIndex = 97
        Me.txtTokiDofukenYoyugakuYokukiKurikoshigaku.TabStop = False
        Me.txtTokiDofukenYoyugakuYokukiKurikoshigaku.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtTokiDofukenYoyugakuYokukiKurikoshigaku.Value = Nothing
        '
        'txtTokiKokuzeiYoyugakuYokukiKurikoshigaku
        '
        Me.txtTokiKokuzeiYoyugakuYokukiKurikoshigaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokiKokuzeiYoyugakuYokukiKurikoshigaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTokiKokuzeiYoyugakuYokukiKurikoshigaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtTokiKokuzeiYoyugakuYokukiKurikoshigaku.ControlEffect = CType(2, GrapeCity.Win.Input.ControlEffect)
        Me.txtTokiKokuzeiYoyugakuYokukiKurikoshigaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTokiKokuzeiYoyugakuYokukiKurikoshigaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokiKokuzeiYoyugakuYokukiKurikoshigaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtTokiKokuzeiYoyugakuYokukiKurikoshigaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtTokiKokuzeiYoyugakuYokukiKurikoshigaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtTokiKokuzeiYoyugakuYokukiKurikoshigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTokiKokuzeiYoyugakuYokukiKurikoshigaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtTokiKokuzeiYoyugakuYokukiKurikoshigaku.Location = New System.Drawing.Point(415, 860)
        Me.txtTokiKokuzeiYoyugakuYokukiKurikoshigaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTokiKokuzeiYoyugakuYokukiKurikoshigaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTokiKokuzeiYoyugakuYokukiKurikoshigaku.Name = "txtTokiKokuzeiYoyugakuYokukiKurikoshigaku"
        Me.txtTokiKokuzeiYoyugakuYokukiKurikoshigaku.ReadOnly = True
        Me.txtTokiKokuzeiYoyugakuYokukiKurikoshigaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtTokiKokuzeiYoyugakuYokukiKurikoshigaku.Size = New System.Drawing.Size(95, 21)
        Me.txtTokiKokuzeiYoyugakuYokukiKurikoshigaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtTokiKokuzeiYoyugakuYokukiKurikoshigaku.TabIndex = 94
        Me.txtTokiKokuzeiYoyugakuYokukiKurikoshigaku.TabStop = False
        Me.txtTokiKokuzeiYoyugakuYokukiKurikoshigaku.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtTokiKokuzeiYoyugakuYokukiKurikoshigaku.Value = Nothing
        '
        'txtTokiKojoGendogakuOverTokiMinashigaku
        '
        Me.txtTokiKojoGendogakuOverTokiMinashigaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokiKojoGendogakuOverTokiMinashigaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTokiKojoGendogakuOverTokiMinashigaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtTokiKojoGendogakuOverTokiMinashigaku.ControlEffect = CType(2, GrapeCity.Win.Input.ControlEffect)
        Me.txtTokiKojoGendogakuOverTokiMinashigaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTokiKojoGendogakuOverTokiMinashigaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokiKojoGendogakuOverTokiMinashigaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtTokiKojoGendogakuOverTokiMinashigaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtTokiKojoGendogakuOverTokiMinashigaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtTokiKojoGendogakuOverTokiMinashigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTokiKojoGendogakuOverTokiMinashigaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtTokiKojoGendogakuOverTokiMinashigaku.Location = New System.Drawing.Point(620, 935)
        Me.txtTokiKojoGendogakuOverTokiMinashigaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTokiKojoGendogakuOverTokiMinashigaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTokiKojoGendogakuOverTokiMinashigaku.Name = "txtTokiKojoGendogakuOverTokiMinashigaku"
        Me.txtTokiKojoGendogakuOverTokiMinashigaku.ReadOnly = True
        Me.txtTokiKojoGendogakuOverTokiMinashigaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtTokiKojoGendogakuOverTokiMinashigaku.Size = New System.Drawing.Size(95, 21)
        Me.txtTokiKojoGendogakuOverTokiMinashigaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtTokiKojoGendogakuOverTokiMinashigaku.TabIndex = 102
        Me.txtTokiKojoGendogakuOverTokiMinashigaku.TabStop = False
        Me.txtTokiKojoGendogakuOverTokiMinashigaku.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtTokiKojoGendogakuOverTokiMinashigaku.Value = Nothing
        '
        'txtTokiShichosonYoyugakuTokiKasangaku
        '
        Me.txtTokiShichosonYoyugakuTokiKasangaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
    End Sub

End Class

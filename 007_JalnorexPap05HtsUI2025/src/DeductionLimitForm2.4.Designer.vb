Partial Public Class frmHtsC07x02x01
    Inherits frmHtsTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.lblKojoYoyuGakuKokuzei2.Text = "①－⑥"
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblKojoYoyuGakuDofukenZei2.Appearance = Appearance1
        Me.lblKojoYoyuGakuDofukenZei2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKojoYoyuGakuDofukenZei2.JustifyFull = True
        Me.lblKojoYoyuGakuDofukenZei2.Location = New System.Drawing.Point(463, 85)
        Me.lblKojoYoyuGakuDofukenZei2.Name = "lblKojoYoyuGakuDofukenZei2"
        Me.lblKojoYoyuGakuDofukenZei2.Size = New System.Drawing.Size(170, 16)
        Me.lblKojoYoyuGakuDofukenZei2.TabIndex = 2236
        Me.lblKojoYoyuGakuDofukenZei2.Text = "(①＋②＋③－⑥)"
        Me.lblKojoYoyuGakuDofukenZeiNo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKojoYoyuGakuDofukenZeiNo.IsEllipse = True
        Me.lblKojoYoyuGakuDofukenZeiNo.Location = New System.Drawing.Point(661, 80)
        Me.lblKojoYoyuGakuDofukenZeiNo.Name = "lblKojoYoyuGakuDofukenZeiNo"
        Me.lblKojoYoyuGakuDofukenZeiNo.Size = New System.Drawing.Size(20, 20)
        Me.lblKojoYoyuGakuDofukenZeiNo.TabIndex = 2235
        Me.lblKojoYoyuGakuDofukenZeiNo.TabStop = False
        Me.lblKojoYoyuGakuDofukenZeiNo.Text = "8"
        Me.lblKojoYoyuGakuDofukenZeiNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblKojoYoyuGakuDofukenZei1.Appearance = Appearance2
        Me.lblKojoYoyuGakuDofukenZei1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKojoYoyuGakuDofukenZei1.JustifyFull = True
        Me.lblKojoYoyuGakuDofukenZei1.Location = New System.Drawing.Point(451, 65)
        Me.lblKojoYoyuGakuDofukenZei1.Name = "lblKojoYoyuGakuDofukenZei1"
        Me.lblKojoYoyuGakuDofukenZei1.Size = New System.Drawing.Size(194, 20)
        Me.lblKojoYoyuGakuDofukenZei1.TabIndex = 2234
        Me.lblKojoYoyuGakuDofukenZei1.Text = "道府県民税の控除余裕額"
        Me.lblKojoYoyuGakuKokuzeiNo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKojoYoyuGakuKokuzeiNo.IsEllipse = True
        Me.lblKojoYoyuGakuKokuzeiNo.Location = New System.Drawing.Point(662, 22)
        Me.lblKojoYoyuGakuKokuzeiNo.Name = "lblKojoYoyuGakuKokuzeiNo"
        Me.lblKojoYoyuGakuKokuzeiNo.Size = New System.Drawing.Size(20, 20)
        Me.lblKojoYoyuGakuKokuzeiNo.TabIndex = 2230
        Me.lblKojoYoyuGakuKokuzeiNo.TabStop = False
        Me.lblKojoYoyuGakuKokuzeiNo.Text = "7"
        Me.lblKojoYoyuGakuKokuzeiNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.JalnorexLine7.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine7.Location = New System.Drawing.Point(444, 0)
        Me.JalnorexLine7.Name = "JalnorexLine7"
        Me.JalnorexLine7.Size = New System.Drawing.Size(1, 241)
        Me.JalnorexLine7.TabIndex = 2229
        Me.JalnorexLine7.TabStop = False
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblKojoYoyuGakuKokuzei1.Appearance = Appearance3
        Me.lblKojoYoyuGakuKokuzei1.JustifyFull = True
        Me.lblKojoYoyuGakuKokuzei1.Location = New System.Drawing.Point(451, 22)
        Me.lblKojoYoyuGakuKokuzei1.Name = "lblKojoYoyuGakuKokuzei1"
        Me.lblKojoYoyuGakuKokuzei1.Size = New System.Drawing.Size(130, 20)
        Me.lblKojoYoyuGakuKokuzei1.TabIndex = 2228
        Me.lblKojoYoyuGakuKokuzei1.Text = "国税の控除余裕額"
        Appearance4.TextHAlignAsString = "Center"
        Appearance4.TextVAlignAsString = "Middle"
        Me.lblKojoYoyuGaku.Appearance = Appearance4
        Me.lblKojoYoyuGaku.Location = New System.Drawing.Point(415, 1)
        Me.lblKojoYoyuGaku.Name = "lblKojoYoyuGaku"
        Me.lblKojoYoyuGaku.Size = New System.Drawing.Size(26, 230)
        Me.lblKojoYoyuGaku.TabIndex = 2226
        Me.lblKojoYoyuGaku.Text = "当期分の控除余裕額"
        Me.txtKojoGendogakuKei.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKojoGendogakuKei.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKojoGendogakuKei.ClearAction = GrapeCity.Win.Input.ClearAction.SetNull
        Me.txtKojoGendogakuKei.ControlEffect = GrapeCity.Win.Input.ControlEffect.UnderLine
        Me.txtKojoGendogakuKei.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKojoGendogakuKei.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKojoGendogakuKei.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKojoGendogakuKei.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKojoGendogakuKei.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKojoGendogakuKei.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKojoGendogakuKei.Location = New System.Drawing.Point(268, 205)
        Me.txtKojoGendogakuKei.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKojoGendogakuKei.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKojoGendogakuKei.Name = "txtKojoGendogakuKei"
        Me.txtKojoGendogakuKei.ReadOnly = True
        Me.txtKojoGendogakuKei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKojoGendogakuKei.Size = New System.Drawing.Size(140, 20)
        Me.txtKojoGendogakuKei.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKojoGendogakuKei.TabIndex = 4
        Me.txtKojoGendogakuKei.TabStop = False
        Me.txtKojoGendogakuKei.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtKojoGendogakuKei.Value = Nothing
        Me.JalnorexLine6.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine6.Location = New System.Drawing.Point(0, 240)
        Me.JalnorexLine6.Name = "JalnorexLine6"
        Me.JalnorexLine6.Size = New System.Drawing.Size(822, 1)
        Me.JalnorexLine6.TabIndex = 2222
        Me.JalnorexLine6.TabStop = False
        Appearance5.TextVAlignAsString = "Middle"
        Me.lblKojoGendogakuKei2.Appearance = Appearance5
        Me.lblKojoGendogakuKei2.Location = New System.Drawing.Point(94, 205)
        Me.lblKojoGendogakuKei2.Name = "lblKojoGendogakuKei2"
        Me.lblKojoGendogakuKei2.Size = New System.Drawing.Size(116, 20)
        Me.lblKojoGendogakuKei2.TabIndex = 2215
        Me.lblKojoGendogakuKei2.Text = "①＋②＋③＋④"
        Me.lblKojoGendogakuKeiNo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKojoGendogakuKeiNo.IsEllipse = True
        Me.lblKojoGendogakuKeiNo.Location = New System.Drawing.Point(233, 205)
        Me.lblKojoGendogakuKeiNo.Name = "lblKojoGendogakuKeiNo"
        Me.lblKojoGendogakuKeiNo.Size = New System.Drawing.Size(20, 20)
        Me.lblKojoGendogakuKeiNo.TabIndex = 2214
        Me.lblKojoGendogakuKeiNo.TabStop = False
        Me.lblKojoGendogakuKeiNo.Text = "5"
        Me.lblKojoGendogakuKeiNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Appearance6.TextVAlignAsString = "Middle"
        Me.lblKojoGendogakuKei1.Appearance = Appearance6
        Me.lblKojoGendogakuKei1.Location = New System.Drawing.Point(63, 205)
        Me.lblKojoGendogakuKei1.Name = "lblKojoGendogakuKei1"
        Me.lblKojoGendogakuKei1.Size = New System.Drawing.Size(20, 20)
        Me.lblKojoGendogakuKei1.TabIndex = 2213
        Me.lblKojoGendogakuKei1.Text = "計"
        Me.JalnorexLine5.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine5.Location = New System.Drawing.Point(33, 186)
        Me.JalnorexLine5.Name = "JalnorexLine5"
        Me.JalnorexLine5.Size = New System.Drawing.Size(379, 1)
        Me.JalnorexLine5.TabIndex = 2212
        Me.JalnorexLine5.TabStop = False
        Me.lblKojoGendogakuShichosonZeiNo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKojoGendogakuShichosonZeiNo.IsEllipse = True
        Me.lblKojoGendogakuShichosonZeiNo.Location = New System.Drawing.Point(233, 157)
        Me.lblKojoGendogakuShichosonZeiNo.Name = "lblKojoGendogakuShichosonZeiNo"
        Me.lblKojoGendogakuShichosonZeiNo.Size = New System.Drawing.Size(20, 20)
        Me.lblKojoGendogakuShichosonZeiNo.TabIndex = 2211
        Me.lblKojoGendogakuShichosonZeiNo.TabStop = False
        Me.lblKojoGendogakuShichosonZeiNo.Text = "4"
        Me.lblKojoGendogakuShichosonZeiNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Appearance7.TextVAlignAsString = "Middle"
        Me.lblKojoGendogakuShichosonZei.Appearance = Appearance7
        Me.lblKojoGendogakuShichosonZei.JustifyFull = True
        Me.lblKojoGendogakuShichosonZei.Location = New System.Drawing.Point(40, 157)
        Me.lblKojoGendogakuShichosonZei.Name = "lblKojoGendogakuShichosonZei"
        Me.lblKojoGendogakuShichosonZei.Size = New System.Drawing.Size(180, 20)
        Me.lblKojoGendogakuShichosonZei.TabIndex = 2209
        Me.lblKojoGendogakuShichosonZei.Text = "市町村民税の控除限度額"
        Me.JalnorexLine4.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine4.Location = New System.Drawing.Point(33, 146)
        Me.JalnorexLine4.Name = "JalnorexLine4"
        Me.JalnorexLine4.Size = New System.Drawing.Size(379, 1)
        Me.JalnorexLine4.TabIndex = 2208
        Me.JalnorexLine4.TabStop = False
        Me.lblKojoGendogakuDofukenZeiNo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKojoGendogakuDofukenZeiNo.IsEllipse = True
        Me.lblKojoGendogakuDofukenZeiNo.Location = New System.Drawing.Point(233, 117)
        Me.lblKojoGendogakuDofukenZeiNo.Name = "lblKojoGendogakuDofukenZeiNo"
        Me.lblKojoGendogakuDofukenZeiNo.Size = New System.Drawing.Size(20, 20)
        Me.lblKojoGendogakuDofukenZeiNo.TabIndex = 2207
        Me.lblKojoGendogakuDofukenZeiNo.TabStop = False
        Me.lblKojoGendogakuDofukenZeiNo.Text = "3"
        Me.lblKojoGendogakuDofukenZeiNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Appearance8.TextVAlignAsString = "Middle"
        Me.lblKojoGendogakuDofukenZei.Appearance = Appearance8
        Me.lblKojoGendogakuDofukenZei.JustifyFull = True
        Me.lblKojoGendogakuDofukenZei.Location = New System.Drawing.Point(40, 117)
        Me.lblKojoGendogakuDofukenZei.Name = "lblKojoGendogakuDofukenZei"
        Me.lblKojoGendogakuDofukenZei.Size = New System.Drawing.Size(180, 20)
        Me.lblKojoGendogakuDofukenZei.TabIndex = 2205
        Me.lblKojoGendogakuDofukenZei.Text = "道府県民税の控除限度額"
        Me.JalnorexLine3.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine3.Location = New System.Drawing.Point(33, 106)
        Me.JalnorexLine3.Name = "JalnorexLine3"
        Me.JalnorexLine3.Size = New System.Drawing.Size(379, 1)
        Me.JalnorexLine3.TabIndex = 2204
        Me.JalnorexLine3.TabStop = False
        Me.lblKojoGendogakuChihoHojinzeiNo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKojoGendogakuChihoHojinzeiNo.IsEllipse = True
        Me.lblKojoGendogakuChihoHojinzeiNo.Location = New System.Drawing.Point(233, 77)
        Me.lblKojoGendogakuChihoHojinzeiNo.Name = "lblKojoGendogakuChihoHojinzeiNo"
        Me.lblKojoGendogakuChihoHojinzeiNo.Size = New System.Drawing.Size(20, 20)
        Me.lblKojoGendogakuChihoHojinzeiNo.TabIndex = 2203
        Me.lblKojoGendogakuChihoHojinzeiNo.TabStop = False
        Me.lblKojoGendogakuChihoHojinzeiNo.Text = "2"
        Me.lblKojoGendogakuChihoHojinzeiNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Appearance9.TextVAlignAsString = "Middle"
        Me.lblKojoGendogakuChihoHojinzei.Appearance = Appearance9
        Me.lblKojoGendogakuChihoHojinzei.JustifyFull = True
        Me.lblKojoGendogakuChihoHojinzei.Location = New System.Drawing.Point(40, 77)
        Me.lblKojoGendogakuChihoHojinzei.Name = "lblKojoGendogakuChihoHojinzei"
        Me.lblKojoGendogakuChihoHojinzei.Size = New System.Drawing.Size(180, 20)
        Me.lblKojoGendogakuChihoHojinzei.TabIndex = 2199
        Me.lblKojoGendogakuChihoHojinzei.Text = "地方法人税の控除限度額"
        Me.lblKojoGendogakuHojinzeiNo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKojoGendogakuHojinzeiNo.IsEllipse = True
        Me.lblKojoGendogakuHojinzeiNo.Location = New System.Drawing.Point(233, 26)
        Me.lblKojoGendogakuHojinzeiNo.Name = "lblKojoGendogakuHojinzeiNo"
        Me.lblKojoGendogakuHojinzeiNo.Size = New System.Drawing.Size(20, 20)
        Me.lblKojoGendogakuHojinzeiNo.TabIndex = 2198
        Me.lblKojoGendogakuHojinzeiNo.TabStop = False
        Me.lblKojoGendogakuHojinzeiNo.Text = "1"
        Me.lblKojoGendogakuHojinzeiNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Appearance12.TextHAlignAsString = "Center"
        Appearance12.TextVAlignAsString = "Middle"
        Me.lblKojoGendogaku.Appearance = Appearance12
        Me.lblKojoGendogaku.Location = New System.Drawing.Point(4, 1)
        Me.lblKojoGendogaku.Name = "lblKojoGendogaku"
        Me.lblKojoGendogaku.Size = New System.Drawing.Size(26, 230)
        Me.lblKojoGendogaku.TabIndex = 2012
        Me.lblKojoGendogaku.Text = "当期分の控除限度額"
        Me.JalnorexLine35.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine35.Location = New System.Drawing.Point(33, 0)
        Me.JalnorexLine35.Name = "JalnorexLine35"
        Me.JalnorexLine35.Size = New System.Drawing.Size(1, 241)
        Me.JalnorexLine35.TabIndex = 1023
        Me.JalnorexLine35.TabStop = False
        Me.JalnorexLine29.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine29.Location = New System.Drawing.Point(262, 0)
        Me.JalnorexLine29.Name = "JalnorexLine29"
        Me.JalnorexLine29.Size = New System.Drawing.Size(1, 294)
        Me.JalnorexLine29.TabIndex = 1017
        Me.JalnorexLine29.TabStop = False
        Me.JalnorexLine32.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine32.Location = New System.Drawing.Point(689, 0)
        Me.JalnorexLine32.Name = "JalnorexLine32"
        Me.JalnorexLine32.Size = New System.Drawing.Size(1, 294)
        Me.JalnorexLine32.TabIndex = 1018
        Me.JalnorexLine32.TabStop = False
        Me.JalnorexLine30.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine30.Location = New System.Drawing.Point(411, 0)
        Me.JalnorexLine30.Name = "JalnorexLine30"
        Me.JalnorexLine30.Size = New System.Drawing.Size(1, 294)
        Me.JalnorexLine30.TabIndex = 1021
        Me.JalnorexLine30.TabStop = False
        Me.JalnorexLine10.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine10.Location = New System.Drawing.Point(33, 66)
        Me.JalnorexLine10.Name = "JalnorexLine10"
        Me.JalnorexLine10.Size = New System.Drawing.Size(379, 1)
        Me.JalnorexLine10.TabIndex = 1025
        Me.JalnorexLine10.TabStop = False
        Me.txtKojoYoyuGakuKokuzei.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKojoYoyuGakuKokuzei.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKojoYoyuGakuKokuzei.ClearAction = GrapeCity.Win.Input.ClearAction.SetNull
        Me.txtKojoYoyuGakuKokuzei.ControlEffect = GrapeCity.Win.Input.ControlEffect.UnderLine
        Me.txtKojoYoyuGakuKokuzei.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKojoYoyuGakuKokuzei.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKojoYoyuGakuKokuzei.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKojoYoyuGakuKokuzei.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKojoYoyuGakuKokuzei.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKojoYoyuGakuKokuzei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKojoYoyuGakuKokuzei.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKojoYoyuGakuKokuzei.Location = New System.Drawing.Point(694, 22)
        Me.txtKojoYoyuGakuKokuzei.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKojoYoyuGakuKokuzei.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKojoYoyuGakuKokuzei.Name = "txtKojoYoyuGakuKokuzei"
        Me.txtKojoYoyuGakuKokuzei.ReadOnly = True
        Me.txtKojoYoyuGakuKokuzei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKojoYoyuGakuKokuzei.Size = New System.Drawing.Size(124, 20)
        Me.txtKojoYoyuGakuKokuzei.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKojoYoyuGakuKokuzei.TabIndex = 6
        Me.txtKojoYoyuGakuKokuzei.TabStop = False
        Me.txtKojoYoyuGakuKokuzei.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtKojoYoyuGakuKokuzei.Value = Nothing
        Appearance17.TextVAlignAsString = "Middle"
        Me.lblKojoGendogakuHojinzei.Appearance = Appearance17
        Me.lblKojoGendogakuHojinzei.JustifyFull = True
        Me.lblKojoGendogakuHojinzei.Location = New System.Drawing.Point(40, 26)
        Me.lblKojoGendogakuHojinzei.Name = "lblKojoGendogakuHojinzei"
        Me.lblKojoGendogakuHojinzei.Size = New System.Drawing.Size(180, 20)
        Me.lblKojoGendogakuHojinzei.TabIndex = 1
        Me.lblKojoGendogakuHojinzei.Text = "法人税の控除限度額"
        Appearance18.TextHAlignAsString = "Center"
        Appearance18.TextVAlignAsString = "Middle"
        Me.lblYen1.Appearance = Appearance18
        Me.lblYen1.Location = New System.Drawing.Point(389, 1)
        Me.lblYen1.Name = "lblYen1"
        Me.lblYen1.Size = New System.Drawing.Size(20, 20)
        Me.lblYen1.TabIndex = 2041
        Me.lblYen1.Text = "円"
        Appearance19.TextHAlignAsString = "Center"
        Appearance19.TextVAlignAsString = "Middle"
        Me.lblYen2.Appearance = Appearance19
        Me.lblYen2.Location = New System.Drawing.Point(800, 1)
        Me.lblYen2.Name = "lblYen2"
        Me.lblYen2.Size = New System.Drawing.Size(20, 20)
        Me.lblYen2.TabIndex = 2227
        Me.lblYen2.Text = "円"
        Appearance20.TextHAlignAsString = "Center"
        Appearance20.TextVAlignAsString = "Middle"
        Me.lblSubTitle1.Appearance = Appearance20
        Me.lblSubTitle1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSubTitle1.JustifyFull = True
        Me.lblSubTitle1.Location = New System.Drawing.Point(142, 14)
        Me.lblSubTitle1.Name = "lblSubTitle1"
        Me.lblSubTitle1.Size = New System.Drawing.Size(540, 20)
        Me.lblSubTitle1.TabIndex = 2171
        Me.lblSubTitle1.Text = "当期分の控除余裕額又は控除限度額を超える外国税額の計算"
        Me.JalnorexLine9.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine9.LineWidth = 2
        Me.JalnorexLine9.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine9.Name = "JalnorexLine9"
        Me.JalnorexLine9.Size = New System.Drawing.Size(824, 2)
        Me.JalnorexLine9.TabIndex = 71
        Me.JalnorexLine9.TabStop = False
        Me.pnlSub3.Controls.Add(Me.JalnorexLabel2)
        Me.pnlSub3.Controls.Add(Me.JalnorexLabel1)
        Me.pnlSub3.Controls.Add(Me.lblZen3nenKojoGendogakuOverShichosonZei)
        Me.pnlSub3.Controls.Add(Me.lblZen3nenKojoGendogakuOverDofukenZei)
        Me.pnlSub3.Controls.Add(Me.lblZen3nenKojoGendogakuOverKokuzei)
        Me.pnlSub3.Controls.Add(Me.lblZen3nenKojoYoyuGakuShichosonZei)
        Me.pnlSub3.Controls.Add(Me.lblZen3nenKojoYoyuGakuDofukenZei)
        Me.pnlSub3.Controls.Add(Me.lblZen3nenKojoYoyuGakuKokuzei)
        Me.pnlSub3.Controls.Add(Me.txtZen3nenKojoGendogakuOverKei)
        Me.pnlSub3.Controls.Add(Me.lblZen3nenKojoGendogakuOverShichosonZeiNo)
        Me.pnlSub3.Controls.Add(Me.lblZen3nenKojoGendogakuOverKokuzeiNo)
        Me.pnlSub3.Controls.Add(Me.lblZen3nenKojoGendogakuOverDofukenZeiNo)
        Me.pnlSub3.Controls.Add(Me.lblZen3nenKojoGendogakuOverKeiNo)
        Me.pnlSub3.Controls.Add(Me.JalnorexLine27)
        Me.pnlSub3.Controls.Add(Me.JalnorexLine26)
        Me.pnlSub3.Controls.Add(Me.JalnorexLine25)
        Me.pnlSub3.Controls.Add(Me.txtZen3nenKojoGendogakuOverShichosonZei)
        Me.pnlSub3.Controls.Add(Me.txtZen3nenKojoGendogakuOverDofukenZei)
        Me.pnlSub3.Controls.Add(Me.JalnorexLine21)
        Me.pnlSub3.Controls.Add(Me.JalnorexLine22)
        Me.pnlSub3.Controls.Add(Me.JalnorexLine23)
        Me.pnlSub3.Controls.Add(Me.txtZen3nenKojoGendogakuOverKokuzei)
        Me.pnlSub3.Controls.Add(Me.lblZen3nenKojoGendogakuOverKokuzei4)
        Me.pnlSub3.Controls.Add(Me.lblZen3nenKojoGendogakuOverKokuzei3)
        Me.pnlSub3.Controls.Add(Me.lblZen3nenKojoGendogakuOverKokuzei2)
        Me.pnlSub3.Controls.Add(Me.lblZen3nenKojoGendogaku1)
        Me.pnlSub3.Controls.Add(Me.txtZen3nenKojoYoyuGakuShichosonZei)
        Me.pnlSub3.Controls.Add(Me.txtZen3nenKojoYoyuGakuDofukenZei)
        Me.pnlSub3.Controls.Add(Me.JalnorexLine18)
        Me.pnlSub3.Controls.Add(Me.JalnorexLine20)
        Me.pnlSub3.Controls.Add(Me.JalnorexLine19)
        Me.pnlSub3.Controls.Add(Me.txtZen3nenKojoYoyuGakuKokuzei)
        Me.pnlSub3.Controls.Add(Me.lblZen3nenKojoYoyuGakuShichosonZeiNo)
        Me.pnlSub3.Controls.Add(Me.lblZen3nenKojoYoyuGakuDofukenZeiNo)
        Me.pnlSub3.Controls.Add(Me.lblZen3nenKojoYoyuGaku4)
        Me.pnlSub3.Controls.Add(Me.lblZen3nenKojoYoyuGaku3)
        Me.pnlSub3.Controls.Add(Me.lblZen3nenKojoYoyuGaku2)
        Me.pnlSub3.Controls.Add(Me.lblZen3nenKojoYoyuGaku1)
        Me.pnlSub3.Controls.Add(Me.JalnorexLine17)
        Me.pnlSub3.Controls.Add(Me.lblZen3nenKojoYoyuGakuKokuzeiNo)
        Me.pnlSub3.Controls.Add(Me.JalnorexLine28)
        Me.pnlSub3.Controls.Add(Me.JalnorexLine31)
        Me.pnlSub3.Controls.Add(Me.JalnorexLine33)
        Me.pnlSub3.Controls.Add(Me.lblZen3nenKojoGendogakuOverKei)
        Me.pnlSub3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlSub3.Location = New System.Drawing.Point(1, 1338)
        Me.pnlSub3.Name = "pnlSub3"
        Me.pnlSub3.Size = New System.Drawing.Size(822, 200)
        Me.pnlSub3.TabIndex = 2
        Appearance21.TextHAlignAsString = "Center"
        Appearance21.TextVAlignAsString = "Middle"
        Me.JalnorexLabel2.Appearance = Appearance21
        Me.JalnorexLabel2.AutoSize = True
        Me.JalnorexLabel2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLabel2.Location = New System.Drawing.Point(392, 3)
        Me.JalnorexLabel2.Name = "JalnorexLabel2"
        Me.JalnorexLabel2.Size = New System.Drawing.Size(17, 14)
        Me.JalnorexLabel2.TabIndex = 2385
        Me.JalnorexLabel2.Text = "円"
        Appearance22.TextHAlignAsString = "Center"
        Appearance22.TextVAlignAsString = "Middle"
        Me.JalnorexLabel1.Appearance = Appearance22
        Me.JalnorexLabel1.AutoSize = True
        Me.JalnorexLabel1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLabel1.Location = New System.Drawing.Point(803, 3)
        Me.JalnorexLabel1.Name = "JalnorexLabel1"
        Me.JalnorexLabel1.Size = New System.Drawing.Size(17, 14)
        Me.JalnorexLabel1.TabIndex = 2384
        Me.JalnorexLabel1.Text = "円"
        Appearance23.TextVAlignAsString = "Middle"
        Me.lblZen3nenKojoGendogakuOverShichosonZei.Appearance = Appearance23
        Me.lblZen3nenKojoGendogakuOverShichosonZei.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZen3nenKojoGendogakuOverShichosonZei.JustifyFull = True
        Me.lblZen3nenKojoGendogakuOverShichosonZei.Location = New System.Drawing.Point(517, 115)
        Me.lblZen3nenKojoGendogakuOverShichosonZei.Name = "lblZen3nenKojoGendogakuOverShichosonZei"
        Me.lblZen3nenKojoGendogakuOverShichosonZei.Size = New System.Drawing.Size(74, 16)
        Me.lblZen3nenKojoGendogakuOverShichosonZei.TabIndex = 2383
        Me.lblZen3nenKojoGendogakuOverShichosonZei.Text = "市町村民税"
        Appearance24.TextVAlignAsString = "Middle"
        Me.lblZen3nenKojoGendogakuOverDofukenZei.Appearance = Appearance24
        Me.lblZen3nenKojoGendogakuOverDofukenZei.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZen3nenKojoGendogakuOverDofukenZei.JustifyFull = True
        Me.lblZen3nenKojoGendogakuOverDofukenZei.Location = New System.Drawing.Point(517, 65)
        Me.lblZen3nenKojoGendogakuOverDofukenZei.Name = "lblZen3nenKojoGendogakuOverDofukenZei"
        Me.lblZen3nenKojoGendogakuOverDofukenZei.Size = New System.Drawing.Size(74, 16)
        Me.lblZen3nenKojoGendogakuOverDofukenZei.TabIndex = 2382
        Me.lblZen3nenKojoGendogakuOverDofukenZei.Text = "道府県民税"
        Appearance25.TextVAlignAsString = "Middle"
        Me.lblZen3nenKojoGendogakuOverKokuzei.Appearance = Appearance25
        Me.lblZen3nenKojoGendogakuOverKokuzei.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZen3nenKojoGendogakuOverKokuzei.JustifyFull = True
        Me.lblZen3nenKojoGendogakuOverKokuzei.Location = New System.Drawing.Point(517, 17)
        Me.lblZen3nenKojoGendogakuOverKokuzei.Name = "lblZen3nenKojoGendogakuOverKokuzei"
        Me.lblZen3nenKojoGendogakuOverKokuzei.Size = New System.Drawing.Size(74, 16)
        Me.lblZen3nenKojoGendogakuOverKokuzei.TabIndex = 2381
        Me.lblZen3nenKojoGendogakuOverKokuzei.Text = "国税"
        Appearance26.TextVAlignAsString = "Middle"
        Me.lblZen3nenKojoYoyuGakuShichosonZei.Appearance = Appearance26
        Me.lblZen3nenKojoYoyuGakuShichosonZei.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZen3nenKojoYoyuGakuShichosonZei.JustifyFull = True
        Me.lblZen3nenKojoYoyuGakuShichosonZei.Location = New System.Drawing.Point(126, 155)
        Me.lblZen3nenKojoYoyuGakuShichosonZei.Name = "lblZen3nenKojoYoyuGakuShichosonZei"
        Me.lblZen3nenKojoYoyuGakuShichosonZei.Size = New System.Drawing.Size(74, 16)
        Me.lblZen3nenKojoYoyuGakuShichosonZei.TabIndex = 2380
        Me.lblZen3nenKojoYoyuGakuShichosonZei.Text = "市町村民税"
        Appearance27.TextVAlignAsString = "Middle"
        Me.lblZen3nenKojoYoyuGakuDofukenZei.Appearance = Appearance27
        Me.lblZen3nenKojoYoyuGakuDofukenZei.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZen3nenKojoYoyuGakuDofukenZei.JustifyFull = True
        Me.lblZen3nenKojoYoyuGakuDofukenZei.Location = New System.Drawing.Point(126, 90)
        Me.lblZen3nenKojoYoyuGakuDofukenZei.Name = "lblZen3nenKojoYoyuGakuDofukenZei"
        Me.lblZen3nenKojoYoyuGakuDofukenZei.Size = New System.Drawing.Size(74, 16)
        Me.lblZen3nenKojoYoyuGakuDofukenZei.TabIndex = 2379
        Me.lblZen3nenKojoYoyuGakuDofukenZei.Text = "道府県民税"
        Appearance28.TextVAlignAsString = "Middle"
        Me.lblZen3nenKojoYoyuGakuKokuzei.Appearance = Appearance28
        Me.lblZen3nenKojoYoyuGakuKokuzei.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZen3nenKojoYoyuGakuKokuzei.JustifyFull = True
        Me.lblZen3nenKojoYoyuGakuKokuzei.Location = New System.Drawing.Point(126, 28)
        Me.lblZen3nenKojoYoyuGakuKokuzei.Name = "lblZen3nenKojoYoyuGakuKokuzei"
        Me.lblZen3nenKojoYoyuGakuKokuzei.Size = New System.Drawing.Size(74, 16)
        Me.lblZen3nenKojoYoyuGakuKokuzei.TabIndex = 2378
        Me.lblZen3nenKojoYoyuGakuKokuzei.Text = "国税"
        Me.txtZen3nenKojoGendogakuOverKei.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtZen3nenKojoGendogakuOverKei.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtZen3nenKojoGendogakuOverKei.ClearAction = GrapeCity.Win.Input.ClearAction.SetNull
        Me.txtZen3nenKojoGendogakuOverKei.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtZen3nenKojoGendogakuOverKei.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtZen3nenKojoGendogakuOverKei.DisabledForeColor = System.Drawing.Color.Black
        Me.txtZen3nenKojoGendogakuOverKei.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtZen3nenKojoGendogakuOverKei.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtZen3nenKojoGendogakuOverKei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZen3nenKojoGendogakuOverKei.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtZen3nenKojoGendogakuOverKei.Location = New System.Drawing.Point(670, 165)
    End Sub

End Class

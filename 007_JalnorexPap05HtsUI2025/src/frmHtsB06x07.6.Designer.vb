Partial Public Class frmHtsB06x07
	Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase

	'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
	'Windows フォーム デザイナを使用して変更できます。  
	'コード エディタを使って変更しないでください。
	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponentPart7()
		Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
		Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
		Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
		Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
		Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
		Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
		Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
		Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
		Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
		Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
		Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
		Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
		Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
		Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
		Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
		Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
		Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
		Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
		Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
		Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
		Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
		'
		'txtKijunShotokuKingakuBunbo
		'
		Me.txtKijunShotokuKingakuBunbo.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
		Me.txtKijunShotokuKingakuBunbo.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "-", "", "", "")
		Me.txtKijunShotokuKingakuBunbo.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
		Me.txtKijunShotokuKingakuBunbo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txtKijunShotokuKingakuBunbo.Format = New GrapeCity.Win.Input.NumberFormat("##", "", "", "-", "", "", "")
		Me.txtKijunShotokuKingakuBunbo.Location = New System.Drawing.Point(570, 430)
		Me.txtKijunShotokuKingakuBunbo.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
		Me.txtKijunShotokuKingakuBunbo.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
		Me.txtKijunShotokuKingakuBunbo.Name = "txtKijunShotokuKingakuBunbo"
		Me.txtKijunShotokuKingakuBunbo.ReadOnly = True
		Me.txtKijunShotokuKingakuBunbo.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Forward, GrapeCity.Win.Input.KeyActions.Backward})
		Me.txtKijunShotokuKingakuBunbo.Size = New System.Drawing.Size(23, 18)
		Me.txtKijunShotokuKingakuBunbo.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
		Me.txtKijunShotokuKingakuBunbo.TabIndex = 14
		Me.txtKijunShotokuKingakuBunbo.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
		Me.txtKijunShotokuKingakuBunbo.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
		Me.txtKijunShotokuKingakuBunbo.Value = Nothing
		'
		'txtKijunShotokuKingakuBunshi
		'
		Me.txtKijunShotokuKingakuBunshi.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
		Me.txtKijunShotokuKingakuBunshi.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
		Me.txtKijunShotokuKingakuBunshi.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
		Me.txtKijunShotokuKingakuBunshi.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "-", "", "", "")
		Me.txtKijunShotokuKingakuBunshi.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
		Me.txtKijunShotokuKingakuBunshi.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txtKijunShotokuKingakuBunshi.Format = New GrapeCity.Win.Input.NumberFormat("##", "", "", "-", "", "", "")
		Me.txtKijunShotokuKingakuBunshi.Location = New System.Drawing.Point(570, 405)
		Me.txtKijunShotokuKingakuBunshi.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
		Me.txtKijunShotokuKingakuBunshi.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
		Me.txtKijunShotokuKingakuBunshi.Name = "txtKijunShotokuKingakuBunshi"
		Me.txtKijunShotokuKingakuBunshi.ReadOnly = True
		Me.txtKijunShotokuKingakuBunshi.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Forward, GrapeCity.Win.Input.KeyActions.Backward})
		Me.txtKijunShotokuKingakuBunshi.Size = New System.Drawing.Size(23, 18)
		Me.txtKijunShotokuKingakuBunshi.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
		Me.txtKijunShotokuKingakuBunshi.TabIndex = 13
		Me.txtKijunShotokuKingakuBunshi.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
		Me.txtKijunShotokuKingakuBunshi.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
		Me.txtKijunShotokuKingakuBunshi.Value = Nothing
		'
		'lblKijunShotokuKingaku5
		'
		Appearance1.TextVAlignAsString = "Middle"
		Me.lblKijunShotokuKingaku5.Appearance = Appearance1
		Me.lblKijunShotokuKingaku5.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
		Me.lblKijunShotokuKingaku5.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lblKijunShotokuKingaku5.JustifyFull = True
		Me.lblKijunShotokuKingaku5.JustifyPaddingLeft = 1
		Me.lblKijunShotokuKingaku5.JustifyPaddingRight = 1
		Me.lblKijunShotokuKingaku5.Location = New System.Drawing.Point(475, 454)
		Me.lblKijunShotokuKingaku5.Name = "lblKijunShotokuKingaku5"
		Me.lblKijunShotokuKingaku5.Size = New System.Drawing.Size(150, 13)
		Me.lblKijunShotokuKingaku5.TabIndex = 2343
		Me.lblKijunShotokuKingaku5.Text = "（マイナスの場合は0）"
		'
		'lblKijunShotokuKingaku4
		'
		Appearance5.TextVAlignAsString = "Middle"
		Me.lblKijunShotokuKingaku4.Appearance = Appearance5
		Me.lblKijunShotokuKingaku4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
		Me.lblKijunShotokuKingaku4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lblKijunShotokuKingaku4.JustifyFull = True
		Me.lblKijunShotokuKingaku4.JustifyPaddingLeft = 1
		Me.lblKijunShotokuKingaku4.JustifyPaddingRight = 1
		Me.lblKijunShotokuKingaku4.Location = New System.Drawing.Point(476, 418)
		Me.lblKijunShotokuKingaku4.Name = "lblKijunShotokuKingaku4"
		Me.lblKijunShotokuKingaku4.Size = New System.Drawing.Size(85, 16)
		Me.lblKijunShotokuKingaku4.TabIndex = 2340
		Me.lblKijunShotokuKingaku4.Text = "「44の①」)×"
		'
		'lblKijunShotokuKingaku3
		'
		Appearance29.TextVAlignAsString = "Middle"
		Me.lblKijunShotokuKingaku3.Appearance = Appearance29
		Me.lblKijunShotokuKingaku3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
		Me.lblKijunShotokuKingaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lblKijunShotokuKingaku3.JustifyFull = True
		Me.lblKijunShotokuKingaku3.JustifyPaddingLeft = 1
		Me.lblKijunShotokuKingaku3.JustifyPaddingRight = 1
		Me.lblKijunShotokuKingaku3.Location = New System.Drawing.Point(453, 387)
		Me.lblKijunShotokuKingaku3.Name = "lblKijunShotokuKingaku3"
		Me.lblKijunShotokuKingaku3.Size = New System.Drawing.Size(195, 16)
		Me.lblKijunShotokuKingaku3.TabIndex = 2339
		Me.lblKijunShotokuKingaku3.Text = "「38の①」-「40の①」-「42の①」-"
		'
		'lblKeizokuKoyoZokaRate4
		'
		Appearance6.TextHAlignAsString = "Center"
		Appearance6.TextVAlignAsString = "Middle"
		Me.lblKeizokuKoyoZokaRate4.Appearance = Appearance6
		Me.lblKeizokuKoyoZokaRate4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
		Me.lblKeizokuKoyoZokaRate4.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lblKeizokuKoyoZokaRate4.JustifyFull = True
		Me.lblKeizokuKoyoZokaRate4.JustifyPaddingLeft = 1
		Me.lblKeizokuKoyoZokaRate4.JustifyPaddingRight = 1
		Me.lblKeizokuKoyoZokaRate4.Location = New System.Drawing.Point(25, 282)
		Me.lblKeizokuKoyoZokaRate4.Name = "lblKeizokuKoyoZokaRate4"
		Me.lblKeizokuKoyoZokaRate4.Size = New System.Drawing.Size(233, 13)
		Me.lblKeizokuKoyoZokaRate4.TabIndex = 2338
		Me.lblKeizokuKoyoZokaRate4.Text = "(((3)-(4))<0又は(3)=(4)=0の場合は0)"
		'
		'lblKeizokuKoyoZokaRate2
		'
		Appearance7.TextHAlignAsString = "Center"
		Appearance7.TextVAlignAsString = "Middle"
		Me.lblKeizokuKoyoZokaRate2.Appearance = Appearance7
		Me.lblKeizokuKoyoZokaRate2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
		Me.lblKeizokuKoyoZokaRate2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lblKeizokuKoyoZokaRate2.JustifyPaddingLeft = 1
		Me.lblKeizokuKoyoZokaRate2.JustifyPaddingRight = 1
		Me.lblKeizokuKoyoZokaRate2.Location = New System.Drawing.Point(107, 241)
		Me.lblKeizokuKoyoZokaRate2.Name = "lblKeizokuKoyoZokaRate2"
		Me.lblKeizokuKoyoZokaRate2.Size = New System.Drawing.Size(66, 14)
		Me.lblKeizokuKoyoZokaRate2.TabIndex = 2336
		Me.lblKeizokuKoyoZokaRate2.Text = "(3)-(4)"
		'
		'lblKeizokuKoyoTekiyoYoken25
		'
		Appearance8.TextHAlignAsString = "Center"
		Appearance8.TextVAlignAsString = "Middle"
		Me.lblKeizokuKoyoTekiyoYoken25.Appearance = Appearance8
		Me.lblKeizokuKoyoTekiyoYoken25.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
		Me.lblKeizokuKoyoTekiyoYoken25.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lblKeizokuKoyoTekiyoYoken25.JustifyFull = True
		Me.lblKeizokuKoyoTekiyoYoken25.JustifyPaddingLeft = 1
		Me.lblKeizokuKoyoTekiyoYoken25.JustifyPaddingRight = 1
		Me.lblKeizokuKoyoTekiyoYoken25.Location = New System.Drawing.Point(82, 387)
		Me.lblKeizokuKoyoTekiyoYoken25.Name = "lblKeizokuKoyoTekiyoYoken25"
		Me.lblKeizokuKoyoTekiyoYoken25.Size = New System.Drawing.Size(152, 16)
		Me.lblKeizokuKoyoTekiyoYoken25.TabIndex = 2335
		Me.lblKeizokuKoyoTekiyoYoken25.Text = "((5)≧0.01)又は((3)=(4)=0)"
		'
		'lblKeizokuKoyoTekiyoYoken23
		'
		Appearance9.TextHAlignAsString = "Center"
		Appearance9.TextVAlignAsString = "Middle"
		Me.lblKeizokuKoyoTekiyoYoken23.Appearance = Appearance9
		Me.lblKeizokuKoyoTekiyoYoken23.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
		Me.lblKeizokuKoyoTekiyoYoken23.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lblKeizokuKoyoTekiyoYoken23.JustifyFull = True
		Me.lblKeizokuKoyoTekiyoYoken23.JustifyPaddingLeft = 1
		Me.lblKeizokuKoyoTekiyoYoken23.JustifyPaddingRight = 1
		Me.lblKeizokuKoyoTekiyoYoken23.Location = New System.Drawing.Point(61, 351)
		Me.lblKeizokuKoyoTekiyoYoken23.Name = "lblKeizokuKoyoTekiyoYoken23"
		Me.lblKeizokuKoyoTekiyoYoken23.Size = New System.Drawing.Size(194, 16)
		Me.lblKeizokuKoyoTekiyoYoken23.TabIndex = 2334
		Me.lblKeizokuKoyoTekiyoYoken23.Text = "(15)>0のとき又は設立事業年度若し"
		'
		'lblKeizokuKoyoTekiyoYoken22
		'
		Appearance10.TextHAlignAsString = "Center"
		Appearance10.TextVAlignAsString = "Middle"
		Me.lblKeizokuKoyoTekiyoYoken22.Appearance = Appearance10
		Me.lblKeizokuKoyoTekiyoYoken22.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
		Me.lblKeizokuKoyoTekiyoYoken22.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lblKeizokuKoyoTekiyoYoken22.JustifyFull = True
		Me.lblKeizokuKoyoTekiyoYoken22.JustifyPaddingLeft = 1
		Me.lblKeizokuKoyoTekiyoYoken22.JustifyPaddingRight = 1
		Me.lblKeizokuKoyoTekiyoYoken22.Location = New System.Drawing.Point(61, 334)
		Me.lblKeizokuKoyoTekiyoYoken22.Name = "lblKeizokuKoyoTekiyoYoken22"
		Me.lblKeizokuKoyoTekiyoYoken22.Size = New System.Drawing.Size(194, 16)
		Me.lblKeizokuKoyoTekiyoYoken22.TabIndex = 2333
		Me.lblKeizokuKoyoTekiyoYoken22.Text = "又は(2)>2,000人の場合において、"
		'
		'lblKeizokuKoyoTekiyoYoken32
		'
		Appearance11.TextHAlignAsString = "Center"
		Appearance11.TextVAlignAsString = "Middle"
		Me.lblKeizokuKoyoTekiyoYoken32.Appearance = Appearance11
		Me.lblKeizokuKoyoTekiyoYoken32.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
		Me.lblKeizokuKoyoTekiyoYoken32.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lblKeizokuKoyoTekiyoYoken32.JustifyFull = True
		Me.lblKeizokuKoyoTekiyoYoken32.JustifyPaddingLeft = 1
		Me.lblKeizokuKoyoTekiyoYoken32.JustifyPaddingRight = 1
		Me.lblKeizokuKoyoTekiyoYoken32.Location = New System.Drawing.Point(83, 441)
		Me.lblKeizokuKoyoTekiyoYoken32.Name = "lblKeizokuKoyoTekiyoYoken32"
		Me.lblKeizokuKoyoTekiyoYoken32.Size = New System.Drawing.Size(150, 16)
		Me.lblKeizokuKoyoTekiyoYoken32.TabIndex = 2332
		Me.lblKeizokuKoyoTekiyoYoken32.Text = "((3)＞(4))又は((3)＝(4)＝０)"
		'
		'lblKeizokuKoyoTekiyoYoken31
		'
		Appearance12.TextHAlignAsString = "Center"
		Appearance12.TextVAlignAsString = "Middle"
		Me.lblKeizokuKoyoTekiyoYoken31.Appearance = Appearance12
		Me.lblKeizokuKoyoTekiyoYoken31.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
		Me.lblKeizokuKoyoTekiyoYoken31.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lblKeizokuKoyoTekiyoYoken31.JustifyFull = True
		Me.lblKeizokuKoyoTekiyoYoken31.JustifyPaddingLeft = 1
		Me.lblKeizokuKoyoTekiyoYoken31.JustifyPaddingRight = 1
		Me.lblKeizokuKoyoTekiyoYoken31.Location = New System.Drawing.Point(61, 425)
		Me.lblKeizokuKoyoTekiyoYoken31.Name = "lblKeizokuKoyoTekiyoYoken31"
		Me.lblKeizokuKoyoTekiyoYoken31.Size = New System.Drawing.Size(194, 16)
		Me.lblKeizokuKoyoTekiyoYoken31.TabIndex = 2331
		Me.lblKeizokuKoyoTekiyoYoken31.Text = "同上以外の場合"
		'
		'lblKeizokuKoyoTekiyoYoken21
		'
		Appearance13.TextHAlignAsString = "Center"
		Appearance13.TextVAlignAsString = "Middle"
		Me.lblKeizokuKoyoTekiyoYoken21.Appearance = Appearance13
		Me.lblKeizokuKoyoTekiyoYoken21.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
		Me.lblKeizokuKoyoTekiyoYoken21.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lblKeizokuKoyoTekiyoYoken21.JustifyFull = True
		Me.lblKeizokuKoyoTekiyoYoken21.JustifyPaddingLeft = 1
		Me.lblKeizokuKoyoTekiyoYoken21.JustifyPaddingRight = 1
		Me.lblKeizokuKoyoTekiyoYoken21.Location = New System.Drawing.Point(61, 317)
		Me.lblKeizokuKoyoTekiyoYoken21.Name = "lblKeizokuKoyoTekiyoYoken21"
		Me.lblKeizokuKoyoTekiyoYoken21.Size = New System.Drawing.Size(194, 16)
		Me.lblKeizokuKoyoTekiyoYoken21.TabIndex = 2330
		Me.lblKeizokuKoyoTekiyoYoken21.Text = "(1)≧10億円かつ(2)≧1,000人の場合"
		'
		'lblKeizokuKoyoZokaRate1
		'
		Appearance14.TextHAlignAsString = "Center"
		Appearance14.TextVAlignAsString = "Middle"
		Me.lblKeizokuKoyoZokaRate1.Appearance = Appearance14
		Me.lblKeizokuKoyoZokaRate1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
		Me.lblKeizokuKoyoZokaRate1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
		Me.lblKeizokuKoyoZokaRate1.JustifyFull = True
		Me.lblKeizokuKoyoZokaRate1.JustifyPaddingLeft = 1
		Me.lblKeizokuKoyoZokaRate1.JustifyPaddingRight = 1
		Me.lblKeizokuKoyoZokaRate1.Location = New System.Drawing.Point(25, 220)
		Me.lblKeizokuKoyoZokaRate1.Name = "lblKeizokuKoyoZokaRate1"
		Me.lblKeizokuKoyoZokaRate1.Size = New System.Drawing.Size(233, 20)
		Me.lblKeizokuKoyoZokaRate1.TabIndex = 2329
		Me.lblKeizokuKoyoZokaRate1.Text = "継続雇用者給与等支給増加割合"
		'
		'lblKeizokuKoyoTekiyoYoken3No
		'
		Appearance15.TextHAlignAsString = "Center"
		Appearance15.TextVAlignAsString = "Middle"
		Me.lblKeizokuKoyoTekiyoYoken3No.Appearance = Appearance15
		Me.lblKeizokuKoyoTekiyoYoken3No.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lblKeizokuKoyoTekiyoYoken3No.Location = New System.Drawing.Point(262, 429)
		Me.lblKeizokuKoyoTekiyoYoken3No.Name = "lblKeizokuKoyoTekiyoYoken3No"
		Me.lblKeizokuKoyoTekiyoYoken3No.Size = New System.Drawing.Size(20, 24)
		Me.lblKeizokuKoyoTekiyoYoken3No.TabIndex = 2328
		Me.lblKeizokuKoyoTekiyoYoken3No.Text = "7"
		'
		'lblKeizokuKoyoTekiyoYoken2No
		'
		Appearance16.TextHAlignAsString = "Center"
		Appearance16.TextVAlignAsString = "Middle"
		Me.lblKeizokuKoyoTekiyoYoken2No.Appearance = Appearance16
		Me.lblKeizokuKoyoTekiyoYoken2No.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lblKeizokuKoyoTekiyoYoken2No.Location = New System.Drawing.Point(262, 333)
		Me.lblKeizokuKoyoTekiyoYoken2No.Name = "lblKeizokuKoyoTekiyoYoken2No"
		Me.lblKeizokuKoyoTekiyoYoken2No.Size = New System.Drawing.Size(20, 48)
		Me.lblKeizokuKoyoTekiyoYoken2No.TabIndex = 2327
		Me.lblKeizokuKoyoTekiyoYoken2No.Text = "6"
		'
		'lblKeizokuKoyoZokaRateNo
		'
		Appearance17.TextHAlignAsString = "Center"
		Appearance17.TextVAlignAsString = "Middle"
		Me.lblKeizokuKoyoZokaRateNo.Appearance = Appearance17
		Me.lblKeizokuKoyoZokaRateNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lblKeizokuKoyoZokaRateNo.Location = New System.Drawing.Point(262, 222)
		Me.lblKeizokuKoyoZokaRateNo.Name = "lblKeizokuKoyoZokaRateNo"
		Me.lblKeizokuKoyoZokaRateNo.Size = New System.Drawing.Size(20, 73)
		Me.lblKeizokuKoyoZokaRateNo.TabIndex = 2326
		Me.lblKeizokuKoyoZokaRateNo.Text = "5"
		'
		'lblKimatsujugyoinSuNo
		'
		Appearance18.TextHAlignAsString = "Center"
		Appearance18.TextVAlignAsString = "Middle"
		Me.lblKimatsujugyoinSuNo.Appearance = Appearance18
		Me.lblKimatsujugyoinSuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lblKimatsujugyoinSuNo.Location = New System.Drawing.Point(262, 60)
		Me.lblKimatsujugyoinSuNo.Name = "lblKimatsujugyoinSuNo"
		Me.lblKimatsujugyoinSuNo.Size = New System.Drawing.Size(20, 24)
		Me.lblKimatsujugyoinSuNo.TabIndex = 2325
		Me.lblKimatsujugyoinSuNo.Text = "2"
		'
		'lblKimatsujugyoinSu
		'
		Appearance19.TextHAlignAsString = "Center"
		Appearance19.TextVAlignAsString = "Middle"
		Me.lblKimatsujugyoinSu.Appearance = Appearance19
		Me.lblKimatsujugyoinSu.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
		Me.lblKimatsujugyoinSu.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
		Me.lblKimatsujugyoinSu.JustifyFull = True
		Me.lblKimatsujugyoinSu.JustifyPaddingLeft = 1
		Me.lblKimatsujugyoinSu.JustifyPaddingRight = 1
		Me.lblKimatsujugyoinSu.Location = New System.Drawing.Point(25, 62)
		Me.lblKimatsujugyoinSu.Name = "lblKimatsujugyoinSu"
		Me.lblKimatsujugyoinSu.Size = New System.Drawing.Size(233, 20)
		Me.lblKimatsujugyoinSu.TabIndex = 2323
		Me.lblKimatsujugyoinSu.Text = "期末現在の常時使用する従業員の数"
		'
		'lblKimatsuShihonkinGaku
		'
		Appearance20.TextHAlignAsString = "Center"
		Appearance20.TextVAlignAsString = "Middle"
		Me.lblKimatsuShihonkinGaku.Appearance = Appearance20
		Me.lblKimatsuShihonkinGaku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
		Me.lblKimatsuShihonkinGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
		Me.lblKimatsuShihonkinGaku.JustifyFull = True
		Me.lblKimatsuShihonkinGaku.JustifyPaddingLeft = 1
		Me.lblKimatsuShihonkinGaku.JustifyPaddingRight = 1
		Me.lblKimatsuShihonkinGaku.Location = New System.Drawing.Point(25, 14)
		Me.lblKimatsuShihonkinGaku.Name = "lblKimatsuShihonkinGaku"
		Me.lblKimatsuShihonkinGaku.Size = New System.Drawing.Size(233, 20)
		Me.lblKimatsuShihonkinGaku.TabIndex = 2322
		Me.lblKimatsuShihonkinGaku.Text = "期末現在の資本金の額又は出資金の額"
		'
		'JalnorexLine51
		'
		Me.JalnorexLine51.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
		Me.JalnorexLine51.Location = New System.Drawing.Point(56, 411)
		Me.JalnorexLine51.Name = "JalnorexLine51"
		Me.JalnorexLine51.Size = New System.Drawing.Size(372, 1)
		Me.JalnorexLine51.TabIndex = 2321
		Me.JalnorexLine51.TabStop = False
		'
		'JalnorexLine50
		'
		Me.JalnorexLine50.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
		Me.JalnorexLine50.Location = New System.Drawing.Point(20, 305)
		Me.JalnorexLine50.Name = "JalnorexLine50"
		Me.JalnorexLine50.Size = New System.Drawing.Size(408, 1)
		Me.JalnorexLine50.TabIndex = 2320
		Me.JalnorexLine50.TabStop = False
		'
		'JalnorexLine49
		'
		Me.JalnorexLine49.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
		Me.JalnorexLine49.Location = New System.Drawing.Point(20, 211)
		Me.JalnorexLine49.Name = "JalnorexLine49"
		Me.JalnorexLine49.Size = New System.Drawing.Size(408, 1)
		Me.JalnorexLine49.TabIndex = 2319
		Me.JalnorexLine49.TabStop = False
		'
		'lblKijunShotokuKingakuYen
		'
		Me.lblKijunShotokuKingakuYen.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Appearance2.TextHAlignAsString = "Center"
		Appearance2.TextVAlignAsString = "Middle"
		Me.lblKijunShotokuKingakuYen.Appearance = Appearance2
		Me.lblKijunShotokuKingakuYen.AutoSize = True
		Me.lblKijunShotokuKingakuYen.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lblKijunShotokuKingakuYen.Location = New System.Drawing.Point(798, 348)
		Me.lblKijunShotokuKingakuYen.Name = "lblKijunShotokuKingakuYen"
		Me.lblKijunShotokuKingakuYen.Size = New System.Drawing.Size(21, 17)
		Me.lblKijunShotokuKingakuYen.TabIndex = 2316
		Me.lblKijunShotokuKingakuYen.Text = "円"
		'
		'lblKokunaiSetsubiToshiGakuYen
		'
		Me.lblKokunaiSetsubiToshiGakuYen.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Appearance3.TextHAlignAsString = "Center"
		Appearance3.TextVAlignAsString = "Middle"
		Me.lblKokunaiSetsubiToshiGakuYen.Appearance = Appearance3
		Me.lblKokunaiSetsubiToshiGakuYen.AutoSize = True
		Me.lblKokunaiSetsubiToshiGakuYen.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lblKokunaiSetsubiToshiGakuYen.Location = New System.Drawing.Point(798, 1)
		Me.lblKokunaiSetsubiToshiGakuYen.Name = "lblKokunaiSetsubiToshiGakuYen"
		Me.lblKokunaiSetsubiToshiGakuYen.Size = New System.Drawing.Size(21, 17)
		Me.lblKokunaiSetsubiToshiGakuYen.TabIndex = 2315
		Me.lblKokunaiSetsubiToshiGakuYen.Text = "円"
		'
		'txtShotokuKingakuTekiyoYoken
		'
		Me.txtShotokuKingakuTekiyoYoken.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.txtShotokuKingakuTekiyoYoken.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
		Me.txtShotokuKingakuTekiyoYoken.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txtShotokuKingakuTekiyoYoken.Location = New System.Drawing.Point(696, 552)
		Me.txtShotokuKingakuTekiyoYoken.Name = "txtShotokuKingakuTekiyoYoken"
		Me.txtShotokuKingakuTekiyoYoken.ReadOnly = True
		Me.txtShotokuKingakuTekiyoYoken.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Forward, GrapeCity.Win.Input.KeyActions.Backward})
		Me.txtShotokuKingakuTekiyoYoken.Size = New System.Drawing.Size(100, 20)
		Me.txtShotokuKingakuTekiyoYoken.TabIndex = 17
		Me.txtShotokuKingakuTekiyoYoken.TabStop = False
		Me.txtShotokuKingakuTekiyoYoken.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
		Me.txtShotokuKingakuTekiyoYoken.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
		'
		'txtTokiShokyakuSogaku
		'
		Me.txtTokiShokyakuSogaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.txtTokiShokyakuSogaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
		Me.txtTokiShokyakuSogaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
		Me.txtTokiShokyakuSogaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.txtTokiShokyakuSogaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
		Me.txtTokiShokyakuSogaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
		Me.txtTokiShokyakuSogaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txtTokiShokyakuSogaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
		Me.txtTokiShokyakuSogaku.Location = New System.Drawing.Point(683, 67)
		Me.txtTokiShokyakuSogaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
		Me.txtTokiShokyakuSogaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
		Me.txtTokiShokyakuSogaku.Name = "txtTokiShokyakuSogaku"
		Me.txtTokiShokyakuSogaku.ReadOnly = True
		Me.txtTokiShokyakuSogaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Forward, GrapeCity.Win.Input.KeyActions.Backward})
		Me.txtTokiShokyakuSogaku.Size = New System.Drawing.Size(126, 20)
		Me.txtTokiShokyakuSogaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
		Me.txtTokiShokyakuSogaku.TabIndex = 10
		Me.txtTokiShokyakuSogaku.TabStop = False
		Me.txtTokiShokyakuSogaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
		Me.txtTokiShokyakuSogaku.Value = Nothing
		'
		'txtKeizokuKoyoHikakuKyuyoShikyuGaku
		'
		Me.txtKeizokuKoyoHikakuKyuyoShikyuGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.txtKeizokuKoyoHikakuKyuyoShikyuGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
		Me.txtKeizokuKoyoHikakuKyuyoShikyuGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
		Me.txtKeizokuKoyoHikakuKyuyoShikyuGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.txtKeizokuKoyoHikakuKyuyoShikyuGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
		Me.txtKeizokuKoyoHikakuKyuyoShikyuGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
		Me.txtKeizokuKoyoHikakuKyuyoShikyuGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txtKeizokuKoyoHikakuKyuyoShikyuGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
		Me.txtKeizokuKoyoHikakuKyuyoShikyuGaku.Location = New System.Drawing.Point(292, 169)
		Me.txtKeizokuKoyoHikakuKyuyoShikyuGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
		Me.txtKeizokuKoyoHikakuKyuyoShikyuGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
		Me.txtKeizokuKoyoHikakuKyuyoShikyuGaku.Name = "txtKeizokuKoyoHikakuKyuyoShikyuGaku"
		Me.txtKeizokuKoyoHikakuKyuyoShikyuGaku.ReadOnly = True
		Me.txtKeizokuKoyoHikakuKyuyoShikyuGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Forward, GrapeCity.Win.Input.KeyActions.Backward})
		Me.txtKeizokuKoyoHikakuKyuyoShikyuGaku.Size = New System.Drawing.Size(126, 20)
		Me.txtKeizokuKoyoHikakuKyuyoShikyuGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
		Me.txtKeizokuKoyoHikakuKyuyoShikyuGaku.TabIndex = 2
		Me.txtKeizokuKoyoHikakuKyuyoShikyuGaku.TabStop = False
		Me.txtKeizokuKoyoHikakuKyuyoShikyuGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
		Me.txtKeizokuKoyoHikakuKyuyoShikyuGaku.Value = Nothing
		'
		'txtKeizokuKoyoKyuyoShikyuGaku
		'
		Me.txtKeizokuKoyoKyuyoShikyuGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.txtKeizokuKoyoKyuyoShikyuGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
		Me.txtKeizokuKoyoKyuyoShikyuGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
		Me.txtKeizokuKoyoKyuyoShikyuGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.txtKeizokuKoyoKyuyoShikyuGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
		Me.txtKeizokuKoyoKyuyoShikyuGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
		Me.txtKeizokuKoyoKyuyoShikyuGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txtKeizokuKoyoKyuyoShikyuGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
		Me.txtKeizokuKoyoKyuyoShikyuGaku.Location = New System.Drawing.Point(292, 113)
		Me.txtKeizokuKoyoKyuyoShikyuGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
		Me.txtKeizokuKoyoKyuyoShikyuGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
		Me.txtKeizokuKoyoKyuyoShikyuGaku.Name = "txtKeizokuKoyoKyuyoShikyuGaku"
		Me.txtKeizokuKoyoKyuyoShikyuGaku.ReadOnly = True
		Me.txtKeizokuKoyoKyuyoShikyuGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Forward, GrapeCity.Win.Input.KeyActions.Backward})
		Me.txtKeizokuKoyoKyuyoShikyuGaku.Size = New System.Drawing.Size(126, 20)
		Me.txtKeizokuKoyoKyuyoShikyuGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
		Me.txtKeizokuKoyoKyuyoShikyuGaku.TabIndex = 1
		Me.txtKeizokuKoyoKyuyoShikyuGaku.TabStop = False
		Me.txtKeizokuKoyoKyuyoShikyuGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
		Me.txtKeizokuKoyoKyuyoShikyuGaku.Value = Nothing
		'
		'lblShotokuKingakuTekiyoYoken
		'
		Appearance21.TextHAlignAsString = "Center"
		Appearance21.TextVAlignAsString = "Middle"
		Me.lblShotokuKingakuTekiyoYoken.Appearance = Appearance21
		Me.lblShotokuKingakuTekiyoYoken.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
		Me.lblShotokuKingakuTekiyoYoken.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lblShotokuKingakuTekiyoYoken.JustifyPaddingLeft = 1
		Me.lblShotokuKingakuTekiyoYoken.JustifyPaddingRight = 1
	End Sub

End Class

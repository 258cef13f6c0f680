Option Strict Off
Option Explicit On
Partial Public Class frmHtsY20x03
    Inherits frmHtsShinkokushoYoteiInputTreePageBase
    '     メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    '     Windows フォーム デザイナーを使用して変更できます。  
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart9()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmHtsY20x03))
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()

        lblNo11.Size = New System.Drawing.Size(24, 16)
        lblNo11.TabIndex = 2202
        lblNo11.Text = "⑭"

        'JalnorexLine81
        '
        Me.JalnorexLine81.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine81.Location = New System.Drawing.Point(384, 581)
        Me.JalnorexLine81.Name = "JalnorexLine81"
        Me.JalnorexLine81.Size = New System.Drawing.Size(440, 1)
        Me.JalnorexLine81.TabIndex = 2525
        Me.JalnorexLine81.TabStop = False
        '
        'JalnorexLine79
        '
        Me.JalnorexLine79.LineType = Framework.UI.JalnorexLine.LineTypes.Rectangle
        Me.JalnorexLine79.Location = New System.Drawing.Point(682, 657)
        Me.JalnorexLine79.Name = "JalnorexLine79"
        Me.JalnorexLine79.Size = New System.Drawing.Size(28, 349)
        Me.JalnorexLine79.TabIndex = 2143
        Me.JalnorexLine79.TabStop = False
        '
        'pnlHojinInfo
        '
        Me.pnlHojinInfo.AutoScroll = True
        Me.pnlHojinInfo.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlHojinInfo.Controls.Add(Me.txtHojinNozeichiAddress2)
        Me.pnlHojinInfo.Controls.Add(Me.btnShozichiTeisei)
        Me.pnlHojinInfo.Controls.Add(Me.lblHojinNumber)
        Me.pnlHojinInfo.Controls.Add(Me.txtHojinNumber)
        Me.pnlHojinInfo.Controls.Add(Me.JalnorexLine120)
        Me.pnlHojinInfo.Controls.Add(Me.JalnorexLine123)
        Me.pnlHojinInfo.Controls.Add(Me.txtKeiriSekininshaFurigana)
        Me.pnlHojinInfo.Controls.Add(Me.lblKeiriSekininshaFurigana)
        Me.pnlHojinInfo.Controls.Add(Me.JalnorexLine97)
        Me.pnlHojinInfo.Controls.Add(Me.txtTelNo)
        Me.pnlHojinInfo.Controls.Add(Me.picEtaxMark)
        Me.pnlHojinInfo.Controls.Add(Me.txtEltaxTeishutsusakiGuide)
        Me.pnlHojinInfo.Controls.Add(Me.lblEltaxTeishutsusaki)
        Me.pnlHojinInfo.Controls.Add(Me.txtEltaxTeishutsusaki)
        Me.pnlHojinInfo.Controls.Add(Me.JalnorexLine131)
        Me.pnlHojinInfo.Controls.Add(Me.JalnorexLine132)
        Me.pnlHojinInfo.Controls.Add(Me.pnlHeadNew)
        Me.pnlHojinInfo.Controls.Add(Me.pnlHeadOld)
        Me.pnlHojinInfo.Controls.Add(Me.txtShozaichi1)
        Me.pnlHojinInfo.Controls.Add(Me.lblYen1)
        Me.pnlHojinInfo.Controls.Add(Me.txtShozaichi2)
        Me.pnlHojinInfo.Controls.Add(Me.JalnorexLine141)
        Me.pnlHojinInfo.Controls.Add(Me.JalnorexLine140)
        Me.pnlHojinInfo.Controls.Add(Me.JalnorexLine139)
        Me.pnlHojinInfo.Controls.Add(Me.JalnorexLine138)
        Me.pnlHojinInfo.Controls.Add(Me.txtJugyoShumoku)
        Me.pnlHojinInfo.Controls.Add(Me.lblJugyoShumoku)
        Me.pnlHojinInfo.Controls.Add(Me.JalnorexLine135)
        Me.pnlHojinInfo.Controls.Add(Me.JalnorexLine134)
        Me.pnlHojinInfo.Controls.Add(Me.lblShinkokuYear)
        Me.pnlHojinInfo.Controls.Add(Me.lblShinkokuMonth)
        Me.pnlHojinInfo.Controls.Add(Me.lblShinkokuDay)
        Me.pnlHojinInfo.Controls.Add(Me.JalnorexLine130)
        Me.pnlHojinInfo.Controls.Add(Me.lblShinkokuYMD)
        Me.pnlHojinInfo.Controls.Add(Me.lblDono)
        Me.pnlHojinInfo.Controls.Add(Me.txtKeiriSekininshaName)
        Me.pnlHojinInfo.Controls.Add(Me.lblKeiriSekininshaName2)
        Me.pnlHojinInfo.Controls.Add(Me.lblKeiriSekininshaName1)
        Me.pnlHojinInfo.Controls.Add(Me.JalnorexLine122)
        Me.pnlHojinInfo.Controls.Add(Me.lblDaihyoName2)
        Me.pnlHojinInfo.Controls.Add(Me.lblDaihyoName1)
        Me.pnlHojinInfo.Controls.Add(Me.txtDaihyoName)
        Me.pnlHojinInfo.Controls.Add(Me.txtDaihyoFrigana)
        Me.pnlHojinInfo.Controls.Add(Me.lblDaihyoFrigana)
        Me.pnlHojinInfo.Controls.Add(Me.lblHojinName)
        Me.pnlHojinInfo.Controls.Add(Me.JalnorexLine115)
        Me.pnlHojinInfo.Controls.Add(Me.JalnorexLine17)
        Me.pnlHojinInfo.Controls.Add(Me.txtHojinName)
        Me.pnlHojinInfo.Controls.Add(Me.txtHojinFurigana)
        Me.pnlHojinInfo.Controls.Add(Me.lblHojinFurigana)
        Me.pnlHojinInfo.Controls.Add(Me.lblTelNo)
        Me.pnlHojinInfo.Controls.Add(Me.lblShozaiti1)
        Me.pnlHojinInfo.Controls.Add(Me.lblShozaiti2)
        Me.pnlHojinInfo.Controls.Add(Me.cboTeishutsusakiName)
        Me.pnlHojinInfo.Controls.Add(Me.JalnorexLine15)
        Me.pnlHojinInfo.Controls.Add(Me.JalnorexLine14)
        Me.pnlHojinInfo.Controls.Add(Me.JalnorexLine13)
        Me.pnlHojinInfo.Controls.Add(Me.JalnorexLine12)
        Me.pnlHojinInfo.Controls.Add(Me.JalnorexLine16)
        Me.pnlHojinInfo.Controls.Add(Me.JalnorexLine133)
        Me.pnlHojinInfo.Controls.Add(Me.JalnorexLine136)
        Me.pnlHojinInfo.Controls.Add(Me.JalnorexLine137)
        Me.pnlHojinInfo.Location = New System.Drawing.Point(0, 58)
        Me.pnlHojinInfo.Name = "pnlHojinInfo"
        Me.pnlHojinInfo.Size = New System.Drawing.Size(828, 264)
        Me.pnlHojinInfo.TabIndex = 1940
        '
        'txtHojinNozeichiAddress2
        '
        Me.txtHojinNozeichiAddress2.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHojinNozeichiAddress2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHojinNozeichiAddress2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtHojinNozeichiAddress2.HighlightText = True
        Me.txtHojinNozeichiAddress2.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtHojinNozeichiAddress2.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.On
        Me.txtHojinNozeichiAddress2.IsScaleChanging = False
        Me.txtHojinNozeichiAddress2.Location = New System.Drawing.Point(56, 68)
        Me.txtHojinNozeichiAddress2.MaxLength = 40
        Me.txtHojinNozeichiAddress2.MaxRow = 2
        Me.txtHojinNozeichiAddress2.Name = "txtHojinNozeichiAddress2"
        Me.txtHojinNozeichiAddress2.ReadOnly = True
        Me.txtHojinNozeichiAddress2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtHojinNozeichiAddress2.Size = New System.Drawing.Size(325, 37)
        Me.txtHojinNozeichiAddress2.TabIndex = 3217
        Me.txtHojinNozeichiAddress2.TabStop = False
        Me.txtHojinNozeichiAddress2.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtHojinNozeichiAddress2.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Info, 5000, False)
        '
        'btnShozichiTeisei
        '
        Me.btnShozichiTeisei.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnShozichiTeisei.ExecuteEnterClick = False
        Me.btnShozichiTeisei.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnShozichiTeisei.Location = New System.Drawing.Point(3, 116)
        Me.btnShozichiTeisei.MoveShiftEnter = True
        Me.btnShozichiTeisei.Name = "btnShozichiTeisei"
        Me.btnShozichiTeisei.Size = New System.Drawing.Size(49, 35)
        Me.btnShozichiTeisei.TabIndex = 3218
        Me.btnShozichiTeisei.TabStop = False
        Me.btnShozichiTeisei.Text = "所在地訂正"
        Me.btnShozichiTeisei.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'lblHojinNumber
        '
        Appearance1.TextHAlignAsString = "Center"
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblHojinNumber.Appearance = Appearance1
        Me.lblHojinNumber.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHojinNumber.Enabled = False
        Me.lblHojinNumber.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHojinNumber.Location = New System.Drawing.Point(604, 8)
        Me.lblHojinNumber.Name = "lblHojinNumber"
        Me.lblHojinNumber.Size = New System.Drawing.Size(137, 14)
        Me.lblHojinNumber.TabIndex = 2589
        Me.lblHojinNumber.Text = "法人番号"
        '
        'txtHojinNumber
        '
        Me.txtHojinNumber.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHojinNumber.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHojinNumber.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHojinNumber.EqualizeLength = 8
        Me.txtHojinNumber.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHojinNumber.Location = New System.Drawing.Point(617, 34)
        Me.txtHojinNumber.MaxLength = 13
        Me.txtHojinNumber.Name = "txtHojinNumber"
        Me.txtHojinNumber.ReadOnly = True
        Me.txtHojinNumber.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHojinNumber.Size = New System.Drawing.Size(112, 20)
        Me.txtHojinNumber.TabIndex = 2588
        Me.txtHojinNumber.TabStop = False
        Me.txtHojinNumber.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtHojinNumber.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'JalnorexLine120
        '
        Me.JalnorexLine120.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine120.Location = New System.Drawing.Point(281, 208)
        Me.JalnorexLine120.Name = "JalnorexLine120"
        Me.JalnorexLine120.Size = New System.Drawing.Size(1, 55)
        Me.JalnorexLine120.TabIndex = 1708
        Me.JalnorexLine120.TabStop = False
        '
        'JalnorexLine123
        '
        Me.JalnorexLine123.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine123.Location = New System.Drawing.Point(452, 59)
        Me.JalnorexLine123.Name = "JalnorexLine123"
        Me.JalnorexLine123.Size = New System.Drawing.Size(1, 204)
        Me.JalnorexLine123.TabIndex = 1711
        Me.JalnorexLine123.TabStop = False
        '
        'txtKeiriSekininshaFurigana
        '
        Me.txtKeiriSekininshaFurigana.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKeiriSekininshaFurigana.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKeiriSekininshaFurigana.Format = "H"
        Me.txtKeiriSekininshaFurigana.HighlightText = True
        Me.txtKeiriSekininshaFurigana.ImeMode = System.Windows.Forms.ImeMode.KatakanaHalf
        Me.txtKeiriSekininshaFurigana.Location = New System.Drawing.Point(286, 212)
        Me.txtKeiriSekininshaFurigana.MaxLength = 30
        Me.txtKeiriSekininshaFurigana.Name = "txtKeiriSekininshaFurigana"
        Me.txtKeiriSekininshaFurigana.ReadOnly = True
        Me.txtKeiriSekininshaFurigana.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKeiriSekininshaFurigana.Size = New System.Drawing.Size(160, 20)
        Me.txtKeiriSekininshaFurigana.TabIndex = 14
        Me.txtKeiriSekininshaFurigana.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'lblKeiriSekininshaFurigana
        '
        Appearance9.TextHAlignAsString = "Center"
        Appearance9.TextVAlignAsString = "Middle"
        Me.lblKeiriSekininshaFurigana.Appearance = Appearance9
        Me.lblKeiriSekininshaFurigana.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKeiriSekininshaFurigana.JustifyFull = True
        Me.lblKeiriSekininshaFurigana.Location = New System.Drawing.Point(228, 209)
        Me.lblKeiriSekininshaFurigana.Name = "lblKeiriSekininshaFurigana"
        Me.lblKeiriSekininshaFurigana.Size = New System.Drawing.Size(48, 22)
        Me.lblKeiriSekininshaFurigana.TabIndex = 2587
        Me.lblKeiriSekininshaFurigana.Text = "(ﾌﾘｶﾞﾅ)"
        '
        'JalnorexLine97
        '
        Me.JalnorexLine97.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine97.Location = New System.Drawing.Point(221, 207)
        Me.JalnorexLine97.Name = "JalnorexLine97"
        Me.JalnorexLine97.Size = New System.Drawing.Size(1, 55)
        Me.JalnorexLine97.TabIndex = 2586
        Me.JalnorexLine97.TabStop = False
        '
        'txtTelNo
        '
        Me.txtTelNo.IsOverWrite = False
        Me.txtTelNo.Location = New System.Drawing.Point(269, 124)
        Me.txtTelNo.Name = "txtTelNo"
        Me.txtTelNo.Size = New System.Drawing.Size(155, 20)
        Me.txtTelNo.TabIndex = 9
        Me.txtTelNo.Tel = ""
        Me.txtTelNo.Tel1 = ""
        Me.txtTelNo.Tel2 = ""
        Me.txtTelNo.Tel3 = ""
        Me.txtTelNo.TelFont = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTelNo.Value = ""
        '
        'picEtaxMark
        '
        Me.picEtaxMark.BorderShadowColor = System.Drawing.Color.Empty
        Me.picEtaxMark.Image = CType(resources.GetObject("picEtaxMark.Image"), Object)
        Me.picEtaxMark.Location = New System.Drawing.Point(7, 34)
        Me.picEtaxMark.Name = "picEtaxMark"
        Me.picEtaxMark.Size = New System.Drawing.Size(16, 16)
        Me.picEtaxMark.TabIndex = 2585
        '
        'txtEltaxTeishutsusakiGuide
        '
        Me.txtEltaxTeishutsusakiGuide.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtEltaxTeishutsusakiGuide.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtEltaxTeishutsusakiGuide.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtEltaxTeishutsusakiGuide.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtEltaxTeishutsusakiGuide.Location = New System.Drawing.Point(94, 34)
        Me.txtEltaxTeishutsusakiGuide.MaxLength = 5
        Me.txtEltaxTeishutsusakiGuide.Name = "txtEltaxTeishutsusakiGuide"
        Me.txtEltaxTeishutsusakiGuide.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtEltaxTeishutsusakiGuide.Size = New System.Drawing.Size(16, 20)
        Me.txtEltaxTeishutsusakiGuide.TabIndex = 2
        '
        'lblEltaxTeishutsusaki
        '
        Me.lblEltaxTeishutsusaki.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblEltaxTeishutsusaki.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblEltaxTeishutsusaki.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblEltaxTeishutsusaki.Location = New System.Drawing.Point(25, 32)
        Me.lblEltaxTeishutsusaki.Name = "lblEltaxTeishutsusaki"
        Me.lblEltaxTeishutsusaki.Size = New System.Drawing.Size(80, 23)
        Me.lblEltaxTeishutsusaki.TabIndex = 2511
        Me.lblEltaxTeishutsusaki.Text = "電子申告の　場合の提出先"
        '
        'txtEltaxTeishutsusaki
        '
        Me.txtEltaxTeishutsusaki.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtEltaxTeishutsusaki.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtEltaxTeishutsusaki.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtEltaxTeishutsusaki.Location = New System.Drawing.Point(109, 34)
        Me.txtEltaxTeishutsusaki.MaxLength = 30
        Me.txtEltaxTeishutsusaki.Name = "txtEltaxTeishutsusaki"
        Me.txtEltaxTeishutsusaki.ReadOnly = True
        Me.txtEltaxTeishutsusaki.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtEltaxTeishutsusaki.Size = New System.Drawing.Size(228, 20)
        Me.txtEltaxTeishutsusaki.TabIndex = 2510
        Me.txtEltaxTeishutsusaki.TabStop = False
        Me.txtEltaxTeishutsusaki.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'JalnorexLine131
        '
        Me.JalnorexLine131.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine131.Location = New System.Drawing.Point(798, 25)
        Me.JalnorexLine131.Name = "JalnorexLine131"
        Me.JalnorexLine131.Size = New System.Drawing.Size(1, 34)
        Me.JalnorexLine131.TabIndex = 1901
        Me.JalnorexLine131.TabStop = False
        '
        'JalnorexLine132
        '
        Me.JalnorexLine132.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine132.Location = New System.Drawing.Point(771, 25)
        Me.JalnorexLine132.Name = "JalnorexLine132"
        Me.JalnorexLine132.Size = New System.Drawing.Size(1, 34)
        Me.JalnorexLine132.TabIndex = 1903
        Me.JalnorexLine132.TabStop = False
        '
        'pnlHeadNew
        '
        Me.pnlHeadNew.Controls.Add(Me.lblZenKimatsuShihonGassan2)
        Me.pnlHeadNew.Controls.Add(Me.txtZenKimatsuShihonGassan)
        Me.pnlHeadNew.Controls.Add(Me.lblZenKimatsuShihonGassan1)
        Me.pnlHeadNew.Controls.Add(Me.lblHeadZenKimatsuKobetsuShihonKingaku2)
        Me.pnlHeadNew.Controls.Add(Me.lblHeadZenKimatsuShihonKingaku2)
        Me.pnlHeadNew.Controls.Add(Me.txtHeadZenKimatsuShihonKingaku1)
        Me.pnlHeadNew.Controls.Add(Me.txtHeadZenKimatsuKobetsuShihonKingaku)
        Me.pnlHeadNew.Controls.Add(Me.JalnorexLine91)
        Me.pnlHeadNew.Controls.Add(Me.JalnorexLine92)
        Me.pnlHeadNew.Controls.Add(Me.JalnorexLine93)
        Me.pnlHeadNew.Controls.Add(Me.JalnorexLine94)
        Me.pnlHeadNew.Controls.Add(Me.JalnorexLine96)
        Me.pnlHeadNew.Controls.Add(Me.lblHeadZenKimatsuShihonKingaku1)
        Me.pnlHeadNew.Controls.Add(Me.lblHeadZenKimatsuKobetsuShihonKingaku1)
        Me.pnlHeadNew.Controls.Add(Me.txtHeadZenKimatsuShihonKingaku2)
        Me.pnlHeadNew.Location = New System.Drawing.Point(452, 95)
        Me.pnlHeadNew.Name = "pnlHeadNew"
        Me.pnlHeadNew.Size = New System.Drawing.Size(372, 167)
        Me.pnlHeadNew.TabIndex = 17
        Me.pnlHeadNew.TabStop = True
        '
        'lblZenKimatsuShihonGassan2
        '
        Appearance11.TextVAlignAsString = "Middle"
        Me.lblZenKimatsuShihonGassan2.Appearance = Appearance11
        Me.lblZenKimatsuShihonGassan2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZenKimatsuShihonGassan2.JustifyFull = True
        Me.lblZenKimatsuShihonGassan2.Location = New System.Drawing.Point(9, 92)
        Me.lblZenKimatsuShihonGassan2.Name = "lblZenKimatsuShihonGassan2"
        Me.lblZenKimatsuShihonGassan2.Size = New System.Drawing.Size(167, 14)
        Me.lblZenKimatsuShihonGassan2.TabIndex = 2507
        Me.lblZenKimatsuShihonGassan2.Text = "資本準備金の額の合算額"
        '
        'txtZenKimatsuShihonGassan
        '
        Me.txtZenKimatsuShihonGassan.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtZenKimatsuShihonGassan.ClearAction = GrapeCity.Win.Input.ClearAction.ZeroOrNull
        Me.txtZenKimatsuShihonGassan.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtZenKimatsuShihonGassan.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtZenKimatsuShihonGassan.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtZenKimatsuShihonGassan.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZenKimatsuShihonGassan.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtZenKimatsuShihonGassan.Location = New System.Drawing.Point(208, 79)
        Me.txtZenKimatsuShihonGassan.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtZenKimatsuShihonGassan.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtZenKimatsuShihonGassan.Name = "txtZenKimatsuShihonGassan"
        Me.txtZenKimatsuShihonGassan.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtZenKimatsuShihonGassan.Size = New System.Drawing.Size(137, 21)
        Me.txtZenKimatsuShihonGassan.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtZenKimatsuShihonGassan.TabIndex = 18
        Me.txtZenKimatsuShihonGassan.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtZenKimatsuShihonGassan.Value = Nothing
        '
        'lblZenKimatsuShihonGassan1
        '
        Appearance12.TextVAlignAsString = "Middle"
        Me.lblZenKimatsuShihonGassan1.Appearance = Appearance12
        Me.lblZenKimatsuShihonGassan1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZenKimatsuShihonGassan1.JustifyFull = True
        Me.lblZenKimatsuShihonGassan1.Location = New System.Drawing.Point(9, 72)
        Me.lblZenKimatsuShihonGassan1.Name = "lblZenKimatsuShihonGassan1"
        Me.lblZenKimatsuShihonGassan1.Size = New System.Drawing.Size(167, 14)
        Me.lblZenKimatsuShihonGassan1.TabIndex = 2506
        Me.lblZenKimatsuShihonGassan1.Text = "前期末現在の資本金の額及び"
        '
        'lblHeadZenKimatsuKobetsuShihonKingaku2
        '
        Appearance13.TextVAlignAsString = "Middle"
        Me.lblHeadZenKimatsuKobetsuShihonKingaku2.Appearance = Appearance13
        Me.lblHeadZenKimatsuKobetsuShihonKingaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHeadZenKimatsuKobetsuShihonKingaku2.JustifyFull = True
        Me.lblHeadZenKimatsuKobetsuShihonKingaku2.Location = New System.Drawing.Point(9, 144)
        Me.lblHeadZenKimatsuKobetsuShihonKingaku2.Name = "lblHeadZenKimatsuKobetsuShihonKingaku2"
        Me.lblHeadZenKimatsuKobetsuShihonKingaku2.Size = New System.Drawing.Size(167, 14)
        Me.lblHeadZenKimatsuKobetsuShihonKingaku2.TabIndex = 2504
        Me.lblHeadZenKimatsuKobetsuShihonKingaku2.Text = "資本金等の額"
        '
        'lblHeadZenKimatsuShihonKingaku2
        '
        Appearance14.TextVAlignAsString = "Middle"
        Me.lblHeadZenKimatsuShihonKingaku2.Appearance = Appearance14
        Me.lblHeadZenKimatsuShihonKingaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHeadZenKimatsuShihonKingaku2.JustifyFull = True
        Me.lblHeadZenKimatsuShihonKingaku2.Location = New System.Drawing.Point(9, 36)
        Me.lblHeadZenKimatsuShihonKingaku2.Name = "lblHeadZenKimatsuShihonKingaku2"
        Me.lblHeadZenKimatsuShihonKingaku2.Size = New System.Drawing.Size(167, 14)
        Me.lblHeadZenKimatsuShihonKingaku2.TabIndex = 2503
        Me.lblHeadZenKimatsuShihonKingaku2.Text = "又は出資金の額"
        '
        'txtHeadZenKimatsuShihonKingaku1
        '
        Me.txtHeadZenKimatsuShihonKingaku1.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHeadZenKimatsuShihonKingaku1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHeadZenKimatsuShihonKingaku1.ClearAction = GrapeCity.Win.Input.ClearAction.ZeroOrNull
        Me.txtHeadZenKimatsuShihonKingaku1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtHeadZenKimatsuShihonKingaku1.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHeadZenKimatsuShihonKingaku1.DisabledForeColor = System.Drawing.Color.Black
        Me.txtHeadZenKimatsuShihonKingaku1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtHeadZenKimatsuShihonKingaku1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHeadZenKimatsuShihonKingaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHeadZenKimatsuShihonKingaku1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtHeadZenKimatsuShihonKingaku1.Location = New System.Drawing.Point(208, 8)
        Me.txtHeadZenKimatsuShihonKingaku1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtHeadZenKimatsuShihonKingaku1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtHeadZenKimatsuShihonKingaku1.Name = "txtHeadZenKimatsuShihonKingaku1"
        Me.txtHeadZenKimatsuShihonKingaku1.ReadOnly = True
        Me.txtHeadZenKimatsuShihonKingaku1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHeadZenKimatsuShihonKingaku1.Size = New System.Drawing.Size(137, 21)
        Me.txtHeadZenKimatsuShihonKingaku1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHeadZenKimatsuShihonKingaku1.TabIndex = 2502
        Me.txtHeadZenKimatsuShihonKingaku1.TabStop = False
        Me.txtHeadZenKimatsuShihonKingaku1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtHeadZenKimatsuShihonKingaku1.Value = Nothing
        '
        'txtHeadZenKimatsuKobetsuShihonKingaku
        '
        Me.txtHeadZenKimatsuKobetsuShihonKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHeadZenKimatsuKobetsuShihonKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.ZeroOrNull
        Me.txtHeadZenKimatsuKobetsuShihonKingaku.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtHeadZenKimatsuKobetsuShihonKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtHeadZenKimatsuKobetsuShihonKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHeadZenKimatsuKobetsuShihonKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHeadZenKimatsuKobetsuShihonKingaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtHeadZenKimatsuKobetsuShihonKingaku.Location = New System.Drawing.Point(208, 131)
        Me.txtHeadZenKimatsuKobetsuShihonKingaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtHeadZenKimatsuKobetsuShihonKingaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtHeadZenKimatsuKobetsuShihonKingaku.Name = "txtHeadZenKimatsuKobetsuShihonKingaku"
        Me.txtHeadZenKimatsuKobetsuShihonKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHeadZenKimatsuKobetsuShihonKingaku.Size = New System.Drawing.Size(137, 21)
        Me.txtHeadZenKimatsuKobetsuShihonKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHeadZenKimatsuKobetsuShihonKingaku.TabIndex = 19
        Me.txtHeadZenKimatsuKobetsuShihonKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtHeadZenKimatsuKobetsuShihonKingaku.Value = Nothing
        '
        'JalnorexLine91
        '
        Me.JalnorexLine91.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine91.Location = New System.Drawing.Point(0, 115)
        Me.JalnorexLine91.Name = "JalnorexLine91"
        Me.JalnorexLine91.Size = New System.Drawing.Size(372, 1)
        Me.JalnorexLine91.TabIndex = 1928
        Me.JalnorexLine91.TabStop = False
        '
        'JalnorexLine92
        '
        Me.JalnorexLine92.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine92.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine92.Name = "JalnorexLine92"
        Me.JalnorexLine92.Size = New System.Drawing.Size(372, 1)
        Me.JalnorexLine92.TabIndex = 1927
        Me.JalnorexLine92.TabStop = False
        '
        'JalnorexLine93
        '
        Me.JalnorexLine93.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine93.Location = New System.Drawing.Point(0, 63)
        Me.JalnorexLine93.Name = "JalnorexLine93"
        Me.JalnorexLine93.Size = New System.Drawing.Size(372, 1)
        Me.JalnorexLine93.TabIndex = 1926
        Me.JalnorexLine93.TabStop = False
        '
        'JalnorexLine94
        '
        Me.JalnorexLine94.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine94.Location = New System.Drawing.Point(188, 0)
        Me.JalnorexLine94.Name = "JalnorexLine94"
        Me.JalnorexLine94.Size = New System.Drawing.Size(1, 168)
        Me.JalnorexLine94.TabIndex = 1924
        Me.JalnorexLine94.TabStop = False
        '
        'JalnorexLine96
        '
        Me.JalnorexLine96.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine96.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine96.Name = "JalnorexLine96"
        Me.JalnorexLine96.Size = New System.Drawing.Size(1, 112)
        Me.JalnorexLine96.TabIndex = 1922
        Me.JalnorexLine96.TabStop = False
        '
        'lblHeadZenKimatsuShihonKingaku1
        '
        Appearance15.TextVAlignAsString = "Middle"
        Me.lblHeadZenKimatsuShihonKingaku1.Appearance = Appearance15
        Me.lblHeadZenKimatsuShihonKingaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHeadZenKimatsuShihonKingaku1.JustifyFull = True
        Me.lblHeadZenKimatsuShihonKingaku1.Location = New System.Drawing.Point(9, 11)
        Me.lblHeadZenKimatsuShihonKingaku1.Name = "lblHeadZenKimatsuShihonKingaku1"
        Me.lblHeadZenKimatsuShihonKingaku1.Size = New System.Drawing.Size(167, 14)
        Me.lblHeadZenKimatsuShihonKingaku1.TabIndex = 1920
        Me.lblHeadZenKimatsuShihonKingaku1.Text = "前期末現在の資本金の額"
        '
        'lblHeadZenKimatsuKobetsuShihonKingaku1
        '
        Appearance16.TextVAlignAsString = "Middle"
        Me.lblHeadZenKimatsuKobetsuShihonKingaku1.Appearance = Appearance16
        Me.lblHeadZenKimatsuKobetsuShihonKingaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHeadZenKimatsuKobetsuShihonKingaku1.JustifyFull = True
        Me.lblHeadZenKimatsuKobetsuShihonKingaku1.Location = New System.Drawing.Point(9, 124)
        Me.lblHeadZenKimatsuKobetsuShihonKingaku1.Name = "lblHeadZenKimatsuKobetsuShihonKingaku1"
        Me.lblHeadZenKimatsuKobetsuShihonKingaku1.Size = New System.Drawing.Size(167, 14)
        Me.lblHeadZenKimatsuKobetsuShihonKingaku1.TabIndex = 1928
        Me.lblHeadZenKimatsuKobetsuShihonKingaku1.Text = "前期末現在の"
        '
        'txtHeadZenKimatsuShihonKingaku2
        '
        Me.txtHeadZenKimatsuShihonKingaku2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHeadZenKimatsuShihonKingaku2.ClearAction = GrapeCity.Win.Input.ClearAction.ZeroOrNull
        Me.txtHeadZenKimatsuShihonKingaku2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
    End Sub

End Class

Imports Jalnorex.Pap05.Framework.UI

Partial Public Class frmHtsC06_Old
    Inherits frmHtsTreePageBase

    Friend WithEvents JalnorexLine35 As JalnorexLine
    Friend WithEvents JalnorexLine32 As JalnorexLine
    Friend WithEvents JalnorexLine31 As JalnorexLine
    Friend WithEvents JalnorexLine27 As JalnorexLine
    Friend WithEvents JalnorexLine21 As JalnorexLine
    Friend WithEvents JalnorexLine23 As JalnorexLine
    Friend WithEvents JalnorexLine22 As JalnorexLine
    Friend WithEvents JalnorexLine15 As JalnorexLine
    Friend WithEvents JalnorexLine4 As JalnorexLine
    Friend WithEvents JalnorexLine12 As JalnorexLine
    Friend WithEvents JalnorexLine5 As JalnorexLine
    Friend WithEvents JalnorexLine2 As JalnorexLine
    Friend WithEvents JalnorexLine17 As JalnorexLine
    Friend WithEvents JalnorexLine16 As JalnorexLine
    Friend WithEvents JalnorexLine92 As JalnorexLine
    Friend WithEvents JalnorexLine11 As JalnorexLine
    Friend WithEvents JalnorexLine1 As JalnorexLine
    Friend WithEvents lblHojinZeiEncho As JalnorexLabel
    Friend WithEvents JalnorexLine174 As JalnorexLine
    Friend WithEvents JalnorexLine179 As JalnorexLine
    Friend WithEvents JalnorexLine178 As JalnorexLine
    Friend WithEvents JalnorexLine177 As JalnorexLine
    Friend WithEvents JalnorexLine176 As JalnorexLine
    Friend WithEvents JalnorexLine175 As JalnorexLine
    Friend WithEvents JalnorexLine182 As JalnorexLine
    Friend WithEvents JalnorexLine180 As JalnorexLine

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart20()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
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
        '
        'txtHeadDaiName
        '
        Me.txtHeadDaiName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtHeadDaiName.Location = New System.Drawing.Point(52, 300)
        Me.txtHeadDaiName.MaxLength = 30
        Me.txtHeadDaiName.Name = "txtHeadDaiName"
        Me.txtHeadDaiName.ReadOnly = True
        Me.txtHeadDaiName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHeadDaiName.Size = New System.Drawing.Size(186, 20)
        Me.txtHeadDaiName.TabIndex = 15
        Me.txtHeadDaiName.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        '
        'lblHeadDaiName
        '
        Appearance1.TextHAlignAsString = "Center"
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblHeadDaiName.Appearance = Appearance1
        Me.lblHeadDaiName.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHeadDaiName.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHeadDaiName.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHeadDaiName.Location = New System.Drawing.Point(4, 295)
        Me.lblHeadDaiName.Name = "lblHeadDaiName"
        Me.lblHeadDaiName.Size = New System.Drawing.Size(44, 26)
        Me.lblHeadDaiName.TabIndex = 1693
        Me.lblHeadDaiName.Text = "代表者" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "氏　名"
        '
        'txtHeadDaiFuri
        '
        Me.txtHeadDaiFuri.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHeadDaiFuri.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHeadDaiFuri.Format = "H"
        Me.txtHeadDaiFuri.HighlightText = True
        Me.txtHeadDaiFuri.ImeMode = System.Windows.Forms.ImeMode.KatakanaHalf
        Me.txtHeadDaiFuri.Location = New System.Drawing.Point(52, 276)
        Me.txtHeadDaiFuri.MaxLength = 30
        Me.txtHeadDaiFuri.Name = "txtHeadDaiFuri"
        Me.txtHeadDaiFuri.ReadOnly = True
        Me.txtHeadDaiFuri.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHeadDaiFuri.Size = New System.Drawing.Size(186, 20)
        Me.txtHeadDaiFuri.TabIndex = 14
        Me.txtHeadDaiFuri.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        '
        'lblHeadDaiFuri
        '
        Appearance2.TextHAlignAsString = "Center"
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblHeadDaiFuri.Appearance = Appearance2
        Me.lblHeadDaiFuri.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHeadDaiFuri.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHeadDaiFuri.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHeadDaiFuri.Location = New System.Drawing.Point(4, 277)
        Me.lblHeadDaiFuri.Name = "lblHeadDaiFuri"
        Me.lblHeadDaiFuri.Size = New System.Drawing.Size(44, 18)
        Me.lblHeadDaiFuri.TabIndex = 1691
        Me.lblHeadDaiFuri.Text = "(ﾌﾘｶﾞﾅ)"
        '
        'lblHeadHojinFuri
        '
        Appearance3.TextHAlignAsString = "Center"
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblHeadHojinFuri.Appearance = Appearance3
        Me.lblHeadHojinFuri.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHeadHojinFuri.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHeadHojinFuri.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHeadHojinFuri.Location = New System.Drawing.Point(4, 222)
        Me.lblHeadHojinFuri.Name = "lblHeadHojinFuri"
        Me.lblHeadHojinFuri.Size = New System.Drawing.Size(44, 18)
        Me.lblHeadHojinFuri.TabIndex = 1688
        Me.lblHeadHojinFuri.Text = "(ﾌﾘｶﾞﾅ)"
        '
        'lblHeadHonjiName
        '
        Appearance4.TextHAlignAsString = "Center"
        Appearance4.TextVAlignAsString = "Middle"
        Me.lblHeadHonjiName.Appearance = Appearance4
        Me.lblHeadHonjiName.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHeadHonjiName.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHeadHonjiName.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHeadHonjiName.Location = New System.Drawing.Point(4, 240)
        Me.lblHeadHonjiName.Name = "lblHeadHonjiName"
        Me.lblHeadHonjiName.Size = New System.Drawing.Size(44, 24)
        Me.lblHeadHonjiName.TabIndex = 1687
        Me.lblHeadHonjiName.Text = "法人名"
        '
        'txtHeadHojinFuri
        '
        Me.txtHeadHojinFuri.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHeadHojinFuri.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHeadHojinFuri.Format = "H"
        Me.txtHeadHojinFuri.HighlightText = True
        Me.txtHeadHojinFuri.ImeMode = System.Windows.Forms.ImeMode.KatakanaHalf
        Me.txtHeadHojinFuri.Location = New System.Drawing.Point(52, 220)
        Me.txtHeadHojinFuri.MaxLength = 40
        Me.txtHeadHojinFuri.Name = "txtHeadHojinFuri"
        Me.txtHeadHojinFuri.ReadOnly = True
        Me.txtHeadHojinFuri.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHeadHojinFuri.Size = New System.Drawing.Size(288, 20)
        Me.txtHeadHojinFuri.TabIndex = 12
        Me.txtHeadHojinFuri.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        '
        'JalnorexLine35
        '
        Me.JalnorexLine35.LineType = CType(1, Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes)
        Me.JalnorexLine35.Location = New System.Drawing.Point(0, 271)
        Me.JalnorexLine35.Name = "JalnorexLine35"
        Me.JalnorexLine35.Size = New System.Drawing.Size(500, 1)
        Me.JalnorexLine35.TabIndex = 1680
        Me.JalnorexLine35.TabStop = False
        '
        'JalnorexLine32
        '
        Me.JalnorexLine32.LineType = CType(2, Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes)
        Me.JalnorexLine32.Location = New System.Drawing.Point(500, 122)
        Me.JalnorexLine32.Name = "JalnorexLine32"
        Me.JalnorexLine32.Size = New System.Drawing.Size(1, 203)
        Me.JalnorexLine32.TabIndex = 1672
        Me.JalnorexLine32.TabStop = False
        '
        'txtHeadShumoku
        '
        Me.txtHeadShumoku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHeadShumoku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHeadShumoku.HighlightText = True
        Me.txtHeadShumoku.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtHeadShumoku.Location = New System.Drawing.Point(568, 126)
        Me.txtHeadShumoku.MaxLength = 34
        Me.txtHeadShumoku.Name = "txtHeadShumoku"
        Me.txtHeadShumoku.ReadOnly = True
        Me.txtHeadShumoku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHeadShumoku.Size = New System.Drawing.Size(252, 20)
        Me.txtHeadShumoku.TabIndex = 18
        Me.txtHeadShumoku.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        '
        'lblHeadShumoku
        '
        Appearance5.TextHAlignAsString = "Center"
        Appearance5.TextVAlignAsString = "Middle"
        Me.lblHeadShumoku.Appearance = Appearance5
        Me.lblHeadShumoku.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHeadShumoku.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHeadShumoku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHeadShumoku.Location = New System.Drawing.Point(508, 126)
        Me.lblHeadShumoku.Name = "lblHeadShumoku"
        Me.lblHeadShumoku.Size = New System.Drawing.Size(56, 20)
        Me.lblHeadShumoku.TabIndex = 1670
        Me.lblHeadShumoku.Text = "事業種目"
        '
        'JalnorexLine31
        '
        Me.JalnorexLine31.LineType = CType(2, Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes)
        Me.JalnorexLine31.Location = New System.Drawing.Point(48, 122)
        Me.JalnorexLine31.Name = "JalnorexLine31"
        Me.JalnorexLine31.Size = New System.Drawing.Size(1, 203)
        Me.JalnorexLine31.TabIndex = 1669
        Me.JalnorexLine31.TabStop = False
        '
        'JalnorexLine27
        '
        Me.JalnorexLine27.LineType = CType(2, Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes)
        Me.JalnorexLine27.Location = New System.Drawing.Point(416, 74)
        Me.JalnorexLine27.Name = "JalnorexLine27"
        Me.JalnorexLine27.Size = New System.Drawing.Size(1, 48)
        Me.JalnorexLine27.TabIndex = 1660
        Me.JalnorexLine27.TabStop = False
        '
        'lblHeadHojinZei
        '
        Appearance6.TextHAlignAsString = "Center"
        Appearance6.TextVAlignAsString = "Middle"
        Me.lblHeadHojinZei.Appearance = Appearance6
        Me.lblHeadHojinZei.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHeadHojinZei.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHeadHojinZei.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHeadHojinZei.Location = New System.Drawing.Point(418, 97)
        Me.lblHeadHojinZei.Name = "lblHeadHojinZei"
        Me.lblHeadHojinZei.Size = New System.Drawing.Size(48, 23)
        Me.lblHeadHojinZei.TabIndex = 1659
        Me.lblHeadHojinZei.Text = "法人税の" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　平成"
        '
        'JalnorexLine21
        '
        Me.JalnorexLine21.LineType = CType(2, Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes)
        Me.JalnorexLine21.Location = New System.Drawing.Point(569, 94)
        Me.JalnorexLine21.Name = "JalnorexLine21"
        Me.JalnorexLine21.Size = New System.Drawing.Size(1, 28)
        Me.JalnorexLine21.TabIndex = 1655
        Me.JalnorexLine21.TabStop = False
        '
        'lblShinkokuKisoDateYear
        '
        Appearance7.TextHAlignAsString = "Center"
        Appearance7.TextVAlignAsString = "Middle"
        Me.lblShinkokuKisoDateYear.Appearance = Appearance7
        Me.lblShinkokuKisoDateYear.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblShinkokuKisoDateYear.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblShinkokuKisoDateYear.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShinkokuKisoDateYear.Location = New System.Drawing.Point(486, 98)
        Me.lblShinkokuKisoDateYear.Name = "lblShinkokuKisoDateYear"
        Me.lblShinkokuKisoDateYear.Size = New System.Drawing.Size(15, 12)
        Me.lblShinkokuKisoDateYear.TabIndex = 1654
        Me.lblShinkokuKisoDateYear.Text = "年"
        '
        'JalnorexLine23
        '
        Me.JalnorexLine23.LineType = CType(2, Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes)
        Me.JalnorexLine23.Location = New System.Drawing.Point(787, 94)
        Me.JalnorexLine23.Name = "JalnorexLine23"
        Me.JalnorexLine23.Size = New System.Drawing.Size(1, 28)
        Me.JalnorexLine23.TabIndex = 1653
        Me.JalnorexLine23.TabStop = False
        '
        'JalnorexLine22
        '
        Me.JalnorexLine22.LineType = CType(2, Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes)
        Me.JalnorexLine22.Location = New System.Drawing.Point(752, 94)
        Me.JalnorexLine22.Name = "JalnorexLine22"
        Me.JalnorexLine22.Size = New System.Drawing.Size(1, 28)
        Me.JalnorexLine22.TabIndex = 1652
        Me.JalnorexLine22.TabStop = False
        '
        'JalnorexLine15
        '
        Me.JalnorexLine15.LineType = CType(2, Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes)
        Me.JalnorexLine15.Location = New System.Drawing.Point(716, 75)
        Me.JalnorexLine15.Name = "JalnorexLine15"
        Me.JalnorexLine15.Size = New System.Drawing.Size(1, 47)
        Me.JalnorexLine15.TabIndex = 1646
        Me.JalnorexLine15.TabStop = False
        '
        'JalnorexLine4
        '
        Me.JalnorexLine4.LineType = CType(1, Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes)
        Me.JalnorexLine4.Location = New System.Drawing.Point(298, 94)
        Me.JalnorexLine4.Name = "JalnorexLine4"
        Me.JalnorexLine4.Size = New System.Drawing.Size(526, 1)
        Me.JalnorexLine4.TabIndex = 1643
        Me.JalnorexLine4.TabStop = False
        '
        'lblHeadShinkokuYMD
        '
        Appearance8.TextHAlignAsString = "Center"
        Appearance8.TextVAlignAsString = "Middle"
        Me.lblHeadShinkokuYMD.Appearance = Appearance8
        Me.lblHeadShinkokuYMD.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHeadShinkokuYMD.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHeadShinkokuYMD.Enabled = False
        Me.lblHeadShinkokuYMD.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHeadShinkokuYMD.Location = New System.Drawing.Point(716, 80)
        Me.lblHeadShinkokuYMD.Name = "lblHeadShinkokuYMD"
        Me.lblHeadShinkokuYMD.Size = New System.Drawing.Size(104, 12)
        Me.lblHeadShinkokuYMD.TabIndex = 1642
        Me.lblHeadShinkokuYMD.Text = "申告年月日"
        '
        'lblHeadKiso
        '
        Appearance9.TextHAlignAsString = "Center"
        Appearance9.TextVAlignAsString = "Middle"
        Me.lblHeadKiso.Appearance = Appearance9
        Me.lblHeadKiso.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHeadKiso.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHeadKiso.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHeadKiso.Location = New System.Drawing.Point(417, 80)
        Me.lblHeadKiso.Name = "lblHeadKiso"
        Me.lblHeadKiso.Size = New System.Drawing.Size(299, 12)
        Me.lblHeadKiso.TabIndex = 1640
        Me.lblHeadKiso.Text = "この申告の基礎"
        '
        'lblHeadTono
        '
        Appearance10.TextHAlignAsString = "Center"
        Appearance10.TextVAlignAsString = "Middle"
        Me.lblHeadTono.Appearance = Appearance10
        Me.lblHeadTono.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHeadTono.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHeadTono.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHeadTono.Location = New System.Drawing.Point(208, 80)
        Me.lblHeadTono.Name = "lblHeadTono"
        Me.lblHeadTono.Size = New System.Drawing.Size(16, 18)
        Me.lblHeadTono.TabIndex = 1639
        Me.lblHeadTono.Text = "殿"
        '
        'JalnorexLine12
        '
        Me.JalnorexLine12.LineType = CType(16, Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes)
        Me.JalnorexLine12.Location = New System.Drawing.Point(680, 27)
        Me.JalnorexLine12.Name = "JalnorexLine12"
        Me.JalnorexLine12.Size = New System.Drawing.Size(80, 48)
        Me.JalnorexLine12.TabIndex = 1636
        Me.JalnorexLine12.TabStop = False
        '
        'JalnorexLine5
        '
        Me.JalnorexLine5.LineType = CType(2, Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes)
        Me.JalnorexLine5.LineWidth = 2
        Me.JalnorexLine5.Location = New System.Drawing.Point(416, 27)
        Me.JalnorexLine5.Name = "JalnorexLine5"
        Me.JalnorexLine5.Size = New System.Drawing.Size(2, 48)
        Me.JalnorexLine5.TabIndex = 1631
        Me.JalnorexLine5.TabStop = False
        '
        'lblHeadShinkokuKbn
        '
        Appearance11.TextHAlignAsString = "Center"
        Appearance11.TextVAlignAsString = "Middle"
        Me.lblHeadShinkokuKbn.Appearance = Appearance11
        Me.lblHeadShinkokuKbn.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHeadShinkokuKbn.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHeadShinkokuKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHeadShinkokuKbn.Location = New System.Drawing.Point(767, 32)
        Me.lblHeadShinkokuKbn.Name = "lblHeadShinkokuKbn"
        Me.lblHeadShinkokuKbn.Size = New System.Drawing.Size(52, 12)
        Me.lblHeadShinkokuKbn.TabIndex = 1629
        Me.lblHeadShinkokuKbn.Text = "申告区分"
        '
        'lblHeadKbn
        '
        Appearance12.TextHAlignAsString = "Center"
        Appearance12.TextVAlignAsString = "Middle"
        Me.lblHeadKbn.Appearance = Appearance12
        Me.lblHeadKbn.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHeadKbn.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHeadKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHeadKbn.Location = New System.Drawing.Point(652, 32)
        Me.lblHeadKbn.Name = "lblHeadKbn"
        Me.lblHeadKbn.Size = New System.Drawing.Size(26, 12)
        Me.lblHeadKbn.TabIndex = 1627
        Me.lblHeadKbn.Text = "区分"
        '
        'lblHeadJimusho
        '
        Appearance13.TextHAlignAsString = "Center"
        Appearance13.TextVAlignAsString = "Middle"
        Me.lblHeadJimusho.Appearance = Appearance13
        Me.lblHeadJimusho.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHeadJimusho.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHeadJimusho.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHeadJimusho.Location = New System.Drawing.Point(609, 32)
        Me.lblHeadJimusho.Name = "lblHeadJimusho"
        Me.lblHeadJimusho.Size = New System.Drawing.Size(39, 12)
        Me.lblHeadJimusho.TabIndex = 1626
        Me.lblHeadJimusho.Text = "事務所"
        '
        'lblHeadShori1
        '
        Appearance14.TextHAlignAsString = "Center"
        Appearance14.TextVAlignAsString = "Middle"
        Me.lblHeadShori1.Appearance = Appearance14
        Me.lblHeadShori1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHeadShori1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHeadShori1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHeadShori1.Location = New System.Drawing.Point(419, 30)
        Me.lblHeadShori1.Name = "lblHeadShori1"
        Me.lblHeadShori1.Size = New System.Drawing.Size(28, 40)
        Me.lblHeadShori1.TabIndex = 1624
        Me.lblHeadShori1.Text = "※" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "処理" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "事項"
        '
        'txtHeadJimusho
        '
        Me.txtHeadJimusho.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHeadJimusho.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHeadJimusho.Format = "H"
        Me.txtHeadJimusho.HighlightText = True
        Me.txtHeadJimusho.ImeMode = System.Windows.Forms.ImeMode.KatakanaHalf
        Me.txtHeadJimusho.Location = New System.Drawing.Point(612, 50)
        Me.txtHeadJimusho.MaxLength = 3
        Me.txtHeadJimusho.Name = "txtHeadJimusho"
        Me.txtHeadJimusho.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHeadJimusho.Size = New System.Drawing.Size(32, 20)
        Me.txtHeadJimusho.TabIndex = 6
        Me.txtHeadJimusho.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        '
        'JalnorexLine2
        '
        Me.JalnorexLine2.LineType = CType(1, Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes)
        Me.JalnorexLine2.LineWidth = 2
        Me.JalnorexLine2.Location = New System.Drawing.Point(416, 26)
        Me.JalnorexLine2.Name = "JalnorexLine2"
        Me.JalnorexLine2.Size = New System.Drawing.Size(408, 2)
        Me.JalnorexLine2.TabIndex = 1619
        Me.JalnorexLine2.TabStop = False
        '
        'txtHeadShinkokuKbn
        '
        Me.txtHeadShinkokuKbn.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHeadShinkokuKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHeadShinkokuKbn.Format = "H"
        Me.txtHeadShinkokuKbn.HighlightText = True
        Me.txtHeadShinkokuKbn.ImeMode = System.Windows.Forms.ImeMode.KatakanaHalf
        Me.txtHeadShinkokuKbn.Location = New System.Drawing.Point(776, 50)
        Me.txtHeadShinkokuKbn.MaxLength = 3
        Me.txtHeadShinkokuKbn.Name = "txtHeadShinkokuKbn"
        Me.txtHeadShinkokuKbn.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHeadShinkokuKbn.Size = New System.Drawing.Size(32, 20)
        Me.txtHeadShinkokuKbn.TabIndex = 8
        Me.txtHeadShinkokuKbn.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        '
        'txtKazeiKin44
        '
        Me.txtKazeiKin44.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiKin44.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiKin44.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtKazeiKin44.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKazeiKin44.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiKin44.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKazeiKin44.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKazeiKin44.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiKin44.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKazeiKin44.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKazeiKin44.Location = New System.Drawing.Point(188, 759)
        Me.txtKazeiKin44.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKazeiKin44.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKazeiKin44.Name = "txtKazeiKin44"
        Me.txtKazeiKin44.ReadOnly = True
        Me.txtKazeiKin44.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKazeiKin44.Size = New System.Drawing.Size(108, 20)
        Me.txtKazeiKin44.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiKin44.TabIndex = 85
        Me.txtKazeiKin44.TabStop = False
        Me.txtKazeiKin44.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtKazeiKin44.Value = Nothing
        '
        'lblHeadAddress
        '
        Appearance15.TextHAlignAsString = "Center"
        Appearance15.TextVAlignAsString = "Middle"
        Me.lblHeadAddress.Appearance = Appearance15
        Me.lblHeadAddress.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHeadAddress.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHeadAddress.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHeadAddress.Location = New System.Drawing.Point(4, 144)
        Me.lblHeadAddress.Name = "lblHeadAddress"
        Me.lblHeadAddress.Size = New System.Drawing.Size(44, 20)
        Me.lblHeadAddress.TabIndex = 1595
        Me.lblHeadAddress.Text = "所在地"
        '
        'lblHeadAddress2
        '
        Appearance16.TextHAlignAsString = "Center"
        Appearance16.TextVAlignAsString = "Middle"
        Me.lblHeadAddress2.Appearance = Appearance16
        Me.lblHeadAddress2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHeadAddress2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHeadAddress2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHeadAddress2.Location = New System.Drawing.Point(4, 168)
        Me.lblHeadAddress2.Name = "lblHeadAddress2"
        Me.lblHeadAddress2.Size = New System.Drawing.Size(44, 20)
        Me.lblHeadAddress2.TabIndex = 1596
        Me.lblHeadAddress2.Text = "(本社)"
        '
        'JalnorexLine17
        '
        Me.JalnorexLine17.LineType = CType(1, Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes)
        Me.JalnorexLine17.Location = New System.Drawing.Point(0, 208)
        Me.JalnorexLine17.Name = "JalnorexLine17"
        Me.JalnorexLine17.Size = New System.Drawing.Size(500, 1)
        Me.JalnorexLine17.TabIndex = 1594
        Me.JalnorexLine17.TabStop = False
        '
        'JalnorexLine16
        '
        Me.JalnorexLine16.LineType = CType(1, Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes)
        Me.JalnorexLine16.Location = New System.Drawing.Point(500, 150)
        Me.JalnorexLine16.Name = "JalnorexLine16"
        Me.JalnorexLine16.Size = New System.Drawing.Size(324, 1)
        Me.JalnorexLine16.TabIndex = 1593
        Me.JalnorexLine16.TabStop = False
        '
        'JalnorexLine92
        '
        Me.JalnorexLine92.LineType = CType(2, Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes)
        Me.JalnorexLine92.LineWidth = 2
        Me.JalnorexLine92.Location = New System.Drawing.Point(824, 26)
        Me.JalnorexLine92.Name = "JalnorexLine92"
        Me.JalnorexLine92.Size = New System.Drawing.Size(2, 299)
        Me.JalnorexLine92.TabIndex = 1426
        Me.JalnorexLine92.TabStop = False
        '
        'JalnorexLine11
        '
        Me.JalnorexLine11.LineType = CType(2, Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes)
        Me.JalnorexLine11.LineWidth = 2
        Me.JalnorexLine11.Location = New System.Drawing.Point(0, 75)
        Me.JalnorexLine11.Name = "JalnorexLine11"
        Me.JalnorexLine11.Size = New System.Drawing.Size(2, 250)
        Me.JalnorexLine11.TabIndex = 1177
        Me.JalnorexLine11.TabStop = False
        '
        'JalnorexLine1
        '
        Me.JalnorexLine1.LineType = CType(1, Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes)
        Me.JalnorexLine1.LineWidth = 2
        Me.JalnorexLine1.Location = New System.Drawing.Point(0, 74)
        Me.JalnorexLine1.Name = "JalnorexLine1"
        Me.JalnorexLine1.Size = New System.Drawing.Size(418, 2)
        Me.JalnorexLine1.TabIndex = 1176
        Me.JalnorexLine1.TabStop = False
        '
        'lblHojinZeiEncho
        '
        Appearance17.TextVAlignAsString = "Middle"
        Me.lblHojinZeiEncho.Appearance = Appearance17
        Me.lblHojinZeiEncho.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHojinZeiEncho.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHojinZeiEncho.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHojinZeiEncho.Location = New System.Drawing.Point(767, 1436)
        Me.lblHojinZeiEncho.Name = "lblHojinZeiEncho"
        Me.lblHojinZeiEncho.Size = New System.Drawing.Size(35, 34)
        Me.lblHojinZeiEncho.TabIndex = 2032
        Me.lblHojinZeiEncho.Text = "法人税"
        '
        'lblPlate2
        '
        Appearance18.TextHAlignAsString = "Center"
        Appearance18.TextVAlignAsString = "Middle"
        Me.lblPlate2.Appearance = Appearance18
        Me.lblPlate2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.lblPlate2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblPlate2.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblPlate2.Location = New System.Drawing.Point(0, 326)
        Me.lblPlate2.Name = "lblPlate2"
        Me.lblPlate2.Size = New System.Drawing.Size(825, 48)
        Me.lblPlate2.TabIndex = 2235
        '
        'JalnorexLine174
        '
        Me.JalnorexLine174.LineType = CType(8, Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes)
        Me.JalnorexLine174.Location = New System.Drawing.Point(299, 401)
        Me.JalnorexLine174.Name = "JalnorexLine174"
        Me.JalnorexLine174.Size = New System.Drawing.Size(89, 32)
        Me.JalnorexLine174.TabIndex = 2138
        Me.JalnorexLine174.TabStop = False
        '
        'JalnorexLine179
        '
        Me.JalnorexLine179.LineType = CType(8, Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes)
        Me.JalnorexLine179.Location = New System.Drawing.Point(386, 401)
        Me.JalnorexLine179.Name = "JalnorexLine179"
        Me.JalnorexLine179.Size = New System.Drawing.Size(118, 32)
        Me.JalnorexLine179.TabIndex = 2143
        Me.JalnorexLine179.TabStop = False
        '
        'JalnorexLine178
        '
        Me.JalnorexLine178.LineType = CType(8, Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes)
        Me.JalnorexLine178.Location = New System.Drawing.Point(299, 721)
        Me.JalnorexLine178.Name = "JalnorexLine178"
        Me.JalnorexLine178.Size = New System.Drawing.Size(89, 32)
        Me.JalnorexLine178.TabIndex = 2142
        Me.JalnorexLine178.TabStop = False
        '
        'JalnorexLine177
        '
        Me.JalnorexLine177.LineType = CType(8, Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes)
        Me.JalnorexLine177.Location = New System.Drawing.Point(299, 657)
        Me.JalnorexLine177.Name = "JalnorexLine177"
        Me.JalnorexLine177.Size = New System.Drawing.Size(89, 32)
        Me.JalnorexLine177.TabIndex = 2141
        Me.JalnorexLine177.TabStop = False
        '
        'JalnorexLine176
        '
        Me.JalnorexLine176.LineType = CType(8, Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes)
        Me.JalnorexLine176.Location = New System.Drawing.Point(299, 593)
        Me.JalnorexLine176.Name = "JalnorexLine176"
        Me.JalnorexLine176.Size = New System.Drawing.Size(89, 32)
        Me.JalnorexLine176.TabIndex = 2140
        Me.JalnorexLine176.TabStop = False
        '
        'JalnorexLine175
        '
        Me.JalnorexLine175.LineType = CType(8, Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes)
        Me.JalnorexLine175.Location = New System.Drawing.Point(299, 529)
        Me.JalnorexLine175.Name = "JalnorexLine175"
        Me.JalnorexLine175.Size = New System.Drawing.Size(89, 32)
        Me.JalnorexLine175.TabIndex = 2139
        Me.JalnorexLine175.TabStop = False
        '
        'JalnorexLine182
        '
        Me.JalnorexLine182.LineType = CType(8, Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes)
        Me.JalnorexLine182.Location = New System.Drawing.Point(386, 721)
        Me.JalnorexLine182.Name = "JalnorexLine182"
        Me.JalnorexLine182.Size = New System.Drawing.Size(118, 32)
        Me.JalnorexLine182.TabIndex = 2147
        Me.JalnorexLine182.TabStop = False
        '
        'JalnorexLine180
        '
        Me.JalnorexLine180.LineType = CType(8, Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes)
        Me.JalnorexLine180.Location = New System.Drawing.Point(386, 657)
        Me.JalnorexLine180.Name = "JalnorexLine180"
        Me.JalnorexLine180.Size = New System.Drawing.Size(118, 32)
        Me.JalnorexLine180.TabIndex = 2146
    End Sub

End Class

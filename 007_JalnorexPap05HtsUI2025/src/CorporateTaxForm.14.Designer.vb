Partial Public Class frmHtsC20
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart15()
        Dim Appearance172 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance82 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance57 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance58 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance133 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance173 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance111 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance138 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance139 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'JalnorexLine122
        '
        Me.JalnorexLine122.Size = New System.Drawing.Size(823, 2)
        Me.JalnorexLine122.TabIndex = 1707
        Me.JalnorexLine122.TabStop = False
        '
        'lblDaihyoName2
        '
        Appearance172.TextHAlignAsString = "Center"
        Appearance172.TextVAlignAsString = "Middle"
        Me.lblDaihyoName2.Appearance = Appearance172
        Me.lblDaihyoName2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDaihyoName2.JustifyFull = True
        Me.lblDaihyoName2.Location = New System.Drawing.Point(3, 246)
        Me.lblDaihyoName2.Name = "lblDaihyoName2"
        Me.lblDaihyoName2.Size = New System.Drawing.Size(48, 15)
        Me.lblDaihyoName2.TabIndex = 1706
        Me.lblDaihyoName2.Text = "氏名"
        '
        'lblDaihyoName1
        '
        Appearance26.TextHAlignAsString = "Center"
        Appearance26.TextVAlignAsString = "Middle"
        Me.lblDaihyoName1.Appearance = Appearance26
        Me.lblDaihyoName1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDaihyoName1.JustifyFull = True
        Me.lblDaihyoName1.Location = New System.Drawing.Point(3, 231)
        Me.lblDaihyoName1.Name = "lblDaihyoName1"
        Me.lblDaihyoName1.Size = New System.Drawing.Size(48, 15)
        Me.lblDaihyoName1.TabIndex = 1701
        Me.lblDaihyoName1.Text = "代表者"
        '
        'txtDaihyoName
        '
        Me.txtDaihyoName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtDaihyoName.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDaihyoName.HighlightText = True
        Me.txtDaihyoName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtDaihyoName.Location = New System.Drawing.Point(56, 238)
        Me.txtDaihyoName.MaxLength = 30
        Me.txtDaihyoName.Name = "txtDaihyoName"
        Me.txtDaihyoName.ReadOnly = True
        Me.txtDaihyoName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtDaihyoName.Size = New System.Drawing.Size(160, 21)
        Me.txtDaihyoName.TabIndex = 13
        Me.txtDaihyoName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        '
        'JalnorexLine121
        '
        Me.JalnorexLine121.LineStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.JalnorexLine121.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Slanted
        Me.JalnorexLine121.Location = New System.Drawing.Point(54, 234)
        Me.JalnorexLine121.Name = "JalnorexLine121"
        Me.JalnorexLine121.Size = New System.Drawing.Size(168, 1)
        Me.JalnorexLine121.TabIndex = 1703
        Me.JalnorexLine121.TabStop = False
        '
        'txtDaihyoFrigana
        '
        Me.txtDaihyoFrigana.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtDaihyoFrigana.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDaihyoFrigana.Format = "H"
        Me.txtDaihyoFrigana.HighlightText = True
        Me.txtDaihyoFrigana.ImeMode = System.Windows.Forms.ImeMode.KatakanaHalf
        Me.txtDaihyoFrigana.Location = New System.Drawing.Point(56, 210)
        Me.txtDaihyoFrigana.MaxLength = 30
        Me.txtDaihyoFrigana.Name = "txtDaihyoFrigana"
        Me.txtDaihyoFrigana.ReadOnly = True
        Me.txtDaihyoFrigana.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtDaihyoFrigana.Size = New System.Drawing.Size(160, 21)
        Me.txtDaihyoFrigana.TabIndex = 12
        Me.txtDaihyoFrigana.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        '
        'lblDaihyoFrigana
        '
        Appearance13.TextHAlignAsString = "Center"
        Appearance13.TextVAlignAsString = "Middle"
        Me.lblDaihyoFrigana.Appearance = Appearance13
        Me.lblDaihyoFrigana.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDaihyoFrigana.JustifyFull = True
        Me.lblDaihyoFrigana.Location = New System.Drawing.Point(3, 209)
        Me.lblDaihyoFrigana.Name = "lblDaihyoFrigana"
        Me.lblDaihyoFrigana.Size = New System.Drawing.Size(48, 22)
        Me.lblDaihyoFrigana.TabIndex = 1700
        Me.lblDaihyoFrigana.Text = "(ﾌﾘｶﾞﾅ)"
        '
        'lblHojinName
        '
        Appearance57.TextHAlignAsString = "Center"
        Appearance57.TextVAlignAsString = "Middle"
        Me.lblHojinName.Appearance = Appearance57
        Me.lblHojinName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHojinName.JustifyFull = True
        Me.lblHojinName.Location = New System.Drawing.Point(3, 181)
        Me.lblHojinName.Name = "lblHojinName"
        Me.lblHojinName.Size = New System.Drawing.Size(48, 24)
        Me.lblHojinName.TabIndex = 1694
        Me.lblHojinName.Text = "法人名"
        '
        'JalnorexLine115
        '
        Me.JalnorexLine115.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Slanted
        Me.JalnorexLine115.Location = New System.Drawing.Point(2, 207)
        Me.JalnorexLine115.Name = "JalnorexLine115"
        Me.JalnorexLine115.Size = New System.Drawing.Size(820, 1)
        Me.JalnorexLine115.TabIndex = 1699
        Me.JalnorexLine115.TabStop = False
        '
        'JalnorexLine17
        '
        Me.JalnorexLine17.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Slanted
        Me.JalnorexLine17.Location = New System.Drawing.Point(2, 152)
        Me.JalnorexLine17.Name = "JalnorexLine17"
        Me.JalnorexLine17.Size = New System.Drawing.Size(450, 1)
        Me.JalnorexLine17.TabIndex = 1647
        Me.JalnorexLine17.TabStop = False
        '
        'txtHojinName
        '
        Me.txtHojinName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHojinName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHojinName.HighlightText = True
        Me.txtHojinName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtHojinName.Location = New System.Drawing.Point(56, 183)
        Me.txtHojinName.MaxLength = 40
        Me.txtHojinName.Name = "txtHojinName"
        Me.txtHojinName.ReadOnly = True
        Me.txtHojinName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHojinName.Size = New System.Drawing.Size(324, 21)
        Me.txtHojinName.TabIndex = 11
        Me.txtHojinName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        '
        'JalnorexLine18
        '
        Me.JalnorexLine18.LineStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.JalnorexLine18.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Slanted
        Me.JalnorexLine18.Location = New System.Drawing.Point(54, 179)
        Me.JalnorexLine18.Name = "JalnorexLine18"
        Me.JalnorexLine18.Size = New System.Drawing.Size(397, 1)
        Me.JalnorexLine18.TabIndex = 1697
        Me.JalnorexLine18.TabStop = False
        '
        'txtHojinFurigana
        '
        Me.txtHojinFurigana.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHojinFurigana.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHojinFurigana.Format = "H"
        Me.txtHojinFurigana.HighlightText = True
        Me.txtHojinFurigana.ImeMode = System.Windows.Forms.ImeMode.KatakanaHalf
        Me.txtHojinFurigana.Location = New System.Drawing.Point(56, 156)
        Me.txtHojinFurigana.MaxLength = 40
        Me.txtHojinFurigana.Name = "txtHojinFurigana"
        Me.txtHojinFurigana.ReadOnly = True
        Me.txtHojinFurigana.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHojinFurigana.Size = New System.Drawing.Size(324, 20)
        Me.txtHojinFurigana.TabIndex = 10
        Me.txtHojinFurigana.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        '
        'lblHojinFurigana
        '
        Appearance14.TextHAlignAsString = "Center"
        Appearance14.TextVAlignAsString = "Middle"
        Me.lblHojinFurigana.Appearance = Appearance14
        Me.lblHojinFurigana.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHojinFurigana.JustifyFull = True
        Me.lblHojinFurigana.Location = New System.Drawing.Point(3, 155)
        Me.lblHojinFurigana.Name = "lblHojinFurigana"
        Me.lblHojinFurigana.Size = New System.Drawing.Size(48, 22)
        Me.lblHojinFurigana.TabIndex = 1693
        Me.lblHojinFurigana.Text = "(ﾌﾘｶﾞﾅ)"
        '
        'lblShozaiti1
        '
        Appearance16.TextHAlignAsString = "Center"
        Appearance16.TextVAlignAsString = "Middle"
        Me.lblShozaiti1.Appearance = Appearance16
        Me.lblShozaiti1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShozaiti1.JustifyFull = True
        Me.lblShozaiti1.Location = New System.Drawing.Point(3, 68)
        Me.lblShozaiti1.Name = "lblShozaiti1"
        Me.lblShozaiti1.Size = New System.Drawing.Size(48, 21)
        Me.lblShozaiti1.TabIndex = 1645
        Me.lblShozaiti1.Text = "所在地"
        '
        'lblShozaiti2
        '
        Appearance133.TextHAlignAsString = "Left"
        Appearance133.TextVAlignAsString = "Middle"
        Me.lblShozaiti2.Appearance = Appearance133
        Me.lblShozaiti2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblShozaiti2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblShozaiti2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShozaiti2.JustifyFull = True
        Me.lblShozaiti2.Location = New System.Drawing.Point(3, 96)
        Me.lblShozaiti2.Name = "lblShozaiti2"
        Me.lblShozaiti2.Size = New System.Drawing.Size(48, 19)
        Me.lblShozaiti2.TabIndex = 1641
        Me.lblShozaiti2.Text = "(本社)"
        '
        'cboTeishutsusakiName
        '
        Me.cboTeishutsusakiName.AutoDropDown = True
        Me.cboTeishutsusakiName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboTeishutsusakiName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.cboTeishutsusakiName.Location = New System.Drawing.Point(8, 8)
        Me.cboTeishutsusakiName.MaxDropDownItems = 15
        Me.cboTeishutsusakiName.Name = "cboTeishutsusakiName"
        Me.cboTeishutsusakiName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.cboTeishutsusakiName.Size = New System.Drawing.Size(264, 20)
        Me.cboTeishutsusakiName.TabIndex = 1
        Me.cboTeishutsusakiName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.cboTeishutsusakiName.Value = ""
        '
        'JalnorexLine15
        '
        Me.JalnorexLine15.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Slanted
        Me.JalnorexLine15.Location = New System.Drawing.Point(2, 59)
        Me.JalnorexLine15.Name = "JalnorexLine15"
        Me.JalnorexLine15.Size = New System.Drawing.Size(820, 1)
        Me.JalnorexLine15.TabIndex = 7
        Me.JalnorexLine15.TabStop = False
        '
        'JalnorexLine13
        '
        Me.JalnorexLine13.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Dottet
        Me.JalnorexLine13.LineWidth = 2
        Me.JalnorexLine13.Location = New System.Drawing.Point(1, 2)
        Me.JalnorexLine13.Name = "JalnorexLine13"
        Me.JalnorexLine13.Size = New System.Drawing.Size(2, 260)
        Me.JalnorexLine13.TabIndex = 5
        Me.JalnorexLine13.TabStop = False
        '
        'JalnorexLine12
        '
        Me.JalnorexLine12.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Slanted
        Me.JalnorexLine12.LineWidth = 2
        Me.JalnorexLine12.Location = New System.Drawing.Point(1, 1)
        Me.JalnorexLine12.Name = "JalnorexLine12"
        Me.JalnorexLine12.Size = New System.Drawing.Size(822, 2)
        Me.JalnorexLine12.TabIndex = 4
        Me.JalnorexLine12.TabStop = False
        '
        'JalnorexLine16
        '
        Me.JalnorexLine16.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Dottet
        Me.JalnorexLine16.Location = New System.Drawing.Point(53, 59)
        Me.JalnorexLine16.Name = "JalnorexLine16"
        Me.JalnorexLine16.Size = New System.Drawing.Size(1, 203)
        Me.JalnorexLine16.TabIndex = 1646
        Me.JalnorexLine16.TabStop = False
        '
        'JalnorexLine123
        '
        Me.JalnorexLine123.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Dottet
        Me.JalnorexLine123.Location = New System.Drawing.Point(451, 59)
        Me.JalnorexLine123.Name = "JalnorexLine123"
        Me.JalnorexLine123.Size = New System.Drawing.Size(1, 204)
        Me.JalnorexLine123.TabIndex = 1711
        Me.JalnorexLine123.TabStop = False
        '
        'JalnorexLine133
        '
        Me.JalnorexLine133.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Dottet
        Me.JalnorexLine133.Location = New System.Drawing.Point(743, 2)
        Me.JalnorexLine133.Name = "JalnorexLine133"
        Me.JalnorexLine133.Size = New System.Drawing.Size(1, 57)
        Me.JalnorexLine133.TabIndex = 1905
        Me.JalnorexLine133.TabStop = False
        '
        'JalnorexLine136
        '
        Me.JalnorexLine136.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Slanted
        Me.JalnorexLine136.Location = New System.Drawing.Point(451, 119)
        Me.JalnorexLine136.Name = "JalnorexLine136"
        Me.JalnorexLine136.Size = New System.Drawing.Size(372, 1)
        Me.JalnorexLine136.TabIndex = 1913
        Me.JalnorexLine136.TabStop = False
        '
        'JalnorexLine137
        '
        Me.JalnorexLine137.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Slanted
        Me.JalnorexLine137.Location = New System.Drawing.Point(452, 145)
        Me.JalnorexLine137.Name = "JalnorexLine137"
        Me.JalnorexLine137.Size = New System.Drawing.Size(370, 1)
        Me.JalnorexLine137.TabIndex = 1917
        Me.JalnorexLine137.TabStop = False
        '
        'lblShinkokuKiso4
        '
        Appearance82.TextVAlignAsString = "Middle"
        Me.lblShinkokuKiso4.Appearance = Appearance82
        Me.lblShinkokuKiso4.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShinkokuKiso4.JustifyPaddingLeft = 5
        Me.lblShinkokuKiso4.JustifyPaddingRight = 5
        Me.lblShinkokuKiso4.Location = New System.Drawing.Point(523, 100)
        Me.lblShinkokuKiso4.Name = "lblShinkokuKiso4"
        Me.lblShinkokuKiso4.Size = New System.Drawing.Size(98, 13)
        Me.lblShinkokuKiso4.TabIndex = 1911
        Me.lblShinkokuKiso4.Text = "２．法人税の平成"
        '
        'lblShinkokuKiso3
        '
        Appearance31.TextVAlignAsString = "Middle"
        Me.lblShinkokuKiso3.Appearance = Appearance31
        Me.lblShinkokuKiso3.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShinkokuKiso3.JustifyPaddingLeft = 5
        Me.lblShinkokuKiso3.JustifyPaddingRight = 5
        Me.lblShinkokuKiso3.Location = New System.Drawing.Point(523, 82)
        Me.lblShinkokuKiso3.Name = "lblShinkokuKiso3"
        Me.lblShinkokuKiso3.Size = New System.Drawing.Size(231, 12)
        Me.lblShinkokuKiso3.TabIndex = 1909
        Me.lblShinkokuKiso3.Text = "の修正申告書の提出による"
        '
        'lblShinkokuKiso2
        '
        Appearance58.TextVAlignAsString = "Middle"
        Me.lblShinkokuKiso2.Appearance = Appearance58
        Me.lblShinkokuKiso2.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShinkokuKiso2.JustifyPaddingLeft = 5
        Me.lblShinkokuKiso2.JustifyPaddingRight = 5
        Me.lblShinkokuKiso2.Location = New System.Drawing.Point(523, 65)
        Me.lblShinkokuKiso2.Name = "lblShinkokuKiso2"
        Me.lblShinkokuKiso2.Size = New System.Drawing.Size(232, 13)
        Me.lblShinkokuKiso2.TabIndex = 1908
        Me.lblShinkokuKiso2.Text = "１．法人税の平成"
        '
        'lblTelNo1
        '
        Appearance173.TextVAlignAsString = "Middle"
        Me.lblTelNo1.Appearance = Appearance173
        Me.lblTelNo1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblTelNo1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblTelNo1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTelNo1.Location = New System.Drawing.Point(240, 127)
        Me.lblTelNo1.Name = "lblTelNo1"
        Me.lblTelNo1.Size = New System.Drawing.Size(224, 16)
        Me.lblTelNo1.TabIndex = 1691
        Me.lblTelNo1.Text = "(電話　　　　　　      　 )"
        '
        'lblKeiriSekininshaFurigana
        '
        Appearance17.TextHAlignAsString = "Center"
        Appearance17.TextVAlignAsString = "Middle"
        Me.lblKeiriSekininshaFurigana.Appearance = Appearance17
        Me.lblKeiriSekininshaFurigana.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKeiriSekininshaFurigana.JustifyFull = True
        Me.lblKeiriSekininshaFurigana.Location = New System.Drawing.Point(228, 209)
        Me.lblKeiriSekininshaFurigana.Name = "lblKeiriSekininshaFurigana"
        Me.lblKeiriSekininshaFurigana.Size = New System.Drawing.Size(48, 22)
        Me.lblKeiriSekininshaFurigana.TabIndex = 2531
        Me.lblKeiriSekininshaFurigana.Text = "(ﾌﾘｶﾞﾅ)"
        '
        'lblKakuninIn
        '
        Appearance111.TextHAlignAsString = "Center"
        Appearance111.TextVAlignAsString = "Middle"
        Me.lblKakuninIn.Appearance = Appearance111
        Me.lblKakuninIn.Enabled = False
        Me.lblKakuninIn.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKakuninIn.JustifyPaddingLeft = 1
        Me.lblKakuninIn.JustifyPaddingRight = 1
        Me.lblKakuninIn.Location = New System.Drawing.Point(120, 20)
        Me.lblKakuninIn.Name = "lblKakuninIn"
        Me.lblKakuninIn.Size = New System.Drawing.Size(46, 14)
        Me.lblKakuninIn.TabIndex = 1896
        Me.lblKakuninIn.Text = "確認"
        '
        'lblTsushinDateIn
        '
        Appearance138.TextHAlignAsString = "Center"
        Appearance138.TextVAlignAsString = "Middle"
        Me.lblTsushinDateIn.Appearance = Appearance138
        Me.lblTsushinDateIn.Enabled = False
        Me.lblTsushinDateIn.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTsushinDateIn.JustifyPaddingLeft = 1
        Me.lblTsushinDateIn.JustifyPaddingRight = 1
        Me.lblTsushinDateIn.Location = New System.Drawing.Point(43, 20)
        Me.lblTsushinDateIn.Name = "lblTsushinDateIn"
        Me.lblTsushinDateIn.Size = New System.Drawing.Size(72, 14)
        Me.lblTsushinDateIn.TabIndex = 1895
        Me.lblTsushinDateIn.Text = "通信日付印"
        '
        'lblHasshinNengetsu
        '
        Appearance139.TextHAlignAsString = "Center"
        Appearance139.TextVAlignAsString = "Middle"
        Me.lblHasshinNengetsu.Appearance = Appearance139
        Me.lblHasshinNengetsu.Enabled = False
        Me.lblHasshinNengetsu.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHasshinNengetsu.JustifyFull = True
        Me.lblHasshinNengetsu.JustifyPaddingLeft = 10
        Me.lblHasshinNengetsu.JustifyPaddingRight = 10
        Me.lblHasshinNengetsu.Location = New System.Drawing.Point(57, 5)
        Me.lblHasshinNengetsu.Name = "lblHasshinNengetsu"
        Me.lblHasshinNengetsu.Size = New System.Drawing.Size(98, 14)
        Me.lblHasshinNengetsu.TabIndex = 1893
        Me.lblHasshinNengetsu.Text = "発信年月日"
        '
        'JalnorexLine126
        '
        Me.JalnorexLine126.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Slanted
        Me.JalnorexLine126.Location = New System.Drawing.Point(41, 18)
        Me.JalnorexLine126.Name = "JalnorexLine126"
        Me.JalnorexLine126.Size = New System.Drawing.Size(128, 1)
        Me.JalnorexLine126.TabIndex = 1892
        Me.JalnorexLine126.TabStop = False
        '
        'JalnorexLine125
        '
        Me.JalnorexLine125.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Dottet
        Me.JalnorexLine125.Location = New System.Drawing.Point(431, 4)
        Me.JalnorexLine125.Name = "JalnorexLine125"
        Me.JalnorexLine125.Size = New System.Drawing.Size(1, 55)
        Me.JalnorexLine125.TabIndex = 1891
        Me.JalnorexLine125.TabStop = False
        '
        'JalnorexLine128
        '
        Me.JalnorexLine128.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Dottet
        Me.JalnorexLine128.Location = New System.Drawing.Point(508, 21)
        Me.JalnorexLine128.Name = "JalnorexLine128"
        Me.JalnorexLine128.Size = New System.Drawing.Size(1, 39)
        Me.JalnorexLine128.TabIndex = 1897
        Me.JalnorexLine128.TabStop = False
        '
        'pnlHtsC20_1
        '
        Me.pnlHtsC20_1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pnlHtsC20_1.AutoScroll = True
        Me.pnlHtsC20_1.Controls.Add(Me.JalnorexLine128)
        Me.pnlHtsC20_1.Controls.Add(Me.JalnorexLine9)
        Me.pnlHtsC20_1.Controls.Add(Me.JalnorexLine125)
        Me.pnlHtsC20_1.Controls.Add(Me.JalnorexLine8)
        Me.pnlHtsC20_1.Controls.Add(Me.JalnorexLine7)
        Me.pnlHtsC20_1.Controls.Add(Me.JalnorexLine11)
        Me.pnlHtsC20_1.Controls.Add(Me.JalnorexLine6)
        Me.pnlHtsC20_1.Controls.Add(Me.JalnorexLine4)
        Me.pnlHtsC20_1.Controls.Add(Me.JalnorexLine3)
        Me.pnlHtsC20_1.Controls.Add(Me.JalnorexLine2)
        Me.pnlHtsC20_1.Controls.Add(Me.pnlHtsC20_2)
        Me.pnlHtsC20_1.Controls.Add(Me.pnlHtsC20_4)
        Me.pnlHtsC20_1.Controls.Add(Me.pnlKanyoZeirishi)
        Me.pnlHtsC20_1.Controls.Add(Me.pnlShoriJiko)
        Me.pnlHtsC20_1.Controls.Add(Me.pnlHtsC20_3)
        Me.pnlHtsC20_1.Controls.Add(Me.lblFukinitsuTaishoMsg)
        Me.pnlHtsC20_1.Location = New System.Drawing.Point(4, 32)
        Me.pnlHtsC20_1.Name = "pnlHtsC20_1"
        Me.pnlHtsC20_1.Size = New System.Drawing.Size(843, 479)
        Me.pnlHtsC20_1.TabIndex = 0
        '
        'JalnorexLine9
        '
        Me.JalnorexLine9.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Dottet
        Me.JalnorexLine9.Location = New System.Drawing.Point(772, 4)
        Me.JalnorexLine9.Name = "JalnorexLine9"
        Me.JalnorexLine9.Size = New System.Drawing.Size(1, 56)
        Me.JalnorexLine9.TabIndex = 2014
        Me.JalnorexLine9.TabStop = False
        '
        'JalnorexLine8
        '
        Me.JalnorexLine8.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Dottet
        Me.JalnorexLine8.Location = New System.Drawing.Point(693, 4)
        Me.JalnorexLine8.Name = "JalnorexLine8"
        Me.JalnorexLine8.Size = New System.Drawing.Size(1, 56)
        Me.JalnorexLine8.TabIndex = 2013
        Me.JalnorexLine8.TabStop = False
        '
        'JalnorexLine7
        '
        Me.JalnorexLine7.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Dottet
        Me.JalnorexLine7.Location = New System.Drawing.Point(677, 4)
        Me.JalnorexLine7.Name = "JalnorexLine7"
        Me.JalnorexLine7.Size = New System.Drawing.Size(1, 56)
        Me.JalnorexLine7.TabIndex = 2011
        Me.JalnorexLine7.TabStop = False
        '
        'JalnorexLine11
        '
        Me.JalnorexLine11.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine11.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.SlantedWithFill
        Me.JalnorexLine11.Location = New System.Drawing.Point(677, 33)
        Me.JalnorexLine11.Name = "JalnorexLine11"
        Me.JalnorexLine11.Size = New System.Drawing.Size(16, 26)
        Me.JalnorexLine11.TabIndex = 2012
        Me.JalnorexLine11.TabStop = False
        '
        'JalnorexLine6
        '
        Me.JalnorexLine6.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Dottet
        Me.JalnorexLine6.Location = New System.Drawing.Point(638, 4)
        Me.JalnorexLine6.Name = "JalnorexLine6"
        Me.JalnorexLine6.Size = New System.Drawing.Size(1, 56)
        Me.JalnorexLine6.TabIndex = 2010
        Me.JalnorexLine6.TabStop = False
        '
        'JalnorexLine4
        '
        Me.JalnorexLine4.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Dottet
        Me.JalnorexLine4.Location = New System.Drawing.Point(559, 4)
        Me.JalnorexLine4.Name = "JalnorexLine4"
        Me.JalnorexLine4.Size = New System.Drawing.Size(1, 56)
        Me.JalnorexLine4.TabIndex = 2009
        Me.JalnorexLine4.TabStop = False
        '
        'JalnorexLine3
        '
        Me.JalnorexLine3.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Dottet
        Me.JalnorexLine3.LineWidth = 2
        Me.JalnorexLine3.Location = New System.Drawing.Point(823, 4)
        Me.JalnorexLine3.Name = "JalnorexLine3"
        Me.JalnorexLine3.Size = New System.Drawing.Size(2, 318)
        Me.JalnorexLine3.TabIndex = 2008
        Me.JalnorexLine3.TabStop = False
        '
        'JalnorexLine2
        '
        Me.JalnorexLine2.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Dottet
        Me.JalnorexLine2.LineWidth = 2
        Me.JalnorexLine2.Location = New System.Drawing.Point(390, 4)
        Me.JalnorexLine2.Name = "JalnorexLine2"
        Me.JalnorexLine2.Size = New System.Drawing.Size(2, 56)
        Me.JalnorexLine2.TabIndex = 2007
        Me.JalnorexLine2.TabStop = False
        '
        'pnlShoriJiko
        '
        Me.pnlShoriJiko.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlShoriJiko.Controls.Add(Me.JalnorexLine163)
        Me.pnlShoriJiko.Controls.Add(Me.JalnorexLine5)
        Me.pnlShoriJiko.Controls.Add(Me.txtShinkokuKbn)
        Me.pnlShoriJiko.Controls.Add(Me.txtHojinNo)
        Me.pnlShoriJiko.Controls.Add(Me.txtJimusho)
        Me.pnlShoriJiko.Controls.Add(Me.txtSeiriNo)
        Me.pnlShoriJiko.Controls.Add(Me.JalnorexLine10)
        Me.pnlShoriJiko.Controls.Add(Me.lblShinkokuKbn)
        Me.pnlShoriJiko.Controls.Add(Me.lblHojinNo)
        Me.pnlShoriJiko.Controls.Add(Me.lblShoriKbn)
        Me.pnlShoriJiko.Controls.Add(Me.lblJimusho)
        Me.pnlShoriJiko.Controls.Add(Me.lblSeiriNo)
        Me.pnlShoriJiko.Controls.Add(Me.JalnorexLine1)
        Me.pnlShoriJiko.Controls.Add(Me.lblShoriJiko)
        Me.pnlShoriJiko.Controls.Add(Me.JalnorexLine126)
        Me.pnlShoriJiko.Controls.Add(Me.lblTsushinDateIn)
        Me.pnlShoriJiko.Controls.Add(Me.lblKakuninIn)
        Me.pnlShoriJiko.Controls.Add(Me.lblHasshinNengetsu)
        Me.pnlShoriJiko.Location = New System.Drawing.Point(391, 3)
        Me.pnlShoriJiko.Name = "pnlShoriJiko"
        Me.pnlShoriJiko.Size = New System.Drawing.Size(434, 59)
        Me.pnlShoriJiko.TabIndex = 0
        '
        'JalnorexLine163
        '
        Me.JalnorexLine163.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Slanted
        Me.JalnorexLine163.Location = New System.Drawing.Point(40, 33)
        Me.JalnorexLine163.Name = "JalnorexLine163"
        Me.JalnorexLine163.Size = New System.Drawing.Size(128, 1)
        Me.JalnorexLine163.TabIndex = 1898
        Me.JalnorexLine163.TabStop = False
        '
        'JalnorexLine5
        '
        Me.JalnorexLine5.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Slanted
        Me.JalnorexLine5.Location = New System.Drawing.Point(169, 29)
        Me.JalnorexLine5.Name = "JalnorexLine5"
        Me.JalnorexLine5.Size = New System.Drawing.Size(263, 1)
        Me.JalnorexLine5.TabIndex = 0
        Me.JalnorexLine5.TabStop = False
        '
        'txtShinkokuKbn
        '
        Me.txtShinkokuKbn.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShinkokuKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShinkokuKbn.Format = "H"
        Me.txtShinkokuKbn.HighlightText = True
        Me.txtShinkokuKbn.ImeMode = System.Windows.Forms.ImeMode.KatakanaHalf
        Me.txtShinkokuKbn.Location = New System.Drawing.Point(393, 34)
        Me.txtShinkokuKbn.MaxLength = 3
        Me.txtShinkokuKbn.Name = "txtShinkokuKbn"
        Me.txtShinkokuKbn.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShinkokuKbn.Size = New System.Drawing.Size(28, 19)
        Me.txtShinkokuKbn.TabIndex = 6
        Me.txtShinkokuKbn.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        '
        'txtHojinNo
        '
        Me.txtHojinNo.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHojinNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHojinNo.Format = "H"
        Me.txtHojinNo.HighlightText = True
        Me.txtHojinNo.ImeMode = System.Windows.Forms.ImeMode.KatakanaHalf
        Me.txtHojinNo.Location = New System.Drawing.Point(305, 34)
        Me.txtHojinNo.MaxLength = 11
        Me.txtHojinNo.Name = "txtHojinNo"
        Me.txtHojinNo.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHojinNo.Size = New System.Drawing.Size(74, 19)
        Me.txtHojinNo.TabIndex = 5
        Me.txtHojinNo.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        '
        'txtJimusho
        '
        Me.txtJimusho.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJimusho.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJimusho.Format = "H"
        Me.txtJimusho.HighlightText = True
        Me.txtJimusho.ImeMode = System.Windows.Forms.ImeMode.KatakanaHalf
        Me.txtJimusho.Location = New System.Drawing.Point(254, 34)
        Me.txtJimusho.MaxLength = 3
        Me.txtJimusho.Name = "txtJimusho"
        Me.txtJimusho.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtJimusho.Size = New System.Drawing.Size(28, 19)
        Me.txtJimusho.TabIndex = 4
    End Sub

End Class

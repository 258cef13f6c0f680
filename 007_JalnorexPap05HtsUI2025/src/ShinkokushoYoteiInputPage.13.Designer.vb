Imports Jalnorex.Pap05.Framework.UI

Partial Public Class frmHtsY20x03
    Inherits frmHtsShinkokushoYoteiInputTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart11()
        Dim Appearance624 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance625 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance629 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance630 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance617 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance618 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance619 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance631 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance626 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance613 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance614 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance616 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance612 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance271 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance327 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance620 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance331 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'lblKeiriSekininshaName1
        '
        Me.lblKeiriSekininshaName1.TabIndex = 1709
        Me.lblKeiriSekininshaName1.Text = "経理責任者"
        '
        'JalnorexLine122
        '
        Me.JalnorexLine122.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.SolidThick
        Me.JalnorexLine122.LineWidth = 2
        Me.JalnorexLine122.Location = New System.Drawing.Point(1, 262)
        Me.JalnorexLine122.Name = "JalnorexLine122"
        Me.JalnorexLine122.Size = New System.Drawing.Size(823, 2)
        Me.JalnorexLine122.TabIndex = 1707
        Me.JalnorexLine122.TabStop = False
        '
        'lblDaihyoName2
        '
        Appearance624.TextHAlignAsString = "Center"
        Appearance624.TextVAlignAsString = "Middle"
        Me.lblDaihyoName2.Appearance = Appearance624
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
        Appearance625.TextHAlignAsString = "Center"
        Appearance625.TextVAlignAsString = "Middle"
        Me.lblDaihyoName1.Appearance = Appearance625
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
        Me.txtDaihyoName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtDaihyoName.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDaihyoName.HighlightText = True
        Me.txtDaihyoName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtDaihyoName.Location = New System.Drawing.Point(56, 234)
        Me.txtDaihyoName.MaxLength = 36
        Me.txtDaihyoName.Name = "txtDaihyoName"
        Me.txtDaihyoName.ReadOnly = True
        Me.txtDaihyoName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PrevControl})
        Me.txtDaihyoName.Size = New System.Drawing.Size(160, 21)
        Me.txtDaihyoName.TabIndex = 13
        Me.txtDaihyoName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtDaihyoFrigana
        '
        Me.txtDaihyoFrigana.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtDaihyoFrigana.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDaihyoFrigana.Format = "H"
        Me.txtDaihyoFrigana.HighlightText = True
        Me.txtDaihyoFrigana.ImeMode = System.Windows.Forms.ImeMode.KatakanaHalf
        Me.txtDaihyoFrigana.Location = New System.Drawing.Point(56, 212)
        Me.txtDaihyoFrigana.MaxLength = 30
        Me.txtDaihyoFrigana.Name = "txtDaihyoFrigana"
        Me.txtDaihyoFrigana.ReadOnly = True
        Me.txtDaihyoFrigana.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PrevControl})
        Me.txtDaihyoFrigana.Size = New System.Drawing.Size(160, 20)
        Me.txtDaihyoFrigana.TabIndex = 12
        Me.txtDaihyoFrigana.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'lblDaihyoFrigana
        '
        Appearance629.TextHAlignAsString = "Center"
        Appearance629.TextVAlignAsString = "Middle"
        Me.lblDaihyoFrigana.Appearance = Appearance629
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
        Appearance630.TextHAlignAsString = "Center"
        Appearance630.TextVAlignAsString = "Middle"
        Me.lblHojinName.Appearance = Appearance630
        Me.lblHojinName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHojinName.JustifyFull = True
        Me.lblHojinName.Location = New System.Drawing.Point(3, 176)
        Me.lblHojinName.Name = "lblHojinName"
        Me.lblHojinName.Size = New System.Drawing.Size(48, 30)
        Me.lblHojinName.TabIndex = 1694
        Me.lblHojinName.Text = "法人名"
        '
        'JalnorexLine115
        '
        Me.JalnorexLine115.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.SolidThick
        Me.JalnorexLine115.Location = New System.Drawing.Point(0, 207)
        Me.JalnorexLine115.Name = "JalnorexLine115"
        Me.JalnorexLine115.Size = New System.Drawing.Size(824, 1)
        Me.JalnorexLine115.TabIndex = 1699
        Me.JalnorexLine115.TabStop = False
        '
        'JalnorexLine17
        '
        Me.JalnorexLine17.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.SolidThick
        Me.JalnorexLine17.Location = New System.Drawing.Point(0, 152)
        Me.JalnorexLine17.Name = "JalnorexLine17"
        Me.JalnorexLine17.Size = New System.Drawing.Size(452, 1)
        Me.JalnorexLine17.TabIndex = 1647
        Me.JalnorexLine17.TabStop = False
        '
        'txtHojinName
        '
        Me.txtHojinName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHojinName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHojinName.HighlightText = True
        Me.txtHojinName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtHojinName.Location = New System.Drawing.Point(56, 180)
        Me.txtHojinName.MaxLength = 40
        Me.txtHojinName.Name = "txtHojinName"
        Me.txtHojinName.ReadOnly = True
        Me.txtHojinName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PrevControl})
        Me.txtHojinName.Size = New System.Drawing.Size(324, 21)
        Me.txtHojinName.TabIndex = 11
        Me.txtHojinName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtHojinFurigana
        '
        Me.txtHojinFurigana.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHojinFurigana.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHojinFurigana.Format = "H"
        Me.txtHojinFurigana.HighlightText = True
        Me.txtHojinFurigana.ImeMode = System.Windows.Forms.ImeMode.KatakanaHalf
        Me.txtHojinFurigana.Location = New System.Drawing.Point(56, 158)
        Me.txtHojinFurigana.MaxLength = 40
        Me.txtHojinFurigana.Name = "txtHojinFurigana"
        Me.txtHojinFurigana.ReadOnly = True
        Me.txtHojinFurigana.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PrevControl})
        Me.txtHojinFurigana.Size = New System.Drawing.Size(324, 20)
        Me.txtHojinFurigana.TabIndex = 10
        Me.txtHojinFurigana.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'lblHojinFurigana
        '
        Appearance631.TextHAlignAsString = "Center"
        Appearance631.TextVAlignAsString = "Middle"
        Me.lblHojinFurigana.Appearance = Appearance631
        Me.lblHojinFurigana.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHojinFurigana.JustifyFull = True
        Me.lblHojinFurigana.Location = New System.Drawing.Point(3, 157)
        Me.lblHojinFurigana.Name = "lblHojinFurigana"
        Me.lblHojinFurigana.Size = New System.Drawing.Size(48, 22)
        Me.lblHojinFurigana.TabIndex = 1693
        Me.lblHojinFurigana.Text = "(ﾌﾘｶﾞﾅ)"
        '
        'lblTelNo
        '
        Appearance626.TextVAlignAsString = "Middle"
        Me.lblTelNo.Appearance = Appearance626
        Me.lblTelNo.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblTelNo.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblTelNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTelNo.Location = New System.Drawing.Point(223, 127)
        Me.lblTelNo.Name = "lblTelNo"
        Me.lblTelNo.Size = New System.Drawing.Size(218, 16)
        Me.lblTelNo.TabIndex = 1691
        Me.lblTelNo.Text = "(電話                     )"
        '
        'lblShozaiti1
        '
        Appearance613.TextHAlignAsString = "Center"
        Appearance613.TextVAlignAsString = "Middle"
        Me.lblShozaiti1.Appearance = Appearance613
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
        Appearance614.TextHAlignAsString = "Center"
        Appearance614.TextVAlignAsString = "Middle"
        Me.lblShozaiti2.Appearance = Appearance614
        Me.lblShozaiti2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblShozaiti2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblShozaiti2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShozaiti2.JustifyFull = True
        Me.lblShozaiti2.Location = New System.Drawing.Point(3, 92)
        Me.lblShozaiti2.Name = "lblShozaiti2"
        Me.lblShozaiti2.Size = New System.Drawing.Size(48, 19)
        Me.lblShozaiti2.TabIndex = 1641
        Me.lblShozaiti2.Text = "(本社)"
        '
        'cboTeishutsusakiName
        '
        Me.cboTeishutsusakiName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboTeishutsusakiName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.cboTeishutsusakiName.Location = New System.Drawing.Point(8, 8)
        Me.cboTeishutsusakiName.MaxDropDownItems = 15
        Me.cboTeishutsusakiName.Name = "cboTeishutsusakiName"
        Me.cboTeishutsusakiName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PrevControl})
        Me.cboTeishutsusakiName.Size = New System.Drawing.Size(268, 20)
        Me.cboTeishutsusakiName.TabIndex = 1
        Me.cboTeishutsusakiName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.cboTeishutsusakiName.Value = ""
        '
        'JalnorexLine15
        '
        Me.JalnorexLine15.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.SolidThick
        Me.JalnorexLine15.Location = New System.Drawing.Point(0, 59)
        Me.JalnorexLine15.Name = "JalnorexLine15"
        Me.JalnorexLine15.Size = New System.Drawing.Size(824, 1)
        Me.JalnorexLine15.TabIndex = 7
        Me.JalnorexLine15.TabStop = False
        '
        'JalnorexLine14
        '
        Me.JalnorexLine14.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.DoubleThick
        Me.JalnorexLine14.LineWidth = 2
        Me.JalnorexLine14.Location = New System.Drawing.Point(824, 0)
        Me.JalnorexLine14.Name = "JalnorexLine14"
        Me.JalnorexLine14.Size = New System.Drawing.Size(2, 264)
        Me.JalnorexLine14.TabIndex = 6
        Me.JalnorexLine14.TabStop = False
        '
        'JalnorexLine13
        '
        Me.JalnorexLine13.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.DoubleThick
        Me.JalnorexLine13.LineWidth = 2
        Me.JalnorexLine13.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine13.Name = "JalnorexLine13"
        Me.JalnorexLine13.Size = New System.Drawing.Size(2, 264)
        Me.JalnorexLine13.TabIndex = 5
        Me.JalnorexLine13.TabStop = False
        '
        'JalnorexLine12
        '
        Me.JalnorexLine12.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.SolidThick
        Me.JalnorexLine12.LineWidth = 2
        Me.JalnorexLine12.Location = New System.Drawing.Point(1, 0)
        Me.JalnorexLine12.Name = "JalnorexLine12"
        Me.JalnorexLine12.Size = New System.Drawing.Size(823, 2)
        Me.JalnorexLine12.TabIndex = 4
        Me.JalnorexLine12.TabStop = False
        '
        'JalnorexLine16
        '
        Me.JalnorexLine16.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.DoubleThick
        Me.JalnorexLine16.Location = New System.Drawing.Point(53, 59)
        Me.JalnorexLine16.Name = "JalnorexLine16"
        Me.JalnorexLine16.Size = New System.Drawing.Size(1, 203)
        Me.JalnorexLine16.TabIndex = 1646
        Me.JalnorexLine16.TabStop = False
        '
        'JalnorexLine133
        '
        Me.JalnorexLine133.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.DoubleThick
        Me.JalnorexLine133.Location = New System.Drawing.Point(743, 1)
        Me.JalnorexLine133.Name = "JalnorexLine133"
        Me.JalnorexLine133.Size = New System.Drawing.Size(1, 58)
        Me.JalnorexLine133.TabIndex = 1905
        Me.JalnorexLine133.TabStop = False
        '
        'JalnorexLine136
        '
        Me.JalnorexLine136.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.SolidThick
        Me.JalnorexLine136.Location = New System.Drawing.Point(452, 96)
        Me.JalnorexLine136.Name = "JalnorexLine136"
        Me.JalnorexLine136.Size = New System.Drawing.Size(372, 1)
        Me.JalnorexLine136.TabIndex = 1913
        Me.JalnorexLine136.TabStop = False
        '
        'JalnorexLine137
        '
        Me.JalnorexLine137.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.SolidThick
        Me.JalnorexLine137.Location = New System.Drawing.Point(452, 96)
        Me.JalnorexLine137.Name = "JalnorexLine137"
        Me.JalnorexLine137.Size = New System.Drawing.Size(370, 1)
        Me.JalnorexLine137.TabIndex = 1917
        Me.JalnorexLine137.TabStop = False
        '
        'pnlShoriJiko
        '
        Me.pnlShoriJiko.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlShoriJiko.Controls.Add(Me.JalnorexLine127)
        Me.pnlShoriJiko.Controls.Add(Me.JalnorexLine5)
        Me.pnlShoriJiko.Controls.Add(Me.JalnorexLine6)
        Me.pnlShoriJiko.Controls.Add(Me.JalnorexLine3)
        Me.pnlShoriJiko.Controls.Add(Me.txtSeiriNo)
        Me.pnlShoriJiko.Controls.Add(Me.txtJimusho)
        Me.pnlShoriJiko.Controls.Add(Me.JalnorexLine128)
        Me.pnlShoriJiko.Controls.Add(Me.txtHojinNo)
        Me.pnlShoriJiko.Controls.Add(Me.txtShinkokuKbn)
        Me.pnlShoriJiko.Controls.Add(Me.lblShinkokuKbn)
        Me.pnlShoriJiko.Controls.Add(Me.lblHojinNo)
        Me.pnlShoriJiko.Controls.Add(Me.lblKbn)
        Me.pnlShoriJiko.Controls.Add(Me.JalnorexLine7)
        Me.pnlShoriJiko.Controls.Add(Me.lblJimusho)
        Me.pnlShoriJiko.Controls.Add(Me.lblSeiriNo)
        Me.pnlShoriJiko.Controls.Add(Me.JalnorexLine4)
        Me.pnlShoriJiko.Controls.Add(Me.JalnorexLine1)
        Me.pnlShoriJiko.Controls.Add(Me.JalnorexLine2)
        Me.pnlShoriJiko.Controls.Add(Me.lblShoriJiko1)
        Me.pnlShoriJiko.Controls.Add(Me.JalnorexLine8)
        Me.pnlShoriJiko.Controls.Add(Me.JalnorexLine9)
        Me.pnlShoriJiko.Controls.Add(Me.JalnorexLine11)
        Me.pnlShoriJiko.Controls.Add(Me.lblKakuninin)
        Me.pnlShoriJiko.Controls.Add(Me.lblYubinKeshiin)
        Me.pnlShoriJiko.Controls.Add(Me.JalnorexLine126)
        Me.pnlShoriJiko.Controls.Add(Me.lblHasshinYMD)
        Me.pnlShoriJiko.Controls.Add(Me.JalnorexLine129)
        Me.pnlShoriJiko.Location = New System.Drawing.Point(395, 1)
        Me.pnlShoriJiko.Name = "pnlShoriJiko"
        Me.pnlShoriJiko.Size = New System.Drawing.Size(432, 60)
        Me.pnlShoriJiko.TabIndex = 1945
        '
        'JalnorexLine127
        '
        Me.JalnorexLine127.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.SolidThick
        Me.JalnorexLine127.Location = New System.Drawing.Point(36, 33)
        Me.JalnorexLine127.Name = "JalnorexLine127"
        Me.JalnorexLine127.Size = New System.Drawing.Size(119, 1)
        Me.JalnorexLine127.TabIndex = 1894
        Me.JalnorexLine127.TabStop = False
        '
        'JalnorexLine5
        '
        Me.JalnorexLine5.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.SolidThick
        Me.JalnorexLine5.Location = New System.Drawing.Point(155, 29)
        Me.JalnorexLine5.Name = "JalnorexLine5"
        Me.JalnorexLine5.Size = New System.Drawing.Size(275, 1)
        Me.JalnorexLine5.TabIndex = 666
        Me.JalnorexLine5.TabStop = False
        '
        'JalnorexLine6
        '
        Me.JalnorexLine6.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.DoubleThick
        Me.JalnorexLine6.Location = New System.Drawing.Point(236, 0)
        Me.JalnorexLine6.Name = "JalnorexLine6"
        Me.JalnorexLine6.Size = New System.Drawing.Size(1, 58)
        Me.JalnorexLine6.TabIndex = 667
        Me.JalnorexLine6.TabStop = False
        '
        'JalnorexLine3
        '
        Me.JalnorexLine3.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.DoubleThick
        Me.JalnorexLine3.LineWidth = 2
        Me.JalnorexLine3.Location = New System.Drawing.Point(429, 0)
        Me.JalnorexLine3.Name = "JalnorexLine3"
        Me.JalnorexLine3.Size = New System.Drawing.Size(2, 58)
        Me.JalnorexLine3.TabIndex = 664
        Me.JalnorexLine3.TabStop = False
        '
        'txtSeiriNo
        '
        Me.txtSeiriNo.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSeiriNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSeiriNo.Format = "H"
        Me.txtSeiriNo.HighlightText = True
        Me.txtSeiriNo.ImeMode = System.Windows.Forms.ImeMode.KatakanaHalf
        Me.txtSeiriNo.Location = New System.Drawing.Point(159, 34)
        Me.txtSeiriNo.MaxLength = 11
        Me.txtSeiriNo.Name = "txtSeiriNo"
        Me.txtSeiriNo.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PrevControl})
        Me.txtSeiriNo.Size = New System.Drawing.Size(74, 20)
        Me.txtSeiriNo.TabIndex = 3
        Me.txtSeiriNo.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtJimusho
        '
        Me.txtJimusho.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJimusho.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJimusho.Format = "H"
        Me.txtJimusho.HighlightText = True
        Me.txtJimusho.ImeMode = System.Windows.Forms.ImeMode.KatakanaHalf
        Me.txtJimusho.Location = New System.Drawing.Point(243, 34)
        Me.txtJimusho.MaxLength = 3
        Me.txtJimusho.Name = "txtJimusho"
        Me.txtJimusho.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PrevControl})
        Me.txtJimusho.Size = New System.Drawing.Size(28, 20)
        Me.txtJimusho.TabIndex = 4
        Me.txtJimusho.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'JalnorexLine128
        '
        Me.JalnorexLine128.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.DoubleThick
        Me.JalnorexLine128.Location = New System.Drawing.Point(155, 1)
        Me.JalnorexLine128.Name = "JalnorexLine128"
        Me.JalnorexLine128.Size = New System.Drawing.Size(1, 58)
        Me.JalnorexLine128.TabIndex = 1897
        Me.JalnorexLine128.TabStop = False
        '
        'txtHojinNo
        '
        Me.txtHojinNo.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHojinNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHojinNo.Format = "H"
        Me.txtHojinNo.HighlightText = True
        Me.txtHojinNo.ImeMode = System.Windows.Forms.ImeMode.KatakanaHalf
        Me.txtHojinNo.Location = New System.Drawing.Point(298, 34)
        Me.txtHojinNo.MaxLength = 11
        Me.txtHojinNo.Name = "txtHojinNo"
        Me.txtHojinNo.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PrevControl})
        Me.txtHojinNo.Size = New System.Drawing.Size(74, 20)
        Me.txtHojinNo.TabIndex = 5
        Me.txtHojinNo.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtShinkokuKbn
        '
        Me.txtShinkokuKbn.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShinkokuKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShinkokuKbn.Format = "H"
        Me.txtShinkokuKbn.HighlightText = True
        Me.txtShinkokuKbn.ImeMode = System.Windows.Forms.ImeMode.KatakanaHalf
        Me.txtShinkokuKbn.Location = New System.Drawing.Point(389, 34)
        Me.txtShinkokuKbn.MaxLength = 3
        Me.txtShinkokuKbn.Name = "txtShinkokuKbn"
        Me.txtShinkokuKbn.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PrevControl})
        Me.txtShinkokuKbn.Size = New System.Drawing.Size(28, 20)
        Me.txtShinkokuKbn.TabIndex = 6
        Me.txtShinkokuKbn.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'lblShinkokuKbn
        '
        Appearance612.TextHAlignAsString = "Center"
        Appearance612.TextVAlignAsString = "Middle"
        Me.lblShinkokuKbn.Appearance = Appearance612
        Me.lblShinkokuKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShinkokuKbn.JustifyFull = True
        Me.lblShinkokuKbn.Location = New System.Drawing.Point(376, 8)
        Me.lblShinkokuKbn.Name = "lblShinkokuKbn"
        Me.lblShinkokuKbn.Size = New System.Drawing.Size(54, 16)
        Me.lblShinkokuKbn.TabIndex = 675
        Me.lblShinkokuKbn.Text = "申告区分"
        '
        'lblHojinNo
        '
        Appearance271.TextHAlignAsString = "Center"
        Appearance271.TextVAlignAsString = "Middle"
        Me.lblHojinNo.Appearance = Appearance271
        Me.lblHojinNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHojinNo.JustifyFull = True
        Me.lblHojinNo.Location = New System.Drawing.Point(296, 7)
        Me.lblHojinNo.Name = "lblHojinNo"
        Me.lblHojinNo.Size = New System.Drawing.Size(79, 16)
        Me.lblHojinNo.TabIndex = 673
        Me.lblHojinNo.Text = "管理番号"
        '
        'lblKbn
        '
        Appearance327.TextHAlignAsString = "Center"
        Appearance327.TextVAlignAsString = "Middle"
        Me.lblKbn.Appearance = Appearance327
        Me.lblKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKbn.Location = New System.Drawing.Point(280, 3)
        Me.lblKbn.Name = "lblKbn"
        Me.lblKbn.Size = New System.Drawing.Size(13, 27)
        Me.lblKbn.TabIndex = 671
        Me.lblKbn.Text = "区分"
        '
        'JalnorexLine7
        '
        Me.JalnorexLine7.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.DoubleThick
        Me.JalnorexLine7.Location = New System.Drawing.Point(278, 0)
        Me.JalnorexLine7.Name = "JalnorexLine7"
        Me.JalnorexLine7.Size = New System.Drawing.Size(1, 58)
        Me.JalnorexLine7.TabIndex = 670
        Me.JalnorexLine7.TabStop = False
        '
        'lblJimusho
        '
        Appearance616.TextHAlignAsString = "Center"
        Appearance616.TextVAlignAsString = "Middle"
        Me.lblJimusho.Appearance = Appearance616
        Me.lblJimusho.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJimusho.JustifyFull = True
        Me.lblJimusho.Location = New System.Drawing.Point(236, 8)
        Me.lblJimusho.Name = "lblJimusho"
        Me.lblJimusho.Size = New System.Drawing.Size(42, 16)
        Me.lblJimusho.TabIndex = 668
        Me.lblJimusho.Text = "事務所"
        '
        'lblSeiriNo
        '
        Appearance617.TextHAlignAsString = "Center"
        Appearance617.TextVAlignAsString = "Middle"
        Me.lblSeiriNo.Appearance = Appearance617
        Me.lblSeiriNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSeiriNo.JustifyFull = True
        Me.lblSeiriNo.Location = New System.Drawing.Point(160, 8)
        Me.lblSeiriNo.Name = "lblSeiriNo"
        Me.lblSeiriNo.Size = New System.Drawing.Size(71, 16)
        Me.lblSeiriNo.TabIndex = 663
        Me.lblSeiriNo.Text = "整理番号"
        '
        'JalnorexLine4
        '
        Me.JalnorexLine4.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.DoubleThick
        Me.JalnorexLine4.Location = New System.Drawing.Point(35, 0)
        Me.JalnorexLine4.Name = "JalnorexLine4"
        Me.JalnorexLine4.Size = New System.Drawing.Size(1, 58)
        Me.JalnorexLine4.TabIndex = 665
        Me.JalnorexLine4.TabStop = False
        '
        'JalnorexLine1
        '
        Me.JalnorexLine1.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.SolidThick
        Me.JalnorexLine1.LineWidth = 2
        Me.JalnorexLine1.Location = New System.Drawing.Point(1, 0)
        Me.JalnorexLine1.Name = "JalnorexLine1"
        Me.JalnorexLine1.Size = New System.Drawing.Size(429, 2)
        Me.JalnorexLine1.TabIndex = 60
        Me.JalnorexLine1.TabStop = False
        '
        'JalnorexLine2
        '
        Me.JalnorexLine2.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.DoubleThick
        Me.JalnorexLine2.LineWidth = 2
        Me.JalnorexLine2.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine2.Name = "JalnorexLine2"
        Me.JalnorexLine2.Size = New System.Drawing.Size(2, 60)
        Me.JalnorexLine2.TabIndex = 663
        Me.JalnorexLine2.TabStop = False
        '
        'lblShoriJiko1
        '
        Appearance618.TextVAlignAsString = "Middle"
        Me.lblShoriJiko1.Appearance = Appearance618
        Me.lblShoriJiko1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShoriJiko1.JustifyPaddingLeft = 1
        Me.lblShoriJiko1.JustifyPaddingRight = 1
        Me.lblShoriJiko1.Location = New System.Drawing.Point(3, 3)
        Me.lblShoriJiko1.Name = "lblShoriJiko1"
        Me.lblShoriJiko1.Size = New System.Drawing.Size(32, 45)
        Me.lblShoriJiko1.TabIndex = 661
        Me.lblShoriJiko1.Text = "※　処理事項"
        '
        'JalnorexLine8
        '
        Me.JalnorexLine8.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.DoubleThick
        Me.JalnorexLine8.Location = New System.Drawing.Point(293, 0)
        Me.JalnorexLine8.Name = "JalnorexLine8"
        Me.JalnorexLine8.Size = New System.Drawing.Size(1, 58)
        Me.JalnorexLine8.TabIndex = 672
        Me.JalnorexLine8.TabStop = False
        '
        'JalnorexLine9
        '
        Me.JalnorexLine9.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.DoubleThick
        Me.JalnorexLine9.Location = New System.Drawing.Point(375, 0)
        Me.JalnorexLine9.Name = "JalnorexLine9"
        Me.JalnorexLine9.Size = New System.Drawing.Size(1, 58)
        Me.JalnorexLine9.TabIndex = 671
        Me.JalnorexLine9.TabStop = False
        '
        'JalnorexLine11
        '
        Me.JalnorexLine11.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Custom27
        Me.JalnorexLine11.Location = New System.Drawing.Point(278, 29)
        Me.JalnorexLine11.Name = "JalnorexLine11"
        Me.JalnorexLine11.Size = New System.Drawing.Size(15, 28)
        Me.JalnorexLine11.TabIndex = 663
        Me.JalnorexLine11.TabStop = False
        '
        'lblKakuninin
        '
        Appearance619.TextHAlignAsString = "Center"
        Appearance619.TextVAlignAsString = "Middle"
        Me.lblKakuninin.Appearance = Appearance619
        Me.lblKakuninin.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKakuninin.JustifyPaddingLeft = 1
        Me.lblKakuninin.JustifyPaddingRight = 1
        Me.lblKakuninin.Location = New System.Drawing.Point(112, 20)
        Me.lblKakuninin.Name = "lblKakuninin"
        Me.lblKakuninin.Size = New System.Drawing.Size(40, 14)
        Me.lblKakuninin.TabIndex = 1896
        Me.lblKakuninin.Text = "確認"
        '
        'lblYubinKeshiin
        '
        Appearance620.TextHAlignAsString = "Center"
        Appearance620.TextVAlignAsString = "Middle"
        Me.lblYubinKeshiin.Appearance = Appearance620
        Me.lblYubinKeshiin.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYubinKeshiin.JustifyFull = True
        Me.lblYubinKeshiin.JustifyPaddingLeft = 1
        Me.lblYubinKeshiin.JustifyPaddingRight = 1
        Me.lblYubinKeshiin.Location = New System.Drawing.Point(36, 20)
        Me.lblYubinKeshiin.Name = "lblYubinKeshiin"
        Me.lblYubinKeshiin.Size = New System.Drawing.Size(70, 14)
        Me.lblYubinKeshiin.TabIndex = 1895
        Me.lblYubinKeshiin.Text = "通信日付印"
        '
        'JalnorexLine126
        '
        Me.JalnorexLine126.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.SolidThick
        Me.JalnorexLine126.Location = New System.Drawing.Point(36, 18)
        Me.JalnorexLine126.Name = "JalnorexLine126"
        Me.JalnorexLine126.Size = New System.Drawing.Size(119, 1)
        Me.JalnorexLine126.TabIndex = 1892
        Me.JalnorexLine126.TabStop = False
        '
        'lblHasshinYMD
        '
        Me.lblHasshinYMD.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Appearance331.TextHAlignAsString = "Center"
        Appearance331.TextVAlignAsString = "Middle"
        Me.lblHasshinYMD.Appearance = Appearance331

    End Sub

End Class

Partial Public Class frmHtsB05x01
    Inherits frmHtsTreePageBase

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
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

        Me.RowNumberLabel35.Text = "35"

        Appearance1.TextHAlignAsString = "Center"
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblShihonSashihikiGokei.Appearance = Appearance1
        Me.lblShihonSashihikiGokei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShihonSashihikiGokei.JustifyFull = True
        Me.lblShihonSashihikiGokei.JustifyPaddingLeft = 5
        Me.lblShihonSashihikiGokei.JustifyPaddingRight = 5
        Me.lblShihonSashihikiGokei.Location = New System.Drawing.Point(3, 250)
        Me.lblShihonSashihikiGokei.Name = "lblShihonSashihikiGokei"
        Me.lblShihonSashihikiGokei.Size = New System.Drawing.Size(182, 36)
        Me.lblShihonSashihikiGokei.TabIndex = 546
        Me.lblShihonSashihikiGokei.Text = "差引合計額"

        Me.JalnorexLine45.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine45.LineWidth = 2
        Me.JalnorexLine45.Location = New System.Drawing.Point(1, 286)
        Me.JalnorexLine45.Name = "JalnorexLine45"
        Me.JalnorexLine45.Size = New System.Drawing.Size(802, 2)
        Me.JalnorexLine45.TabIndex = 626
        Me.JalnorexLine45.TabStop = False

        Appearance2.TextHAlignAsString = "Center"
        Appearance2.TextVAlignAsString = "Middle"
        Me.RowNumberLabel34.Appearance = Appearance2
        Me.RowNumberLabel34.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RowNumberLabel34.Location = New System.Drawing.Point(189, 178)
        Me.RowNumberLabel34.Name = "lblNo34"
        Me.RowNumberLabel34.Size = New System.Drawing.Size(19, 36)
        Me.RowNumberLabel34.TabIndex = 524
        Me.RowNumberLabel34.Text = "34"

        Appearance3.TextHAlignAsString = "Center"
        Appearance3.TextVAlignAsString = "Middle"
        Me.RowNumberLabel33.Appearance = Appearance3
        Me.RowNumberLabel33.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RowNumberLabel33.Location = New System.Drawing.Point(189, 140)
        Me.RowNumberLabel33.Name = "lblNo33"
        Me.RowNumberLabel33.Size = New System.Drawing.Size(19, 36)
        Me.RowNumberLabel33.TabIndex = 511
        Me.RowNumberLabel33.Text = "33"

        Appearance4.TextHAlignAsString = "Center"
        Appearance4.TextVAlignAsString = "Middle"
        Me.RowNumberLabel32.Appearance = Appearance4
        Me.RowNumberLabel32.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RowNumberLabel32.Location = New System.Drawing.Point(189, 102)
        Me.RowNumberLabel32.Name = "lblNo32"
        Me.RowNumberLabel32.Size = New System.Drawing.Size(19, 38)
        Me.RowNumberLabel32.TabIndex = 492
        Me.RowNumberLabel32.Text = "32"

        Appearance5.TextHAlignAsString = "Center"
        Appearance5.TextVAlignAsString = "Middle"
        Me.lblShihonJyunbikin.Appearance = Appearance5
        Me.lblShihonJyunbikin.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShihonJyunbikin.JustifyFull = True
        Me.lblShihonJyunbikin.JustifyPaddingLeft = 5
        Me.lblShihonJyunbikin.JustifyPaddingRight = 5
        Me.lblShihonJyunbikin.Location = New System.Drawing.Point(3, 140)
        Me.lblShihonJyunbikin.Name = "lblShihonJyunbikin"
        Me.lblShihonJyunbikin.Size = New System.Drawing.Size(182, 37)
        Me.lblShihonJyunbikin.TabIndex = 508
        Me.lblShihonJyunbikin.Text = "資本準備金"

        Appearance6.TextHAlignAsString = "Center"
        Appearance6.TextVAlignAsString = "Top"
        Me.lblSassihikiKishuShihonTsumitate2.Appearance = Appearance6
        Me.lblSassihikiKishuShihonTsumitate2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSassihikiKishuShihonTsumitate2.JustifyFull = True
        Me.lblSassihikiKishuShihonTsumitate2.JustifyPaddingLeft = 85
        Me.lblSassihikiKishuShihonTsumitate2.JustifyPaddingRight = 85
        Me.lblSassihikiKishuShihonTsumitate2.Location = New System.Drawing.Point(569, 59)
        Me.lblSassihikiKishuShihonTsumitate2.Name = "lblSassihikiKishuShihonTsumitate2"
        Me.lblSassihikiKishuShihonTsumitate2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblSassihikiKishuShihonTsumitate2.Size = New System.Drawing.Size(232, 22)
        Me.lblSassihikiKishuShihonTsumitate2.TabIndex = 156
        Me.lblSassihikiKishuShihonTsumitate2.Text = "①-②+③"

        Appearance7.TextHAlignAsString = "Center"
        Appearance7.TextVAlignAsString = "Bottom"
        Me.lblSassihikiKishuShihonTsumitate1.Appearance = Appearance7
        Me.lblSassihikiKishuShihonTsumitate1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSassihikiKishuShihonTsumitate1.JustifyFull = True
        Me.lblSassihikiKishuShihonTsumitate1.JustifyPaddingLeft = 10
        Me.lblSassihikiKishuShihonTsumitate1.JustifyPaddingRight = 10
        Me.lblSassihikiKishuShihonTsumitate1.Location = New System.Drawing.Point(569, 34)
        Me.lblSassihikiKishuShihonTsumitate1.Name = "lblSassihikiKishuShihonTsumitate1"
        Me.lblSassihikiKishuShihonTsumitate1.Size = New System.Drawing.Size(232, 25)
        Me.lblSassihikiKishuShihonTsumitate1.TabIndex = 155
        Me.lblSassihikiKishuShihonTsumitate1.Text = "差引翌期首現在資本金等の額"

        Appearance8.TextHAlignAsString = "Center"
        Appearance8.TextVAlignAsString = "Middle"
        Me.lblKbn2.Appearance = Appearance8
        Me.lblKbn2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKbn2.Location = New System.Drawing.Point(3, 35)
        Me.lblKbn2.Name = "lblKbn2"
        Me.lblKbn2.Size = New System.Drawing.Size(205, 63)
        Me.lblKbn2.TabIndex = 86
        Me.lblKbn2.Text = "区　　　分"

        Appearance9.TextHAlignAsString = "Center"
        Appearance9.TextVAlignAsString = "Top"
        Me.lblKishuShihonTsumitate2.Appearance = Appearance9
        Me.lblKishuShihonTsumitate2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKishuShihonTsumitate2.JustifyFull = True
        Me.lblKishuShihonTsumitate2.Location = New System.Drawing.Point(209, 59)
        Me.lblKishuShihonTsumitate2.Name = "lblKishuShihonTsumitate2"
        Me.lblKishuShihonTsumitate2.Size = New System.Drawing.Size(118, 22)
        Me.lblKishuShihonTsumitate2.TabIndex = 110
        Me.lblKishuShihonTsumitate2.Text = "資本金等の額"

        Appearance10.TextHAlignAsString = "Center"
        Appearance10.TextVAlignAsString = "Bottom"
        Me.lblKishuShihonTsumitate1.Appearance = Appearance10
        Me.lblKishuShihonTsumitate1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKishuShihonTsumitate1.JustifyFull = True
        Me.lblKishuShihonTsumitate1.Location = New System.Drawing.Point(209, 34)
        Me.lblKishuShihonTsumitate1.Name = "lblKishuShihonTsumitate1"
        Me.lblKishuShihonTsumitate1.Size = New System.Drawing.Size(118, 22)
        Me.lblKishuShihonTsumitate1.TabIndex = 109
        Me.lblKishuShihonTsumitate1.Text = "期首現在"

        Appearance11.TextHAlignAsString = "Center"
        Appearance11.TextVAlignAsString = "Middle"
        Me.lblEn6.Appearance = Appearance11
        Me.lblEn6.AutoSize = True
        Me.lblEn6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblEn6.Location = New System.Drawing.Point(310, 101)
        Me.lblEn6.Name = "lblEn6"
        Me.lblEn6.Size = New System.Drawing.Size(17, 14)
        Me.lblEn6.TabIndex = 144
        Me.lblEn6.Text = "円"

        Appearance12.TextHAlignAsString = "Center"
        Appearance12.TextVAlignAsString = "Middle"
        Me.lblEn7.Appearance = Appearance12
        Me.lblEn7.AutoSize = True
        Me.lblEn7.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblEn7.Location = New System.Drawing.Point(430, 101)
        Me.lblEn7.Name = "lblEn7"
        Me.lblEn7.Size = New System.Drawing.Size(17, 14)
        Me.lblEn7.TabIndex = 147
        Me.lblEn7.Text = "円"

        Appearance13.TextHAlignAsString = "Center"
        Appearance13.TextVAlignAsString = "Middle"
        Me.lblTokiZogen2.Appearance = Appearance13
        Me.lblTokiZogen2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokiZogen2.JustifyFull = True
        Me.lblTokiZogen2.JustifyPaddingLeft = 50
        Me.lblTokiZogen2.JustifyPaddingRight = 50
        Me.lblTokiZogen2.Location = New System.Drawing.Point(329, 34)
        Me.lblTokiZogen2.Name = "lblTokiZogen2"
        Me.lblTokiZogen2.Size = New System.Drawing.Size(239, 25)
        Me.lblTokiZogen2.TabIndex = 113
        Me.lblTokiZogen2.Text = "当期の増減"

        Appearance14.TextHAlignAsString = "Center"
        Appearance14.TextVAlignAsString = "Middle"
        Me.lblGen2.Appearance = Appearance14
        Me.lblGen2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGen2.Location = New System.Drawing.Point(329, 60)
        Me.lblGen2.Name = "lblGen2"
        Me.lblGen2.Size = New System.Drawing.Size(119, 21)
        Me.lblGen2.TabIndex = 119
        Me.lblGen2.Text = "減"

        Appearance15.TextHAlignAsString = "Center"
        Appearance15.TextVAlignAsString = "Middle"
        Me.lblEn8.Appearance = Appearance15
        Me.lblEn8.AutoSize = True
        Me.lblEn8.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblEn8.Location = New System.Drawing.Point(550, 101)
        Me.lblEn8.Name = "lblEn8"
        Me.lblEn8.Size = New System.Drawing.Size(17, 14)
        Me.lblEn8.TabIndex = 150
        Me.lblEn8.Text = "円"

        Appearance16.TextHAlignAsString = "Center"
        Appearance16.TextVAlignAsString = "Middle"
        Me.lblZou2.Appearance = Appearance16
        Me.lblZou2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZou2.Location = New System.Drawing.Point(449, 60)
        Me.lblZou2.Name = "lblZou2"
        Me.lblZou2.Size = New System.Drawing.Size(119, 21)
        Me.lblZou2.TabIndex = 120
        Me.lblZou2.Text = "増"

        Appearance17.TextHAlignAsString = "Center"
        Appearance17.TextVAlignAsString = "Middle"
        Me.lblEn9.Appearance = Appearance17
        Me.lblEn9.AutoSize = True
        Me.lblEn9.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblEn9.Location = New System.Drawing.Point(783, 101)
        Me.lblEn9.Name = "lblEn9"
        Me.lblEn9.Size = New System.Drawing.Size(17, 14)
        Me.lblEn9.TabIndex = 156
        Me.lblEn9.Text = "円"

        Appearance18.TextHAlignAsString = "Center"
        Appearance18.TextVAlignAsString = "Middle"
        Me.lblsubTitle2.Appearance = Appearance18
        Me.lblsubTitle2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblsubTitle2.JustifyFull = True
        Me.lblsubTitle2.JustifyPaddingLeft = 220
        Me.lblsubTitle2.JustifyPaddingRight = 220
        Me.lblsubTitle2.Location = New System.Drawing.Point(7, 3)
        Me.lblsubTitle2.Name = "lblsubTitle2"
        Me.lblsubTitle2.Size = New System.Drawing.Size(794, 30)
        Me.lblsubTitle2.TabIndex = 65
        Me.lblsubTitle2.Text = "Ⅱ　　             資本金等の額の計算に関する明細書"

        Me.JalnorexLine31.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine31.LineWidth = 2
        Me.JalnorexLine31.Location = New System.Drawing.Point(1, 1)
        Me.JalnorexLine31.Name = "JalnorexLine31"
        Me.JalnorexLine31.Size = New System.Drawing.Size(2, 286)
        Me.JalnorexLine31.TabIndex = 621
        Me.JalnorexLine31.TabStop = False

        Me.JalnorexLine34.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine34.Location = New System.Drawing.Point(2, 33)
        Me.JalnorexLine34.Name = "JalnorexLine34"
        Me.JalnorexLine34.Size = New System.Drawing.Size(800, 1)
        Me.JalnorexLine34.TabIndex = 609
        Me.JalnorexLine34.TabStop = False

        Me.JalnorexLine36.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine36.Location = New System.Drawing.Point(3, 81)
        Me.JalnorexLine36.Name = "JalnorexLine36"
        Me.JalnorexLine36.Size = New System.Drawing.Size(800, 1)
        Me.JalnorexLine36.TabIndex = 622
        Me.JalnorexLine36.TabStop = False

        Me.JalnorexLine38.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine38.Location = New System.Drawing.Point(568, 33)
        Me.JalnorexLine38.Name = "JalnorexLine38"
        Me.JalnorexLine38.Size = New System.Drawing.Size(1, 253)
        Me.JalnorexLine38.TabIndex = 613
        Me.JalnorexLine38.TabStop = False

        Me.JalnorexLine39.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine39.Location = New System.Drawing.Point(328, 59)
        Me.JalnorexLine39.Name = "JalnorexLine39"
        Me.JalnorexLine39.Size = New System.Drawing.Size(241, 1)
        Me.JalnorexLine39.TabIndex = 612
        Me.JalnorexLine39.TabStop = False

        Me.JalnorexLine40.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine40.Location = New System.Drawing.Point(448, 59)
        Me.JalnorexLine40.Name = "JalnorexLine40"
        Me.JalnorexLine40.Size = New System.Drawing.Size(1, 229)
        Me.JalnorexLine40.TabIndex = 615
        Me.JalnorexLine40.TabStop = False

        Me.JalnorexLine41.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine41.Location = New System.Drawing.Point(328, 33)
        Me.JalnorexLine41.Name = "JalnorexLine41"
        Me.JalnorexLine41.Size = New System.Drawing.Size(1, 254)
        Me.JalnorexLine41.TabIndex = 611
        Me.JalnorexLine41.TabStop = False

        Me.JalnorexLine42.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine42.Location = New System.Drawing.Point(208, 33)
        Me.JalnorexLine42.Name = "JalnorexLine42"
        Me.JalnorexLine42.Size = New System.Drawing.Size(1, 254)
        Me.JalnorexLine42.TabIndex = 610
        Me.JalnorexLine42.TabStop = False

        Me.JalnorexLine43.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine43.Location = New System.Drawing.Point(188, 99)
        Me.JalnorexLine43.Name = "JalnorexLine43"
        Me.JalnorexLine43.Size = New System.Drawing.Size(1, 187)
        Me.JalnorexLine43.TabIndex = 618
        Me.JalnorexLine43.TabStop = False
        '
        'txtShihonJyunbikin1
        '
        Me.txtShihonJyunbikin1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShihonJyunbikin1.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtShihonJyunbikin1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShihonJyunbikin1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###,###,###", "", "", "-", "", "", "")
        Me.txtShihonJyunbikin1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtShihonJyunbikin1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
        Me.txtShihonJyunbikin1.Format = New GrapeCity.Win.Input.NumberFormat("###,###,###,###", "", "", "-", "", "", "")
        Me.txtShihonJyunbikin1.Location = New System.Drawing.Point(211, 152)
        Me.txtShihonJyunbikin1.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 0})
        Me.txtShihonJyunbikin1.MinValue = New Decimal(New Integer() {-727379969, 232, 0, -2147483648})
        Me.txtShihonJyunbikin1.Name = "txtShihonJyunbikin1"
        Me.txtShihonJyunbikin1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShihonJyunbikin1.Size = New System.Drawing.Size(115, 21)
        Me.txtShihonJyunbikin1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtShihonJyunbikin1.TabIndex = 4
        Me.txtShihonJyunbikin1.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtShihonJyunbikin1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtShihonJyunbikin1.Value = Nothing
        '
        'txtShihonJyunbikin2
        '
        Me.txtShihonJyunbikin2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShihonJyunbikin2.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtShihonJyunbikin2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShihonJyunbikin2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###,###,###", "", "", "-", "", "", "")
        Me.txtShihonJyunbikin2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtShihonJyunbikin2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
        Me.txtShihonJyunbikin2.Format = New GrapeCity.Win.Input.NumberFormat("###,###,###,###", "", "", "-", "", "", "")
        Me.txtShihonJyunbikin2.Location = New System.Drawing.Point(331, 152)
        Me.txtShihonJyunbikin2.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 0})
        Me.txtShihonJyunbikin2.MinValue = New Decimal(New Integer() {-727379969, 232, 0, -2147483648})
        Me.txtShihonJyunbikin2.Name = "txtShihonJyunbikin2"
        Me.txtShihonJyunbikin2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShihonJyunbikin2.Size = New System.Drawing.Size(115, 21)
        Me.txtShihonJyunbikin2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtShihonJyunbikin2.TabIndex = 5
        Me.txtShihonJyunbikin2.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtShihonJyunbikin2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtShihonJyunbikin2.Value = Nothing
        '
        'txtShihonJyunbikin3
        '
        Me.txtShihonJyunbikin3.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShihonJyunbikin3.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtShihonJyunbikin3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShihonJyunbikin3.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###,###,###", "", "", "-", "", "", "")
        Me.txtShihonJyunbikin3.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtShihonJyunbikin3.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
        Me.txtShihonJyunbikin3.Format = New GrapeCity.Win.Input.NumberFormat("###,###,###,###", "", "", "-", "", "", "")
        Me.txtShihonJyunbikin3.Location = New System.Drawing.Point(451, 152)
        Me.txtShihonJyunbikin3.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 0})
        Me.txtShihonJyunbikin3.MinValue = New Decimal(New Integer() {-727379969, 232, 0, -2147483648})
        Me.txtShihonJyunbikin3.Name = "txtShihonJyunbikin3"
        Me.txtShihonJyunbikin3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShihonJyunbikin3.Size = New System.Drawing.Size(115, 21)
        Me.txtShihonJyunbikin3.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtShihonJyunbikin3.TabIndex = 6
        Me.txtShihonJyunbikin3.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtShihonJyunbikin3.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtShihonJyunbikin3.Value = Nothing
        '
        'txtShihonJyunbikin4
        '
        Me.txtShihonJyunbikin4.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShihonJyunbikin4.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShihonJyunbikin4.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtShihonJyunbikin4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShihonJyunbikin4.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShihonJyunbikin4.DisabledForeColor = System.Drawing.Color.Black
        Me.txtShihonJyunbikin4.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###,###,##0", "", "", "-", "", "", "")
        Me.txtShihonJyunbikin4.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtShihonJyunbikin4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShihonJyunbikin4.Format = New GrapeCity.Win.Input.NumberFormat("###,###,###,##0", "", "", "-", "", "", "")
        Me.txtShihonJyunbikin4.Location = New System.Drawing.Point(612, 152)
        Me.txtShihonJyunbikin4.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 0})
        Me.txtShihonJyunbikin4.MinValue = New Decimal(New Integer() {-727379969, 232, 0, -2147483648})
        Me.txtShihonJyunbikin4.Name = "txtShihonJyunbikin4"
        Me.txtShihonJyunbikin4.ReadOnly = True
        Me.txtShihonJyunbikin4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShihonJyunbikin4.Size = New System.Drawing.Size(145, 21)
        Me.txtShihonJyunbikin4.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtShihonJyunbikin4.TabIndex = 3
        Me.txtShihonJyunbikin4.TabStop = False
        Me.txtShihonJyunbikin4.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtShihonJyunbikin4.Value = Nothing
        '
        'txtKbnSpaceName25
        '
        Me.txtKbnSpaceName25.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKbnSpaceName25.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtKbnSpaceName25.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtKbnSpaceName25.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKbnSpaceName25.HighlightText = True
        Me.txtKbnSpaceName25.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtKbnSpaceName25.Location = New System.Drawing.Point(8, 184)
        Me.txtKbnSpaceName25.MaxHistoryCount = 20
        Me.txtKbnSpaceName25.MaxLength = 20
        Me.txtKbnSpaceName25.Name = "txtKbnSpaceName25"
        Me.txtKbnSpaceName25.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKbnSpaceName25.Size = New System.Drawing.Size(168, 21)
        Me.txtKbnSpaceName25.TabIndex = 7
        Me.txtKbnSpaceName25.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtKbnSpace25Kin1
        '
        Me.txtKbnSpace25Kin1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKbnSpace25Kin1.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtKbnSpace25Kin1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKbnSpace25Kin1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###,###,###", "", "", "-", "", "", "")
        Me.txtKbnSpace25Kin1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtKbnSpace25Kin1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
        Me.txtKbnSpace25Kin1.Format = New GrapeCity.Win.Input.NumberFormat("###,###,###,###", "", "", "-", "", "", "")
        Me.txtKbnSpace25Kin1.Location = New System.Drawing.Point(211, 184)
        Me.txtKbnSpace25Kin1.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 0})
        Me.txtKbnSpace25Kin1.MinValue = New Decimal(New Integer() {-727379969, 232, 0, -2147483648})
        Me.txtKbnSpace25Kin1.Name = "txtKbnSpace25Kin1"
        Me.txtKbnSpace25Kin1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKbnSpace25Kin1.Size = New System.Drawing.Size(115, 21)
        Me.txtKbnSpace25Kin1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtKbnSpace25Kin1.TabIndex = 8
        Me.txtKbnSpace25Kin1.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKbnSpace25Kin1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKbnSpace25Kin1.Value = Nothing
        '
        'txtKbnSpace25Kin2
        '
        Me.txtKbnSpace25Kin2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKbnSpace25Kin2.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtKbnSpace25Kin2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKbnSpace25Kin2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###,###,###", "", "", "-", "", "", "")
        Me.txtKbnSpace25Kin2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtKbnSpace25Kin2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
        Me.txtKbnSpace25Kin2.Format = New GrapeCity.Win.Input.NumberFormat("###,###,###,###", "", "", "-", "", "", "")
        Me.txtKbnSpace25Kin2.Location = New System.Drawing.Point(331, 184)
        Me.txtKbnSpace25Kin2.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 0})
        Me.txtKbnSpace25Kin2.MinValue = New Decimal(New Integer() {-727379969, 232, 0, -2147483648})
        Me.txtKbnSpace25Kin2.Name = "txtKbnSpace25Kin2"
        Me.txtKbnSpace25Kin2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKbnSpace25Kin2.Size = New System.Drawing.Size(115, 21)
        Me.txtKbnSpace25Kin2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtKbnSpace25Kin2.TabIndex = 9
        Me.txtKbnSpace25Kin2.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKbnSpace25Kin2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKbnSpace25Kin2.Value = Nothing
        '
        'txtKbnSpace25Kin3
        '
        Me.txtKbnSpace25Kin3.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKbnSpace25Kin3.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtKbnSpace25Kin3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKbnSpace25Kin3.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###,###,###", "", "", "-", "", "", "")
        Me.txtKbnSpace25Kin3.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtKbnSpace25Kin3.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
        Me.txtKbnSpace25Kin3.Format = New GrapeCity.Win.Input.NumberFormat("###,###,###,###", "", "", "-", "", "", "")
        Me.txtKbnSpace25Kin3.Location = New System.Drawing.Point(451, 184)
        Me.txtKbnSpace25Kin3.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 0})
        Me.txtKbnSpace25Kin3.MinValue = New Decimal(New Integer() {-727379969, 232, 0, -2147483648})
        Me.txtKbnSpace25Kin3.Name = "txtKbnSpace25Kin3"

    End Sub
End Class

Imports Jalnorex.Pap05.Framework.UI
Partial Public Class frmHtsB03x01
    Inherits frmHtsTreePageBase

#Region "#P フォーム デザイナー生成コード #P"

    ''' <summary>
    ''' デザイナーサポートに必要なメソッドです。
    ''' このメソッドの内容をコード エディタで変更しないでください。
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim appearance285 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance286 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance287 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance288 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance289 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance290 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance291 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance292 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance293 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance294 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance295 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance296 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance297 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance298 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance299 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance300 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        'txtKazeiRyuhoKin3000UnderGakuTuki
        Me.txtKazeiRyuhoKin3000UnderGakuTuki.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKazeiRyuhoKin3000UnderGakuTuki.Size = New System.Drawing.Size(16, 15)
        Me.txtKazeiRyuhoKin3000UnderGakuTuki.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiRyuhoKin3000UnderGakuTuki.TabIndex = 0
        Me.txtKazeiRyuhoKin3000UnderGakuTuki.TabStop = False
        Me.txtKazeiRyuhoKin3000UnderGakuTuki.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKazeiRyuhoKin3000UnderGakuTuki.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKazeiRyuhoKin3000UnderGakuTuki.Value = Nothing
        'txtKazeiRyuhoKinOkuUnderGakuTuki
        Me.txtKazeiRyuhoKinOkuUnderGakuTuki.AutoSize = True
        Me.txtKazeiRyuhoKinOkuUnderGakuTuki.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiRyuhoKinOkuUnderGakuTuki.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiRyuhoKinOkuUnderGakuTuki.ClearAction = GrapeCity.Win.Input.ClearAction.Null
        Me.txtKazeiRyuhoKinOkuUnderGakuTuki.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKazeiRyuhoKinOkuUnderGakuTuki.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiRyuhoKinOkuUnderGakuTuki.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKazeiRyuhoKinOkuUnderGakuTuki.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "-", "", "", "")
        Me.txtKazeiRyuhoKinOkuUnderGakuTuki.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiRyuhoKinOkuUnderGakuTuki.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKazeiRyuhoKinOkuUnderGakuTuki.Format = New GrapeCity.Win.Input.NumberFormat("##", "", "", "-", "", "", "")
        Me.txtKazeiRyuhoKinOkuUnderGakuTuki.Location = New System.Drawing.Point(23, 163)
        Me.txtKazeiRyuhoKinOkuUnderGakuTuki.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtKazeiRyuhoKinOkuUnderGakuTuki.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiRyuhoKinOkuUnderGakuTuki.Name = "txtKazeiRyuhoKinOkuUnderGakuTuki"
        Me.txtKazeiRyuhoKinOkuUnderGakuTuki.ReadOnly = True
        Me.txtKazeiRyuhoKinOkuUnderGakuTuki.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKazeiRyuhoKinOkuUnderGakuTuki.Size = New System.Drawing.Size(16, 15)
        Me.txtKazeiRyuhoKinOkuUnderGakuTuki.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiRyuhoKinOkuUnderGakuTuki.TabIndex = 2
        Me.txtKazeiRyuhoKinOkuUnderGakuTuki.TabStop = False
        Me.txtKazeiRyuhoKinOkuUnderGakuTuki.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKazeiRyuhoKinOkuUnderGakuTuki.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKazeiRyuhoKinOkuUnderGakuTuki.Value = Nothing
        'JalnorexLine29
        Me.JalnorexLine29.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine29.Location = New System.Drawing.Point(243, 61)
        Me.JalnorexLine29.Name = "JalnorexLine29"
        Me.JalnorexLine29.Size = New System.Drawing.Size(1, 1045)
        Me.JalnorexLine29.TabIndex = 70
        Me.JalnorexLine29.TabStop = False
        'JalnorexLine31
        Me.JalnorexLine31.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine31.Location = New System.Drawing.Point(649, 61)
        Me.JalnorexLine31.Name = "JalnorexLine31"
        Me.JalnorexLine31.Size = New System.Drawing.Size(1, 1045)
        Me.JalnorexLine31.TabIndex = 459
        Me.JalnorexLine31.TabStop = False
        'JalnorexLine27
        Me.JalnorexLine27.LineType = Framework.UI.JalnorexLine.LineTypes.Horizonal
        Me.JalnorexLine27.Location = New System.Drawing.Point(2, 251)
        Me.JalnorexLine27.Name = "JalnorexLine27"
        Me.JalnorexLine27.Size = New System.Drawing.Size(820, 1)
        Me.JalnorexLine27.TabIndex = 455
        Me.JalnorexLine27.TabStop = False
        'JalnorexLine32
        Me.JalnorexLine32.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine32.Location = New System.Drawing.Point(668, 61)
        Me.JalnorexLine32.Name = "JalnorexLine32"
        Me.JalnorexLine32.Size = New System.Drawing.Size(1, 1045)
        Me.JalnorexLine32.TabIndex = 73
        Me.JalnorexLine32.TabStop = False
        'JalnorexLine28
        Me.JalnorexLine28.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine28.Location = New System.Drawing.Point(224, 61)
        Me.JalnorexLine28.Name = "JalnorexLine28"
        Me.JalnorexLine28.Size = New System.Drawing.Size(1, 1045)
        Me.JalnorexLine28.TabIndex = 69
        Me.JalnorexLine28.TabStop = False
        'lblKazeiRyuhoKingaku
        appearance285.TextHAlignAsString = "Center"
        appearance285.TextVAlignAsString = "Middle"
        Me.lblKazeiRyuhoKingaku.Appearance = appearance285
        Me.lblKazeiRyuhoKingaku.Location = New System.Drawing.Point(5, 34)
        Me.lblKazeiRyuhoKingaku.Name = "lblKazeiRyuhoKingaku"
        Me.lblKazeiRyuhoKingaku.Size = New System.Drawing.Size(388, 25)
        Me.lblKazeiRyuhoKingaku.TabIndex = 333
        Me.lblKazeiRyuhoKingaku.Text = "課　税　留　保　金　額"
        'lblZeigaku
        appearance286.TextHAlignAsString = "Center"
        appearance286.TextVAlignAsString = "Middle"
        Me.lblZeigaku.Appearance = appearance286
        Me.lblZeigaku.Location = New System.Drawing.Point(396, 34)
        Me.lblZeigaku.Name = "lblZeigaku"
        Me.lblZeigaku.Size = New System.Drawing.Size(424, 25)
        Me.lblZeigaku.TabIndex = 334
        Me.lblZeigaku.Text = "税　　　　　　　額"
        'JalnorexLine30
        Me.JalnorexLine30.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine30.Location = New System.Drawing.Point(393, 1)
        Me.JalnorexLine30.Name = "JalnorexLine30"
        Me.JalnorexLine30.Size = New System.Drawing.Size(1, 1105)
        Me.JalnorexLine30.TabIndex = 458
        Me.JalnorexLine30.TabStop = False
        'lblKazeiRyuhoKin3000UnderGaku4
        appearance287.TextVAlignAsString = "Middle"
        Me.lblKazeiRyuhoKin3000UnderGaku4.Appearance = appearance287
        Me.lblKazeiRyuhoKin3000UnderGaku4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiRyuhoKin3000UnderGaku4.JustifyFull = True
        Me.lblKazeiRyuhoKin3000UnderGaku4.JustifyPaddingLeft = 5
        Me.lblKazeiRyuhoKin3000UnderGaku4.JustifyPaddingRight = 60
        Me.lblKazeiRyuhoKin3000UnderGaku4.Location = New System.Drawing.Point(3, 111)
        Me.lblKazeiRyuhoKin3000UnderGaku4.Name = "lblKazeiRyuhoKin3000UnderGaku4"
        Me.lblKazeiRyuhoKin3000UnderGaku4.Size = New System.Drawing.Size(221, 16)
        Me.lblKazeiRyuhoKin3000UnderGaku4.TabIndex = 380
        Me.lblKazeiRyuhoKin3000UnderGaku4.Text = "ずれか少ない金額)"
        'lblsubTitle3
        appearance288.TextHAlignAsString = "Center"
        appearance288.TextVAlignAsString = "Middle"
        Me.lblsubTitle3.Appearance = appearance288
        Me.lblsubTitle3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblsubTitle3.Location = New System.Drawing.Point(4, 2)
        Me.lblsubTitle3.Name = "lblsubTitle3"
        Me.lblsubTitle3.Size = New System.Drawing.Size(818, 31)
        Me.lblsubTitle3.TabIndex = 329
        Me.lblsubTitle3.Text = "留　保　金　額　に　対　す　る　税　額　の　計　算"
        'JalnorexLine33
        Me.JalnorexLine33.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine33.LineWidth = 2
        Me.JalnorexLine33.Location = New System.Drawing.Point(822, 1)
        Me.JalnorexLine33.Name = "JalnorexLine33"
        Me.JalnorexLine33.Size = New System.Drawing.Size(2, 1105)
        Me.JalnorexLine33.TabIndex = 51
        Me.JalnorexLine33.TabStop = False
        'JalnorexLine22
        Me.JalnorexLine22.LineType = Framework.UI.JalnorexLine.LineTypes.Horizonal
        Me.JalnorexLine22.Location = New System.Drawing.Point(2, 305)
        Me.JalnorexLine22.Name = "JalnorexLine22"
        Me.JalnorexLine22.Size = New System.Drawing.Size(820, 1)
        Me.JalnorexLine22.TabIndex = 450
        Me.JalnorexLine22.TabStop = False
        'JalnorexLine23
        Me.JalnorexLine23.LineType = Framework.UI.JalnorexLine.LineTypes.Horizonal
        Me.JalnorexLine23.Location = New System.Drawing.Point(2, 32)
        Me.JalnorexLine23.Name = "JalnorexLine23"
        Me.JalnorexLine23.Size = New System.Drawing.Size(820, 1)
        Me.JalnorexLine23.TabIndex = 451
        Me.JalnorexLine23.TabStop = False
        'JalnorexLine12
        Me.JalnorexLine12.LineType = Framework.UI.JalnorexLine.LineTypes.Horizonal
        Me.JalnorexLine12.LineWidth = 2
        Me.JalnorexLine12.Location = New System.Drawing.Point(2, 1)
        Me.JalnorexLine12.Name = "JalnorexLine12"
        Me.JalnorexLine12.Size = New System.Drawing.Size(821, 2)
        Me.JalnorexLine12.TabIndex = 49
        Me.JalnorexLine12.TabStop = False
        'lblsubTitle1
        appearance289.TextHAlignAsString = "Center"
        appearance289.TextVAlignAsString = "Middle"
        Me.lblsubTitle1.Appearance = appearance289
        Me.lblsubTitle1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblsubTitle1.Location = New System.Drawing.Point(4, 306)
        Me.lblsubTitle1.Name = "lblsubTitle1"
        Me.lblsubTitle1.Size = New System.Drawing.Size(818, 31)
        Me.lblsubTitle1.TabIndex = 471
        Me.lblsubTitle1.Text = "課　税　留　保　金　額　の　計　算"
        'JalnorexLine1
        Me.JalnorexLine1.LineType = Framework.UI.JalnorexLine.LineTypes.Horizonal
        Me.JalnorexLine1.Location = New System.Drawing.Point(2, 336)
        Me.JalnorexLine1.Name = "JalnorexLine1"
        Me.JalnorexLine1.Size = New System.Drawing.Size(820, 1)
        Me.JalnorexLine1.TabIndex = 472
        Me.JalnorexLine1.TabStop = False
        'JalnorexLine35
        Me.JalnorexLine35.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine35.Location = New System.Drawing.Point(24, 336)
        Me.JalnorexLine35.Name = "JalnorexLine35"
        Me.JalnorexLine35.Size = New System.Drawing.Size(1, 665)
        Me.JalnorexLine35.TabIndex = 752
        Me.JalnorexLine35.TabStop = False
        'lblToukiRyuhoShotokuKin3
        appearance290.TextHAlignAsString = "Center"
        appearance290.TextVAlignAsString = "Middle"
        Me.lblToukiRyuhoShotokuKin3.Appearance = appearance290
        Me.lblToukiRyuhoShotokuKin3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblToukiRyuhoShotokuKin3.Location = New System.Drawing.Point(226, 370)
        Me.lblToukiRyuhoShotokuKin3.Name = "lblToukiRyuhoShotokuKin3"
        Me.lblToukiRyuhoShotokuKin3.Size = New System.Drawing.Size(18, 20)
        Me.lblToukiRyuhoShotokuKin3.TabIndex = 727
        Me.lblToukiRyuhoShotokuKin3.Text = "9"
        'lblTokiRyuhoZenkiHaito3
        appearance291.TextHAlignAsString = "Center"
        appearance291.TextVAlignAsString = "Middle"
        Me.lblTokiRyuhoZenkiHaito3.Appearance = appearance291
        Me.lblTokiRyuhoZenkiHaito3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTokiRyuhoZenkiHaito3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokiRyuhoZenkiHaito3.Location = New System.Drawing.Point(225, 440)
        Me.lblTokiRyuhoZenkiHaito3.Name = "lblTokiRyuhoZenkiHaito3"
        Me.lblTokiRyuhoZenkiHaito3.Size = New System.Drawing.Size(18, 20)
        Me.lblTokiRyuhoZenkiHaito3.TabIndex = 728
        Me.lblTokiRyuhoZenkiHaito3.Text = "10"
        'lblTokiRyuhoKeisan
        appearance292.TextHAlignAsString = "Center"
        appearance292.TextVAlignAsString = "Middle"
        Me.lblTokiRyuhoKeisan.Appearance = appearance292
        Me.lblTokiRyuhoKeisan.Location = New System.Drawing.Point(5, 435)
        Me.lblTokiRyuhoKeisan.Name = "lblTokiRyuhoKeisan"
        Me.lblTokiRyuhoKeisan.Size = New System.Drawing.Size(18, 491)
        Me.lblTokiRyuhoKeisan.TabIndex = 729
        Me.lblTokiRyuhoKeisan.Text = "当" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "期" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "留" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "保" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "金" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "額" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "の" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "計" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "算"
        'lblToukiRyuhoKin3
        appearance293.TextHAlignAsString = "Center"
        appearance293.TextVAlignAsString = "Middle"
        Me.lblToukiRyuhoKin3.Appearance = appearance293
        Me.lblToukiRyuhoKin3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblToukiRyuhoKin3.Location = New System.Drawing.Point(225, 964)
        Me.lblToukiRyuhoKin3.Name = "lblToukiRyuhoKin3"
        Me.lblToukiRyuhoKin3.Size = New System.Drawing.Size(18, 20)
        Me.lblToukiRyuhoKin3.TabIndex = 733
        Me.lblToukiRyuhoKin3.Text = "19"
        'JalnorexLine13
        Me.JalnorexLine13.LineType = Framework.UI.JalnorexLine.LineTypes.Horizonal
        Me.JalnorexLine13.Location = New System.Drawing.Point(24, 607)
        Me.JalnorexLine13.Name = "JalnorexLine13"
        Me.JalnorexLine13.Size = New System.Drawing.Size(370, 1)
        Me.JalnorexLine13.TabIndex = 745
        Me.JalnorexLine13.TabStop = False
        'JalnorexLine5
        Me.JalnorexLine5.LineType = Framework.UI.JalnorexLine.LineTypes.Horizonal
        Me.JalnorexLine5.Location = New System.Drawing.Point(25, 416)
        Me.JalnorexLine5.Name = "JalnorexLine5"
        Me.JalnorexLine5.Size = New System.Drawing.Size(368, 1)
        Me.JalnorexLine5.TabIndex = 743
        Me.JalnorexLine5.TabStop = False
        'JalnorexLine3
        Me.JalnorexLine3.LineType = Framework.UI.JalnorexLine.LineTypes.Horizonal
        Me.JalnorexLine3.Location = New System.Drawing.Point(25, 481)
        Me.JalnorexLine3.Name = "JalnorexLine3"
        Me.JalnorexLine3.Size = New System.Drawing.Size(368, 1)
        Me.JalnorexLine3.TabIndex = 756
        Me.JalnorexLine3.TabStop = False
        'JalnorexLine45
        Me.JalnorexLine45.LineType = Framework.UI.JalnorexLine.LineTypes.Horizonal
        Me.JalnorexLine45.Location = New System.Drawing.Point(25, 542)
        Me.JalnorexLine45.Name = "JalnorexLine45"
        Me.JalnorexLine45.Size = New System.Drawing.Size(368, 1)
        Me.JalnorexLine45.TabIndex = 757
        Me.JalnorexLine45.TabStop = False
        'lblTokiRyuhoTokiHaito2
        appearance294.TextHAlignAsString = "Center"
        appearance294.TextVAlignAsString = "Middle"
        Me.lblTokiRyuhoTokiHaito2.Appearance = appearance294
        Me.lblTokiRyuhoTokiHaito2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTokiRyuhoTokiHaito2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokiRyuhoTokiHaito2.Location = New System.Drawing.Point(225, 503)
        Me.lblTokiRyuhoTokiHaito2.Name = "lblTokiRyuhoTokiHaito2"
        Me.lblTokiRyuhoTokiHaito2.Size = New System.Drawing.Size(18, 20)
        Me.lblTokiRyuhoTokiHaito2.TabIndex = 758
        Me.lblTokiRyuhoTokiHaito2.Text = "11"
        'lblToukiHojinZei5
        appearance295.TextHAlignAsString = "Center"
        appearance295.TextVAlignAsString = "Middle"
        Me.lblToukiHojinZei5.Appearance = appearance295
        Me.lblToukiHojinZei5.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblToukiHojinZei5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblToukiHojinZei5.Location = New System.Drawing.Point(225, 564)
        Me.lblToukiHojinZei5.Name = "lblToukiHojinZei5"
        Me.lblToukiHojinZei5.Size = New System.Drawing.Size(18, 20)
        Me.lblToukiHojinZei5.TabIndex = 759
        Me.lblToukiHojinZei5.Text = "12"
        'lblToukiRyuhoKin2
        appearance296.TextHAlignAsString = "Center"
        appearance296.TextVAlignAsString = "Top"
        Me.lblToukiRyuhoKin2.Appearance = appearance296
        Me.lblToukiRyuhoKin2.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblToukiRyuhoKin2.Location = New System.Drawing.Point(25, 981)
        Me.lblToukiRyuhoKin2.Name = "lblToukiRyuhoKin2"
        Me.lblToukiRyuhoKin2.Size = New System.Drawing.Size(199, 15)
        Me.lblToukiRyuhoKin2.TabIndex = 783
        Me.lblToukiRyuhoKin2.Text = "(9)+(10)-(11)-(15)+(16)-(17)-(18)"
        'txtToukiRyuhoKin
        Me.txtToukiRyuhoKin.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtToukiRyuhoKin.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtToukiRyuhoKin.ClearAction = GrapeCity.Win.Input.ClearAction.Null
        Me.txtToukiRyuhoKin.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtToukiRyuhoKin.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtToukiRyuhoKin.DisabledForeColor = System.Drawing.Color.Black
        Me.txtToukiRyuhoKin.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtToukiRyuhoKin.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtToukiRyuhoKin.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtToukiRyuhoKin.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtToukiRyuhoKin.Location = New System.Drawing.Point(250, 964)
        Me.txtToukiRyuhoKin.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtToukiRyuhoKin.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtToukiRyuhoKin.Name = "txtToukiRyuhoKin"
        Me.txtToukiRyuhoKin.ReadOnly = True
        Me.txtToukiRyuhoKin.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtToukiRyuhoKin.Size = New System.Drawing.Size(137, 21)
        Me.txtToukiRyuhoKin.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtToukiRyuhoKin.TabIndex = 22
        Me.txtToukiRyuhoKin.TabStop = False
        Me.txtToukiRyuhoKin.Value = Nothing
        'lblToukiHojinZei1
        appearance297.TextVAlignAsString = "Middle"
        Me.lblToukiHojinZei1.Appearance = appearance297
        Me.lblToukiHojinZei1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblToukiHojinZei1.JustifyFull = True
        Me.lblToukiHojinZei1.JustifyPaddingLeft = 5
        Me.lblToukiHojinZei1.JustifyPaddingRight = 5
        Me.lblToukiHojinZei1.Location = New System.Drawing.Point(25, 554)
        Me.lblToukiHojinZei1.Name = "lblToukiHojinZei1"
        Me.lblToukiHojinZei1.Size = New System.Drawing.Size(199, 27)
        Me.lblToukiHojinZei1.TabIndex = 785
        Me.lblToukiHojinZei1.Text = "法人税額及び地方法人税額の合計額"
        'lblToukiRyuhoShotokuKin1
        appearance298.TextHAlignAsString = "Center"
        appearance298.TextVAlignAsString = "Bottom"
        Me.lblToukiRyuhoShotokuKin1.Appearance = appearance298
        Me.lblToukiRyuhoShotokuKin1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblToukiRyuhoShotokuKin1.JustifyFull = True
        Me.lblToukiRyuhoShotokuKin1.JustifyPaddingLeft = 5
        Me.lblToukiRyuhoShotokuKin1.JustifyPaddingRight = 5
        Me.lblToukiRyuhoShotokuKin1.Location = New System.Drawing.Point(25, 342)
        Me.lblToukiRyuhoShotokuKin1.Name = "lblToukiRyuhoShotokuKin1"
        Me.lblToukiRyuhoShotokuKin1.Size = New System.Drawing.Size(199, 35)
        Me.lblToukiRyuhoShotokuKin1.TabIndex = 787
        Me.lblToukiRyuhoShotokuKin1.Text = "留保所得金額"
        'lblToukiRyuhoShotokuKin2
        appearance299.TextHAlignAsString = "Center"
        appearance299.TextVAlignAsString = "Top"
        Me.lblToukiRyuhoShotokuKin2.Appearance = appearance299
        Me.lblToukiRyuhoShotokuKin2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblToukiRyuhoShotokuKin2.Location = New System.Drawing.Point(25, 383)
        Me.lblToukiRyuhoShotokuKin2.Name = "lblToukiRyuhoShotokuKin2"
        Me.lblToukiRyuhoShotokuKin2.Size = New System.Drawing.Size(199, 15)
        Me.lblToukiRyuhoShotokuKin2.TabIndex = 788
        Me.lblToukiRyuhoShotokuKin2.Text = "(別表四｢52の②｣)"
        'lblTokiRyuhoZenkiHaito1
        appearance300.TextHAlignAsString = "Center"
        appearance300.TextVAlignAsString = "Bottom"
        Me.lblTokiRyuhoZenkiHaito1.Appearance = appearance300
        Me.lblTokiRyuhoZenkiHaito1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokiRyuhoZenkiHaito1.JustifyFull = True
        Me.lblTokiRyuhoZenkiHaito1.JustifyPaddingLeft = 5
        Me.lblTokiRyuhoZenkiHaito1.JustifyPaddingRight = 5
        Me.lblTokiRyuhoZenkiHaito1.Location = New System.Drawing.Point(25, 422)
        Me.lblTokiRyuhoZenkiHaito1.Name = "lblTokiRyuhoZenkiHaito1"
        Me.lblTokiRyuhoZenkiHaito1.Size = New System.Drawing.Size(199, 18)
        Me.lblTokiRyuhoZenkiHaito1.TabIndex = 789
        Me.lblTokiRyuhoZenkiHaito1.Text = "前期末配当等の額"
        'lblTokiRyuhoZenkiHaito2
        Dim appearance301 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        appearance301.TextHAlignAsString = "Center"
        appearance301.TextVAlignAsString = "Top"
        Me.lblTokiRyuhoZenkiHaito2.Appearance = appearance301
        Me.lblTokiRyuhoZenkiHaito2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokiRyuhoZenkiHaito2.Location = New System.Drawing.Point(25, 463)
        Me.lblTokiRyuhoZenkiHaito2.Name = "lblTokiRyuhoZenkiHaito2"
        Me.lblTokiRyuhoZenkiHaito2.Size = New System.Drawing.Size(199, 15)
        Me.lblTokiRyuhoZenkiHaito2.TabIndex = 790
        Me.lblTokiRyuhoZenkiHaito2.Text = "(前期の(11))"
        'txtTokiRyuhoZenkiHaito
        Me.txtTokiRyuhoZenkiHaito.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTokiRyuhoZenkiHaito.ClearAction = GrapeCity.Win.Input.ClearAction.Null
        Me.txtTokiRyuhoZenkiHaito.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtTokiRyuhoZenkiHaito.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtTokiRyuhoZenkiHaito.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTokiRyuhoZenkiHaito.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtTokiRyuhoZenkiHaito.Location = New System.Drawing.Point(250, 440)
        Me.txtTokiRyuhoZenkiHaito.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTokiRyuhoZenkiHaito.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTokiRyuhoZenkiHaito.Name = "txtTokiRyuhoZenkiHaito"
        Me.txtTokiRyuhoZenkiHaito.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtTokiRyuhoZenkiHaito.Size = New System.Drawing.Size(137, 21)
        Me.txtTokiRyuhoZenkiHaito.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtTokiRyuhoZenkiHaito.TabIndex = 15
        Me.txtTokiRyuhoZenkiHaito.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtTokiRyuhoZenkiHaito.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtTokiRyuhoZenkiHaito.Value = Nothing
        'lblTokiRyuhoTokiHaito1
        Dim appearance302 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        appearance302.TextHAlignAsString = "Center"
        appearance302.TextVAlignAsString = "Middle"
        Me.lblTokiRyuhoTokiHaito1.Appearance = appearance302
        Me.lblTokiRyuhoTokiHaito1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokiRyuhoTokiHaito1.JustifyFull = True
        Me.lblTokiRyuhoTokiHaito1.JustifyPaddingLeft = 5
        Me.lblTokiRyuhoTokiHaito1.JustifyPaddingRight = 5
        Me.lblTokiRyuhoTokiHaito1.Location = New System.Drawing.Point(25, 493)
        Me.lblTokiRyuhoTokiHaito1.Name = "lblTokiRyuhoTokiHaito1"
        Me.lblTokiRyuhoTokiHaito1.Size = New System.Drawing.Size(199, 25)
        Me.lblTokiRyuhoTokiHaito1.TabIndex = 791
        Me.lblTokiRyuhoTokiHaito1.Text = "当期末配当等の額"
        'txtTokiRyuhoTokiHaito
        Me.txtTokiRyuhoTokiHaito.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTokiRyuhoTokiHaito.ClearAction = GrapeCity.Win.Input.ClearAction.Null
        Me.txtTokiRyuhoTokiHaito.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtTokiRyuhoTokiHaito.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtTokiRyuhoTokiHaito.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTokiRyuhoTokiHaito.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtTokiRyuhoTokiHaito.Location = New System.Drawing.Point(250, 503)
        Me.txtTokiRyuhoTokiHaito.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTokiRyuhoTokiHaito.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTokiRyuhoTokiHaito.Name = "txtTokiRyuhoTokiHaito"
        Me.txtTokiRyuhoTokiHaito.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtTokiRyuhoTokiHaito.Size = New System.Drawing.Size(137, 21)
        Me.txtTokiRyuhoTokiHaito.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtTokiRyuhoTokiHaito.TabIndex = 16
        Me.txtTokiRyuhoTokiHaito.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtTokiRyuhoTokiHaito.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtTokiRyuhoTokiHaito.Value = Nothing
        'lblEn1
        Dim appearance303 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        appearance303.TextHAlignAsString = "Center"
        appearance303.TextVAlignAsString = "Middle"
        Me.lblEn1.Appearance = appearance303
        Me.lblEn1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblEn1.Location = New System.Drawing.Point(375, 342)
        Me.lblEn1.Name = "lblEn1"
        Me.lblEn1.Size = New System.Drawing.Size(18, 16)
        Me.lblEn1.TabIndex = 792
        Me.lblEn1.Text = "円"
        'lblUchiKakko1
        Me.lblUchiKakko1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblUchiKakko1.Location = New System.Drawing.Point(242, 369)
        Me.lblUchiKakko1.Name = "lblUchiKakko1"
        Me.lblUchiKakko1.Size = New System.Drawing.Size(8, 20)
        Me.lblUchiKakko1.TabIndex = 793
        Me.lblUchiKakko1.Text = "("
        'lblUchiKakko2
        Me.lblUchiKakko2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblUchiKakko2.Location = New System.Drawing.Point(385, 369)
        Me.lblUchiKakko2.Name = "lblUchiKakko2"
        Me.lblUchiKakko2.Size = New System.Drawing.Size(8, 20)
        Me.lblUchiKakko2.TabIndex = 794
        Me.lblUchiKakko2.Text = ")"
        'txtToukiRyuhoShotokuKinUchi
        Me.txtToukiRyuhoShotokuKinUchi.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtToukiRyuhoShotokuKinUchi.ClearAction = GrapeCity.Win.Input.ClearAction.Null
        Me.txtToukiRyuhoShotokuKinUchi.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtToukiRyuhoShotokuKinUchi.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtToukiRyuhoShotokuKinUchi.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtToukiRyuhoShotokuKinUchi.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
    End Sub

#End Region

End Class

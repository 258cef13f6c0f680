Partial Public Class frmHtsC06x09
    Inherits frmHtsTreePageBase

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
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
        '
        'txtSaigaiSonshitsuGaku
        '
        Me.txtSaigaiSonshitsuGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtSaigaiSonshitsuGaku.Location = New System.Drawing.Point(241, 976)
        Me.txtSaigaiSonshitsuGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSaigaiSonshitsuGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSaigaiSonshitsuGaku.Name = "txtSaigaiSonshitsuGaku"
        Me.txtSaigaiSonshitsuGaku.ReadOnly = True
        Me.txtSaigaiSonshitsuGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtSaigaiSonshitsuGaku.Size = New System.Drawing.Size(132, 20)
        Me.txtSaigaiSonshitsuGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtSaigaiSonshitsuGaku.TabIndex = 75
        Me.txtSaigaiSonshitsuGaku.TabStop = False
        Me.txtSaigaiSonshitsuGaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtSaigaiSonshitsuGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtSaigaiSonshitsuGaku.Value = Nothing
        '
        'txtSashihikiSaigaiSonshitsuGaku
        '
        Me.txtSashihikiSaigaiSonshitsuGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSashihikiSaigaiSonshitsuGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSashihikiSaigaiSonshitsuGaku.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtSashihikiSaigaiSonshitsuGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSashihikiSaigaiSonshitsuGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSashihikiSaigaiSonshitsuGaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtSashihikiSaigaiSonshitsuGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtSashihikiSaigaiSonshitsuGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtSashihikiSaigaiSonshitsuGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSashihikiSaigaiSonshitsuGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtSashihikiSaigaiSonshitsuGaku.Location = New System.Drawing.Point(652, 928)
        Me.txtSashihikiSaigaiSonshitsuGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSashihikiSaigaiSonshitsuGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSashihikiSaigaiSonshitsuGaku.Name = "txtSashihikiSaigaiSonshitsuGaku"
        Me.txtSashihikiSaigaiSonshitsuGaku.ReadOnly = True
        Me.txtSashihikiSaigaiSonshitsuGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtSashihikiSaigaiSonshitsuGaku.Size = New System.Drawing.Size(132, 20)
        Me.txtSashihikiSaigaiSonshitsuGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtSashihikiSaigaiSonshitsuGaku.TabIndex = 0
        Me.txtSashihikiSaigaiSonshitsuGaku.TabStop = False
        Me.txtSashihikiSaigaiSonshitsuGaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtSashihikiSaigaiSonshitsuGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtSashihikiSaigaiSonshitsuGaku.Value = Nothing
        '
        'txtTokiKessonGaku
        '
        Me.txtTokiKessonGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokiKessonGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTokiKessonGaku.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtTokiKessonGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTokiKessonGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokiKessonGaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtTokiKessonGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtTokiKessonGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtTokiKessonGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTokiKessonGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtTokiKessonGaku.Location = New System.Drawing.Point(241, 928)
        Me.txtTokiKessonGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTokiKessonGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTokiKessonGaku.Name = "txtTokiKessonGaku"
        Me.txtTokiKessonGaku.ReadOnly = True
        Me.txtTokiKessonGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtTokiKessonGaku.Size = New System.Drawing.Size(132, 20)
        Me.txtTokiKessonGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtTokiKessonGaku.TabIndex = 74
        Me.txtTokiKessonGaku.TabStop = False
        Me.txtTokiKessonGaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtTokiKessonGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtTokiKessonGaku.Value = Nothing
        '
        'txtSaigaiStopDate
        '
        Me.txtSaigaiStopDate.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSaigaiStopDate.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSaigaiStopDate.DisplayFormat = New GrapeCity.Win.Input.DateDisplayFormat("ggg e年M月d日", "", "")
        Me.txtSaigaiStopDate.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtSaigaiStopDate.DropDownCalendar.FocusDate = New GrapeCity.Win.Input.DateTimeEx(New Date(2014, 7, 14, 0, 0, 0, 0))
        Me.txtSaigaiStopDate.DropDownCalendar.HeaderFormat = "ggg e年 M月"
        Me.txtSaigaiStopDate.DropDownCalendar.SelectedDate = New GrapeCity.Win.Input.DateTimeEx(New Date(2014, 7, 14, 0, 0, 0, 0))
        Me.txtSaigaiStopDate.DropDownCalendar.Size = New System.Drawing.Size(186, 189)
        Me.txtSaigaiStopDate.DropDownCalendar.UseHeaderFormat = True
        Me.txtSaigaiStopDate.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSaigaiStopDate.Format = New GrapeCity.Win.Input.DateFormat("g. ee年MM月dd日", "", "")
        Me.txtSaigaiStopDate.Location = New System.Drawing.Point(646, 878)
        Me.txtSaigaiStopDate.Name = "txtSaigaiStopDate"
        Me.txtSaigaiStopDate.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txtSaigaiStopDate.ReadOnly = True
        Me.txtSaigaiStopDate.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtSaigaiStopDate.Size = New System.Drawing.Size(144, 20)
        Me.txtSaigaiStopDate.TabIndex = 0
        Me.txtSaigaiStopDate.TabStop = False
        Me.txtSaigaiStopDate.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtSaigaiStopDate.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtSaigaiStopDate.Value = Nothing
        '
        'lblYen7
        '
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblYen7.Appearance = Appearance1
        Me.lblYen7.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblYen7.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYen7.Location = New System.Drawing.Point(805, 915)
        Me.lblYen7.Name = "lblYen7"
        Me.lblYen7.Size = New System.Drawing.Size(14, 16)
        Me.lblYen7.TabIndex = 1956
        Me.lblYen7.Text = "円"
        '
        'lblYen6
        '
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblYen6.Appearance = Appearance2
        Me.lblYen6.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblYen6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYen6.Location = New System.Drawing.Point(396, 915)
        Me.lblYen6.Name = "lblYen6"
        Me.lblYen6.Size = New System.Drawing.Size(14, 16)
        Me.lblYen6.TabIndex = 1955
        Me.lblYen6.Text = "円"
        '
        'lblKurikoshiKojoSonshitsuGakuNo
        '
        Appearance3.TextHAlignAsString = "Center"
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblKurikoshiKojoSonshitsuGakuNo.Appearance = Appearance3
        Me.lblKurikoshiKojoSonshitsuGakuNo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKurikoshiKojoSonshitsuGakuNo.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKurikoshiKojoSonshitsuGakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKurikoshiKojoSonshitsuGakuNo.Location = New System.Drawing.Point(585, 963)
        Me.lblKurikoshiKojoSonshitsuGakuNo.Name = "lblKurikoshiKojoSonshitsuGakuNo"
        Me.lblKurikoshiKojoSonshitsuGakuNo.Size = New System.Drawing.Size(28, 47)
        Me.lblKurikoshiKojoSonshitsuGakuNo.TabIndex = 1954
        Me.lblKurikoshiKojoSonshitsuGakuNo.Text = "⑩"
        Me.lblKurikoshiKojoSonshitsuGakuNo.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'lblHokenKingakuNo
        '
        Appearance4.TextHAlignAsString = "Center"
        Appearance4.TextVAlignAsString = "Middle"
        Me.lblHokenKingakuNo.Appearance = Appearance4
        Me.lblHokenKingakuNo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHokenKingakuNo.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblHokenKingakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHokenKingakuNo.Location = New System.Drawing.Point(174, 1011)
        Me.lblHokenKingakuNo.Name = "lblHokenKingakuNo"
        Me.lblHokenKingakuNo.Size = New System.Drawing.Size(28, 47)
        Me.lblHokenKingakuNo.TabIndex = 1952
        Me.lblHokenKingakuNo.Text = "⑧"
        Me.lblHokenKingakuNo.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'lblSaigaiSonshitsuGakuNo
        '
        Appearance5.TextHAlignAsString = "Center"
        Appearance5.TextVAlignAsString = "Middle"
        Me.lblSaigaiSonshitsuGakuNo.Appearance = Appearance5
        Me.lblSaigaiSonshitsuGakuNo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSaigaiSonshitsuGakuNo.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblSaigaiSonshitsuGakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSaigaiSonshitsuGakuNo.Location = New System.Drawing.Point(174, 963)
        Me.lblSaigaiSonshitsuGakuNo.Name = "lblSaigaiSonshitsuGakuNo"
        Me.lblSaigaiSonshitsuGakuNo.Size = New System.Drawing.Size(28, 47)
        Me.lblSaigaiSonshitsuGakuNo.TabIndex = 1951
        Me.lblSaigaiSonshitsuGakuNo.Text = "⑦"
        Me.lblSaigaiSonshitsuGakuNo.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'lblHokenKingaku2
        '
        Appearance6.TextVAlignAsString = "Top"
        Me.lblHokenKingaku2.Appearance = Appearance6
        Me.lblHokenKingaku2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHokenKingaku2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblHokenKingaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHokenKingaku2.JustifyFull = True
        Me.lblHokenKingaku2.JustifyPaddingLeft = 10
        Me.lblHokenKingaku2.JustifyPaddingRight = 123
        Me.lblHokenKingaku2.Location = New System.Drawing.Point(2, 1035)
        Me.lblHokenKingaku2.Name = "lblHokenKingaku2"
        Me.lblHokenKingaku2.Size = New System.Drawing.Size(200, 23)
        Me.lblHokenKingaku2.TabIndex = 1948
        Me.lblHokenKingaku2.Text = "金等の額"
        Me.lblHokenKingaku2.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'lblHokenKingaku1
        '
        Appearance7.TextVAlignAsString = "Bottom"
        Me.lblHokenKingaku1.Appearance = Appearance7
        Me.lblHokenKingaku1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHokenKingaku1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblHokenKingaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHokenKingaku1.JustifyFull = True
        Me.lblHokenKingaku1.JustifyPaddingLeft = 10
        Me.lblHokenKingaku1.JustifyPaddingRight = 40
        Me.lblHokenKingaku1.Location = New System.Drawing.Point(2, 1011)
        Me.lblHokenKingaku1.Name = "lblHokenKingaku1"
        Me.lblHokenKingaku1.Size = New System.Drawing.Size(200, 23)
        Me.lblHokenKingaku1.TabIndex = 1947
        Me.lblHokenKingaku1.Text = "保険金又は損害賠償"
        Me.lblHokenKingaku1.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'lblKurikoshiKojoSonshitsuGaku3
        '
        Appearance8.TextVAlignAsString = "Top"
        Me.lblKurikoshiKojoSonshitsuGaku3.Appearance = Appearance8
        Me.lblKurikoshiKojoSonshitsuGaku3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKurikoshiKojoSonshitsuGaku3.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKurikoshiKojoSonshitsuGaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKurikoshiKojoSonshitsuGaku3.JustifyFull = True
        Me.lblKurikoshiKojoSonshitsuGaku3.JustifyPaddingLeft = 10
        Me.lblKurikoshiKojoSonshitsuGaku3.JustifyPaddingRight = 40
        Me.lblKurikoshiKojoSonshitsuGaku3.Location = New System.Drawing.Point(413, 993)
        Me.lblKurikoshiKojoSonshitsuGaku3.Name = "lblKurikoshiKojoSonshitsuGaku3"
        Me.lblKurikoshiKojoSonshitsuGaku3.Size = New System.Drawing.Size(200, 16)
        Me.lblKurikoshiKojoSonshitsuGaku3.TabIndex = 1946
        Me.lblKurikoshiKojoSonshitsuGaku3.Text = "のうち少ない金額）"
        Me.lblKurikoshiKojoSonshitsuGaku3.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'lblKurikoshiKojoSonshitsuGaku2
        '
        Appearance9.TextVAlignAsString = "Middle"
        Me.lblKurikoshiKojoSonshitsuGaku2.Appearance = Appearance9
        Me.lblKurikoshiKojoSonshitsuGaku2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKurikoshiKojoSonshitsuGaku2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKurikoshiKojoSonshitsuGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKurikoshiKojoSonshitsuGaku2.JustifyFull = True
        Me.lblKurikoshiKojoSonshitsuGaku2.JustifyPaddingLeft = 10
        Me.lblKurikoshiKojoSonshitsuGaku2.JustifyPaddingRight = 40
        Me.lblKurikoshiKojoSonshitsuGaku2.Location = New System.Drawing.Point(413, 978)
        Me.lblKurikoshiKojoSonshitsuGaku2.Name = "lblKurikoshiKojoSonshitsuGaku2"
        Me.lblKurikoshiKojoSonshitsuGaku2.Size = New System.Drawing.Size(200, 16)
        Me.lblKurikoshiKojoSonshitsuGaku2.TabIndex = 1945
        Me.lblKurikoshiKojoSonshitsuGaku2.Text = "る欠損金額（⑥と⑨"
        Me.lblKurikoshiKojoSonshitsuGaku2.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'lblKurikoshiKojoSonshitsuGaku1
        '
        Appearance10.TextVAlignAsString = "Bottom"
        Me.lblKurikoshiKojoSonshitsuGaku1.Appearance = Appearance10
        Me.lblKurikoshiKojoSonshitsuGaku1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKurikoshiKojoSonshitsuGaku1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKurikoshiKojoSonshitsuGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKurikoshiKojoSonshitsuGaku1.JustifyFull = True
        Me.lblKurikoshiKojoSonshitsuGaku1.JustifyPaddingLeft = 10
        Me.lblKurikoshiKojoSonshitsuGaku1.JustifyPaddingRight = 40
        Me.lblKurikoshiKojoSonshitsuGaku1.Location = New System.Drawing.Point(413, 963)
        Me.lblKurikoshiKojoSonshitsuGaku1.Name = "lblKurikoshiKojoSonshitsuGaku1"
        Me.lblKurikoshiKojoSonshitsuGaku1.Size = New System.Drawing.Size(200, 16)
        Me.lblKurikoshiKojoSonshitsuGaku1.TabIndex = 1944
        Me.lblKurikoshiKojoSonshitsuGaku1.Text = "繰越控除の対象とな"
        Me.lblKurikoshiKojoSonshitsuGaku1.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'lblSaigaiSonshitsuGaku2
        '
        Appearance11.TextVAlignAsString = "Top"
        Me.lblSaigaiSonshitsuGaku2.Appearance = Appearance11
        Me.lblSaigaiSonshitsuGaku2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSaigaiSonshitsuGaku2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblSaigaiSonshitsuGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSaigaiSonshitsuGaku2.JustifyFull = True
        Me.lblSaigaiSonshitsuGaku2.JustifyPaddingLeft = 10
        Me.lblSaigaiSonshitsuGaku2.JustifyPaddingRight = 140
        Me.lblSaigaiSonshitsuGaku2.Location = New System.Drawing.Point(2, 987)
        Me.lblSaigaiSonshitsuGaku2.Name = "lblSaigaiSonshitsuGaku2"
        Me.lblSaigaiSonshitsuGaku2.Size = New System.Drawing.Size(200, 23)
        Me.lblSaigaiSonshitsuGaku2.TabIndex = 1942
        Me.lblSaigaiSonshitsuGaku2.Text = "失の額"
        Me.lblSaigaiSonshitsuGaku2.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'JalnorexLine40
        '
        Me.JalnorexLine40.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.JalnorexLine40.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Oblique
        Me.JalnorexLine40.Location = New System.Drawing.Point(0, 1010)
        Me.JalnorexLine40.Name = "JalnorexLine40"
        Me.JalnorexLine40.Size = New System.Drawing.Size(821, 1)
        Me.JalnorexLine40.TabIndex = 1943
        Me.JalnorexLine40.TabStop = False
        '
        'lblSaigaiSonshitsuGaku1
        '
        Appearance12.TextVAlignAsString = "Bottom"
        Me.lblSaigaiSonshitsuGaku1.Appearance = Appearance12
        Me.lblSaigaiSonshitsuGaku1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSaigaiSonshitsuGaku1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblSaigaiSonshitsuGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSaigaiSonshitsuGaku1.JustifyFull = True
        Me.lblSaigaiSonshitsuGaku1.JustifyPaddingLeft = 10
        Me.lblSaigaiSonshitsuGaku1.JustifyPaddingRight = 40
        Me.lblSaigaiSonshitsuGaku1.Location = New System.Drawing.Point(2, 963)
        Me.lblSaigaiSonshitsuGaku1.Name = "lblSaigaiSonshitsuGaku1"
        Me.lblSaigaiSonshitsuGaku1.Size = New System.Drawing.Size(200, 23)
        Me.lblSaigaiSonshitsuGaku1.TabIndex = 1941
        Me.lblSaigaiSonshitsuGaku1.Text = "災害により生じた損"
        Me.lblSaigaiSonshitsuGaku1.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'lblSashihikiSaigaiSonshitsuGaku2
        '
        Appearance13.TextVAlignAsString = "Top"
        Me.lblSashihikiSaigaiSonshitsuGaku2.Appearance = Appearance13
        Me.lblSashihikiSaigaiSonshitsuGaku2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSashihikiSaigaiSonshitsuGaku2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblSashihikiSaigaiSonshitsuGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSashihikiSaigaiSonshitsuGaku2.JustifyFull = True
        Me.lblSashihikiSaigaiSonshitsuGaku2.JustifyPaddingLeft = 10
        Me.lblSashihikiSaigaiSonshitsuGaku2.JustifyPaddingRight = 40
        Me.lblSashihikiSaigaiSonshitsuGaku2.Location = New System.Drawing.Point(413, 939)
        Me.lblSashihikiSaigaiSonshitsuGaku2.Name = "lblSashihikiSaigaiSonshitsuGaku2"
        Me.lblSashihikiSaigaiSonshitsuGaku2.Size = New System.Drawing.Size(200, 23)
        Me.lblSashihikiSaigaiSonshitsuGaku2.TabIndex = 1940
        Me.lblSashihikiSaigaiSonshitsuGaku2.Text = "た損失の額(⑦－⑧)"
        Me.lblSashihikiSaigaiSonshitsuGaku2.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'lblSashihikiSaigaiSonshitsuGaku1
        '
        Appearance14.TextVAlignAsString = "Bottom"
        Me.lblSashihikiSaigaiSonshitsuGaku1.Appearance = Appearance14
        Me.lblSashihikiSaigaiSonshitsuGaku1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSashihikiSaigaiSonshitsuGaku1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblSashihikiSaigaiSonshitsuGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSashihikiSaigaiSonshitsuGaku1.JustifyFull = True
        Me.lblSashihikiSaigaiSonshitsuGaku1.JustifyPaddingLeft = 10
        Me.lblSashihikiSaigaiSonshitsuGaku1.JustifyPaddingRight = 40
        Me.lblSashihikiSaigaiSonshitsuGaku1.Location = New System.Drawing.Point(413, 915)
        Me.lblSashihikiSaigaiSonshitsuGaku1.Name = "lblSashihikiSaigaiSonshitsuGaku1"
        Me.lblSashihikiSaigaiSonshitsuGaku1.Size = New System.Drawing.Size(200, 23)
        Me.lblSashihikiSaigaiSonshitsuGaku1.TabIndex = 1939
        Me.lblSashihikiSaigaiSonshitsuGaku1.Text = "差引災害により生じ"
        Me.lblSashihikiSaigaiSonshitsuGaku1.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'JalnorexLine38
        '
        Me.JalnorexLine38.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.JalnorexLine38.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Oblique
        Me.JalnorexLine38.Location = New System.Drawing.Point(0, 962)
        Me.JalnorexLine38.Name = "JalnorexLine38"
        Me.JalnorexLine38.Size = New System.Drawing.Size(821, 1)
        Me.JalnorexLine38.TabIndex = 1937
        Me.JalnorexLine38.TabStop = False
        '
        'JalnorexLine36
        '
        Me.JalnorexLine36.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.JalnorexLine36.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Perpendicular
        Me.JalnorexLine36.Location = New System.Drawing.Point(613, 866)
        Me.JalnorexLine36.Name = "JalnorexLine36"
        Me.JalnorexLine36.Size = New System.Drawing.Size(1, 145)
        Me.JalnorexLine36.TabIndex = 1934
        Me.JalnorexLine36.TabStop = False
        '
        'JalnorexLine35
        '
        Me.JalnorexLine35.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.JalnorexLine35.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Perpendicular
        Me.JalnorexLine35.Location = New System.Drawing.Point(412, 866)
        Me.JalnorexLine35.Name = "JalnorexLine35"
        Me.JalnorexLine35.Size = New System.Drawing.Size(1, 195)
        Me.JalnorexLine35.TabIndex = 1933
        Me.JalnorexLine35.TabStop = False
        '
        'JalnorexLine34
        '
        Me.JalnorexLine34.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.JalnorexLine34.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Oblique
        Me.JalnorexLine34.Location = New System.Drawing.Point(0, 914)
        Me.JalnorexLine34.Name = "JalnorexLine34"
        Me.JalnorexLine34.Size = New System.Drawing.Size(821, 1)
        Me.JalnorexLine34.TabIndex = 1932
        Me.JalnorexLine34.TabStop = False
        '
        'JalnorexLine33
        '
        Me.JalnorexLine33.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.JalnorexLine33.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Perpendicular
        Me.JalnorexLine33.Location = New System.Drawing.Point(202, 866)
        Me.JalnorexLine33.Name = "JalnorexLine33"
        Me.JalnorexLine33.Size = New System.Drawing.Size(1, 195)
        Me.JalnorexLine33.TabIndex = 1931
        Me.JalnorexLine33.TabStop = False
        '
        'JalnorexLine29
        '
        Me.JalnorexLine29.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.JalnorexLine29.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Oblique
        Me.JalnorexLine29.Location = New System.Drawing.Point(0, 866)
        Me.JalnorexLine29.Name = "JalnorexLine29"
        Me.JalnorexLine29.Size = New System.Drawing.Size(821, 1)
        Me.JalnorexLine29.TabIndex = 1929
        Me.JalnorexLine29.TabStop = False
        '
        'JalnorexLine16
        '
        Me.JalnorexLine16.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.JalnorexLine16.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Oblique
        Me.JalnorexLine16.Location = New System.Drawing.Point(0, 638)
        Me.JalnorexLine16.Name = "JalnorexLine16"
        Me.JalnorexLine16.Size = New System.Drawing.Size(821, 1)
        Me.JalnorexLine16.TabIndex = 1924
        Me.JalnorexLine16.TabStop = False
        '
        'JalnorexLine14
        '
        Me.JalnorexLine14.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.JalnorexLine14.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Oblique
        Me.JalnorexLine14.Location = New System.Drawing.Point(27, 686)
        Me.JalnorexLine14.Name = "JalnorexLine14"
        Me.JalnorexLine14.Size = New System.Drawing.Size(794, 1)
        Me.JalnorexLine14.TabIndex = 1927
        Me.JalnorexLine14.TabStop = False
        '
        'txtKuriKingaku10
        '
        Me.txtKuriKingaku10.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKuriKingaku10.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKuriKingaku10.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtKuriKingaku10.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtKuriKingaku10.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKuriKingaku10.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtKuriKingaku10.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!)
        Me.txtKuriKingaku10.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKuriKingaku10.Location = New System.Drawing.Point(669, 556)
        Me.txtKuriKingaku10.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKuriKingaku10.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKuriKingaku10.Name = "txtKuriKingaku10"
        Me.txtKuriKingaku10.ReadOnly = True
        Me.txtKuriKingaku10.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKuriKingaku10.Size = New System.Drawing.Size(132, 21)
        Me.txtKuriKingaku10.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtKuriKingaku10.TabIndex = 71
        Me.txtKuriKingaku10.Value = Nothing
        '
        'txtKuriKingaku09
        '
        Me.txtKuriKingaku09.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKuriKingaku09.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKuriKingaku09.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtKuriKingaku09.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtKuriKingaku09.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKuriKingaku09.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtKuriKingaku09.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!)
        Me.txtKuriKingaku09.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKuriKingaku09.Location = New System.Drawing.Point(669, 508)
        Me.txtKuriKingaku09.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKuriKingaku09.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKuriKingaku09.Name = "txtKuriKingaku09"
        Me.txtKuriKingaku09.ReadOnly = True
        Me.txtKuriKingaku09.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKuriKingaku09.Size = New System.Drawing.Size(132, 21)
        Me.txtKuriKingaku09.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtKuriKingaku09.TabIndex = 64
        Me.txtKuriKingaku09.Value = Nothing
        '
        'chkSaigaiKingaku10
        '
        Me.chkSaigaiKingaku10.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.chkSaigaiKingaku10.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.chkSaigaiKingaku10.Location = New System.Drawing.Point(152, 568)
        Me.chkSaigaiKingaku10.Name = "chkSaigaiKingaku10"
        Me.chkSaigaiKingaku10.Size = New System.Drawing.Size(145, 16)
        Me.chkSaigaiKingaku10.TabIndex = 68
        Me.chkSaigaiKingaku10.Text = "災害損失欠損金額"
        '
        'chkSaigaiKingaku09
        '
        Me.chkSaigaiKingaku09.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.chkSaigaiKingaku09.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.chkSaigaiKingaku09.Location = New System.Drawing.Point(152, 520)
        Me.chkSaigaiKingaku09.Name = "chkSaigaiKingaku09"
        Me.chkSaigaiKingaku09.Size = New System.Drawing.Size(145, 16)
        Me.chkSaigaiKingaku09.TabIndex = 61
        Me.chkSaigaiKingaku09.Text = "災害損失欠損金額"
        '
        'chkKessonKingaku10
        '
        Me.chkKessonKingaku10.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.chkKessonKingaku10.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.chkKessonKingaku10.Location = New System.Drawing.Point(152, 550)
        Me.chkKessonKingaku10.Name = "chkKessonKingaku10"
        Me.chkKessonKingaku10.Size = New System.Drawing.Size(145, 16)
        Me.chkKessonKingaku10.TabIndex = 67
        Me.chkKessonKingaku10.Text = "欠損金額等"
        '
        'chkKessonKingaku09
        '
        Me.chkKessonKingaku09.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.chkKessonKingaku09.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.chkKessonKingaku09.Location = New System.Drawing.Point(152, 502)
        Me.chkKessonKingaku09.Name = "chkKessonKingaku09"
        Me.chkKessonKingaku09.Size = New System.Drawing.Size(145, 16)
        Me.chkKessonKingaku09.TabIndex = 60
        Me.chkKessonKingaku09.Text = "欠損金額等"
    End Sub

End Class

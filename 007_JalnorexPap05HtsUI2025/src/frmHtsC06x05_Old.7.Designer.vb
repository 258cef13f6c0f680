Partial Class frmHtsC06x05_Old
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Dim appearance45 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance44 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance42 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.txt08KaigaiSonshitsuJunbikinReinyu.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt08KaigaiSonshitsuJunbikinReinyu.ClearAction = GrapeCity.Win.Input.ClearAction.ConvertEmpty
        Me.txt08KaigaiSonshitsuJunbikinReinyu.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt08KaigaiSonshitsuJunbikinReinyu.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txt08KaigaiSonshitsuJunbikinReinyu.DisabledForeColor = System.Drawing.Color.Black
        Me.txt08KaigaiSonshitsuJunbikinReinyu.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txt08KaigaiSonshitsuJunbikinReinyu.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txt08KaigaiSonshitsuJunbikinReinyu.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt08KaigaiSonshitsuJunbikinReinyu.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txt08KaigaiSonshitsuJunbikinReinyu.Location = New System.Drawing.Point(265, 334)
        Me.txt08KaigaiSonshitsuJunbikinReinyu.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txt08KaigaiSonshitsuJunbikinReinyu.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txt08KaigaiSonshitsuJunbikinReinyu.Name = "txt08KaigaiSonshitsuJunbikinReinyu"
        Me.txt08KaigaiSonshitsuJunbikinReinyu.ReadOnly = True
        Me.txt08KaigaiSonshitsuJunbikinReinyu.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {
            "Ctrl+Add",
            "Ctrl+Subtract",
            "Ctrl+Multiply",
            "Ctrl+Divide",
            "Enter",
            "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {
            CType(1024, GrapeCity.Win.Input.KeyActions),
            CType(1024, GrapeCity.Win.Input.KeyActions),
            CType(1024, GrapeCity.Win.Input.KeyActions),
            CType(1024, GrapeCity.Win.Input.KeyActions),
            GrapeCity.Win.Input.KeyActions.NextControl,
            GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txt08KaigaiSonshitsuJunbikinReinyu.Size = New System.Drawing.Size(136, 21)
        Me.txt08KaigaiSonshitsuJunbikinReinyu.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txt08KaigaiSonshitsuJunbikinReinyu.TabIndex = 8
        Me.txt08KaigaiSonshitsuJunbikinReinyu.TabStop = False
        Me.txt08KaigaiSonshitsuJunbikinReinyu.Value = Nothing
        '
        'JalnorexLine14
        '
        Me.JalnorexLine14.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.JalnorexLine14.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Right
        Me.JalnorexLine14.Location = New System.Drawing.Point(16, 62)
        Me.JalnorexLine14.Name = "JalnorexLine14"
        Me.JalnorexLine14.Size = New System.Drawing.Size(1, 530)
        Me.JalnorexLine14.TabIndex = 1735
        Me.JalnorexLine14.TabStop = False
        '
        'JalnorexLine21
        '
        Me.JalnorexLine21.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Right
        Me.JalnorexLine21.LineWidth = 2
        Me.JalnorexLine21.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine21.Name = "JalnorexLine21"
        Me.JalnorexLine21.Size = New System.Drawing.Size(2, 1414)
        Me.JalnorexLine21.TabIndex = 1981
        Me.JalnorexLine21.TabStop = False
        '
        'JalnorexLine11
        '
        Me.JalnorexLine11.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Right
        Me.JalnorexLine11.LineWidth = 2
        Me.JalnorexLine11.Location = New System.Drawing.Point(-4, 0)
        Me.JalnorexLine11.Name = "JalnorexLine11"
        Me.JalnorexLine11.Size = New System.Drawing.Size(2, 682)
        Me.JalnorexLine11.TabIndex = 1980
        Me.JalnorexLine11.TabStop = False
        '
        'JalnorexLine20
        '
        Me.JalnorexLine20.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Bottom
        Me.JalnorexLine20.Location = New System.Drawing.Point(16, 555)
        Me.JalnorexLine20.Name = "JalnorexLine20"
        Me.JalnorexLine20.Size = New System.Drawing.Size(388, 1)
        Me.JalnorexLine20.TabIndex = 1979
        Me.JalnorexLine20.TabStop = False
        '
        'JalnorexLine19
        '
        Me.JalnorexLine19.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Bottom
        Me.JalnorexLine19.Location = New System.Drawing.Point(16, 517)
        Me.JalnorexLine19.Name = "JalnorexLine19"
        Me.JalnorexLine19.Size = New System.Drawing.Size(388, 1)
        Me.JalnorexLine19.TabIndex = 1976
        Me.JalnorexLine19.TabStop = False
        '
        'JalnorexLine18
        '
        Me.JalnorexLine18.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Bottom
        Me.JalnorexLine18.Location = New System.Drawing.Point(16, 479)
        Me.JalnorexLine18.Name = "JalnorexLine18"
        Me.JalnorexLine18.Size = New System.Drawing.Size(388, 1)
        Me.JalnorexLine18.TabIndex = 1970
        Me.JalnorexLine18.TabStop = False
        '
        'JalnorexLine16
        '
        Me.JalnorexLine16.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Bottom
        Me.JalnorexLine16.Location = New System.Drawing.Point(0, 1086)
        Me.JalnorexLine16.Name = "JalnorexLine16"
        Me.JalnorexLine16.Size = New System.Drawing.Size(404, 1)
        Me.JalnorexLine16.TabIndex = 1967
        Me.JalnorexLine16.TabStop = False
        '
        'txt10GaikokuJigyoGaikokuHojinZei
        '
        Me.txt10GaikokuJigyoGaikokuHojinZei.BackColor = System.Drawing.Color.White
        Me.txt10GaikokuJigyoGaikokuHojinZei.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt10GaikokuJigyoGaikokuHojinZei.ClearAction = GrapeCity.Win.Input.ClearAction.ConvertEmpty
        Me.txt10GaikokuJigyoGaikokuHojinZei.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt10GaikokuJigyoGaikokuHojinZei.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txt10GaikokuJigyoGaikokuHojinZei.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txt10GaikokuJigyoGaikokuHojinZei.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txt10GaikokuJigyoGaikokuHojinZei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt10GaikokuJigyoGaikokuHojinZei.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txt10GaikokuJigyoGaikokuHojinZei.Location = New System.Drawing.Point(265, 410)
        Me.txt10GaikokuJigyoGaikokuHojinZei.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txt10GaikokuJigyoGaikokuHojinZei.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txt10GaikokuJigyoGaikokuHojinZei.Name = "txt10GaikokuJigyoGaikokuHojinZei"
        Me.txt10GaikokuJigyoGaikokuHojinZei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {
            "Ctrl+Add",
            "Ctrl+Subtract",
            "Ctrl+Multiply",
            "Ctrl+Divide",
            "Enter",
            "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {
            CType(1024, GrapeCity.Win.Input.KeyActions),
            CType(1024, GrapeCity.Win.Input.KeyActions),
            CType(1024, GrapeCity.Win.Input.KeyActions),
            CType(1024, GrapeCity.Win.Input.KeyActions),
            GrapeCity.Win.Input.KeyActions.NextControl,
            GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txt10GaikokuJigyoGaikokuHojinZei.Size = New System.Drawing.Size(136, 20)
        Me.txt10GaikokuJigyoGaikokuHojinZei.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txt10GaikokuJigyoGaikokuHojinZei.TabIndex = 10
        Me.txt10GaikokuJigyoGaikokuHojinZei.Value = Nothing
        '
        'JalnorexLine10
        '
        Me.JalnorexLine10.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Bottom
        Me.JalnorexLine10.Location = New System.Drawing.Point(16, 441)
        Me.JalnorexLine10.Name = "JalnorexLine10"
        Me.JalnorexLine10.Size = New System.Drawing.Size(388, 1)
        Me.JalnorexLine10.TabIndex = 1963
        Me.JalnorexLine10.TabStop = False
        '
        'lbl10GaikokuJigyoGaikokuHojinZei2
        '
        Appearance45.TextVAlignAsString = "Middle"
        Me.lbl10GaikokuJigyoGaikokuHojinZei2.Appearance = Appearance45
        Me.lbl10GaikokuJigyoGaikokuHojinZei2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lbl10GaikokuJigyoGaikokuHojinZei2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lbl10GaikokuJigyoGaikokuHojinZei2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl10GaikokuJigyoGaikokuHojinZei2.Location = New System.Drawing.Point(20, 421)
        Me.lbl10GaikokuJigyoGaikokuHojinZei2.Name = "lbl10GaikokuJigyoGaikokuHojinZei2"
        Me.lbl10GaikokuJigyoGaikokuHojinZei2.Size = New System.Drawing.Size(224, 20)
        Me.lbl10GaikokuJigyoGaikokuHojinZei2.TabIndex = 1962
        Me.lbl10GaikokuJigyoGaikokuHojinZei2.Text = "された外国法人税の額"
        '
        'lbl10GaikokuJigyoGaikokuHojinZei1
        '
        Appearance44.TextVAlignAsString = "Middle"
        Me.lbl10GaikokuJigyoGaikokuHojinZei1.Appearance = Appearance44
        Me.lbl10GaikokuJigyoGaikokuHojinZei1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lbl10GaikokuJigyoGaikokuHojinZei1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lbl10GaikokuJigyoGaikokuHojinZei1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl10GaikokuJigyoGaikokuHojinZei1.Location = New System.Drawing.Point(20, 404)
        Me.lbl10GaikokuJigyoGaikokuHojinZei1.Name = "lbl10GaikokuJigyoGaikokuHojinZei1"
        Me.lbl10GaikokuJigyoGaikokuHojinZei1.Size = New System.Drawing.Size(224, 16)
        Me.lbl10GaikokuJigyoGaikokuHojinZei1.TabIndex = 1961
        Me.lbl10GaikokuJigyoGaikokuHojinZei1.Text = "外国の事業に帰属する所得に対して課"
        '
        'JalnorexLine9
        '
        Me.JalnorexLine9.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Bottom
        Me.JalnorexLine9.Location = New System.Drawing.Point(16, 402)
        Me.JalnorexLine9.Name = "JalnorexLine9"
        Me.JalnorexLine9.Size = New System.Drawing.Size(388, 1)
        Me.JalnorexLine9.TabIndex = 1960
        Me.JalnorexLine9.TabStop = False
        '
        'lbl09GaikokuJigyoGaikokuHojinzei2
        '
        Appearance19.TextVAlignAsString = "Middle"
        Me.lbl09GaikokuJigyoGaikokuHojinzei2.Appearance = Appearance19
        Me.lbl09GaikokuJigyoGaikokuHojinzei2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lbl09GaikokuJigyoGaikokuHojinzei2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lbl09GaikokuJigyoGaikokuHojinzei2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl09GaikokuJigyoGaikokuHojinzei2.Location = New System.Drawing.Point(20, 382)
        Me.lbl09GaikokuJigyoGaikokuHojinzei2.Name = "lbl09GaikokuJigyoGaikokuHojinzei2"
        Me.lbl09GaikokuJigyoGaikokuHojinzei2.Size = New System.Drawing.Size(224, 20)
        Me.lbl09GaikokuJigyoGaikokuHojinzei2.TabIndex = 1959
        Me.lbl09GaikokuJigyoGaikokuHojinzei2.Text = "に対して課された外国法人税の額"
        '
        'lbl09GaikokuJigyoGaikokuHojinzei1
        '
        Appearance17.TextVAlignAsString = "Middle"
        Me.lbl09GaikokuJigyoGaikokuHojinzei1.Appearance = Appearance17
        Me.lbl09GaikokuJigyoGaikokuHojinzei1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lbl09GaikokuJigyoGaikokuHojinzei1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lbl09GaikokuJigyoGaikokuHojinzei1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl09GaikokuJigyoGaikokuHojinzei1.Location = New System.Drawing.Point(20, 366)
        Me.lbl09GaikokuJigyoGaikokuHojinzei1.Name = "lbl09GaikokuJigyoGaikokuHojinzei1"
        Me.lbl09GaikokuJigyoGaikokuHojinzei1.Size = New System.Drawing.Size(224, 16)
        Me.lbl09GaikokuJigyoGaikokuHojinzei1.TabIndex = 1958
        Me.lbl09GaikokuJigyoGaikokuHojinzei1.Text = "外国の事業に帰属する所得以外の所得"
        '
        'JalnorexLine7
        '
        Me.JalnorexLine7.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Bottom
        Me.JalnorexLine7.Location = New System.Drawing.Point(16, 364)
        Me.JalnorexLine7.Name = "JalnorexLine7"
        Me.JalnorexLine7.Size = New System.Drawing.Size(388, 1)
        Me.JalnorexLine7.TabIndex = 1957
        Me.JalnorexLine7.TabStop = False
        '
        'lbl08KaigaiSonshitsuJunbikinReinyu2
        '
        Appearance24.TextVAlignAsString = "Middle"
        Me.lbl08KaigaiSonshitsuJunbikinReinyu2.Appearance = Appearance24
        Me.lbl08KaigaiSonshitsuJunbikinReinyu2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lbl08KaigaiSonshitsuJunbikinReinyu2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lbl08KaigaiSonshitsuJunbikinReinyu2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lbl08KaigaiSonshitsuJunbikinReinyu2.Location = New System.Drawing.Point(20, 344)
        Me.lbl08KaigaiSonshitsuJunbikinReinyu2.Name = "lbl08KaigaiSonshitsuJunbikinReinyu2"
        Me.lbl08KaigaiSonshitsuJunbikinReinyu2.Size = New System.Drawing.Size(224, 20)
        Me.lbl08KaigaiSonshitsuJunbikinReinyu2.TabIndex = 1956
        Me.lbl08KaigaiSonshitsuJunbikinReinyu2.Text = "備金勘定からの戻入額"
        '
        'lbl08KaigaiSonshitsuJunbikinReinyu1
        '
        Appearance23.TextVAlignAsString = "Middle"
        Me.lbl08KaigaiSonshitsuJunbikinReinyu1.Appearance = Appearance23
        Me.lbl08KaigaiSonshitsuJunbikinReinyu1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lbl08KaigaiSonshitsuJunbikinReinyu1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lbl08KaigaiSonshitsuJunbikinReinyu1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lbl08KaigaiSonshitsuJunbikinReinyu1.Location = New System.Drawing.Point(20, 328)
        Me.lbl08KaigaiSonshitsuJunbikinReinyu1.Name = "lbl08KaigaiSonshitsuJunbikinReinyu1"
        Me.lbl08KaigaiSonshitsuJunbikinReinyu1.Size = New System.Drawing.Size(224, 16)
        Me.lbl08KaigaiSonshitsuJunbikinReinyu1.TabIndex = 1955
        Me.lbl08KaigaiSonshitsuJunbikinReinyu1.Text = "益金の額に算入した海外投資等損失準"
        '
        'JalnorexLine17
        '
        Me.JalnorexLine17.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Bottom
        Me.JalnorexLine17.Location = New System.Drawing.Point(0, 326)
        Me.JalnorexLine17.Name = "JalnorexLine17"
        Me.JalnorexLine17.Size = New System.Drawing.Size(404, 1)
        Me.JalnorexLine17.TabIndex = 1952
        Me.JalnorexLine17.TabStop = False
        '
        'JalnorexLine15
        '
        Me.JalnorexLine15.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Bottom
        Me.JalnorexLine15.Location = New System.Drawing.Point(0, 1048)
        Me.JalnorexLine15.Name = "JalnorexLine15"
        Me.JalnorexLine15.Size = New System.Drawing.Size(404, 1)
        Me.JalnorexLine15.TabIndex = 1948
        Me.JalnorexLine15.TabStop = False
        '
        'JalnorexLine4
        '
        Me.JalnorexLine4.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Bottom
        Me.JalnorexLine4.Location = New System.Drawing.Point(16, 286)
        Me.JalnorexLine4.Name = "JalnorexLine4"
        Me.JalnorexLine4.Size = New System.Drawing.Size(388, 1)
        Me.JalnorexLine4.TabIndex = 1945
        Me.JalnorexLine4.TabStop = False
        '
        'txt04GaikokuhojinZei
        '
        Me.txt04GaikokuhojinZei.BackColor = System.Drawing.Color.White
        Me.txt04GaikokuhojinZei.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt04GaikokuhojinZei.ClearAction = GrapeCity.Win.Input.ClearAction.ConvertEmpty
        Me.txt04GaikokuhojinZei.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt04GaikokuhojinZei.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txt04GaikokuhojinZei.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txt04GaikokuhojinZei.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txt04GaikokuhojinZei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt04GaikokuhojinZei.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txt04GaikokuhojinZei.Location = New System.Drawing.Point(265, 211)
        Me.txt04GaikokuhojinZei.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txt04GaikokuhojinZei.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txt04GaikokuhojinZei.Name = "txt04GaikokuhojinZei"
        Me.txt04GaikokuhojinZei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {
            "Ctrl+Add",
            "Ctrl+Subtract",
            "Ctrl+Multiply",
            "Ctrl+Divide",
            "Enter",
            "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {
            CType(1024, GrapeCity.Win.Input.KeyActions),
            CType(1024, GrapeCity.Win.Input.KeyActions),
            CType(1024, GrapeCity.Win.Input.KeyActions),
            CType(1024, GrapeCity.Win.Input.KeyActions),
            GrapeCity.Win.Input.KeyActions.NextControl,
            GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txt04GaikokuhojinZei.Size = New System.Drawing.Size(136, 20)
        Me.txt04GaikokuhojinZei.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txt04GaikokuhojinZei.TabIndex = 5
        Me.txt04GaikokuhojinZei.Value = Nothing
        '
        'lbl28Nin
        '
        Appearance37.TextVAlignAsString = "Middle"
        Me.lbl28Nin.Appearance = Appearance37
        Me.lbl28Nin.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl28Nin.Location = New System.Drawing.Point(804, 28)
        Me.lbl28Nin.Name = "lbl28Nin"
        Me.lbl28Nin.Size = New System.Drawing.Size(14, 14)
        Me.lbl28Nin.TabIndex = 1855
        Me.lbl28Nin.Text = "人"
        '
        'JalnorexLine41
        '
        Me.JalnorexLine41.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Right
        Me.JalnorexLine41.Location = New System.Drawing.Point(427, 24)
        Me.JalnorexLine41.Name = "JalnorexLine41"
        Me.JalnorexLine41.Size = New System.Drawing.Size(1, 1390)
        Me.JalnorexLine41.TabIndex = 1790
        Me.JalnorexLine41.TabStop = False
        '
        'JalnorexLine43
        '
        Me.JalnorexLine43.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Right
        Me.JalnorexLine43.Location = New System.Drawing.Point(660, 24)
        Me.JalnorexLine43.Name = "JalnorexLine43"
        Me.JalnorexLine43.Size = New System.Drawing.Size(1, 368)
        Me.JalnorexLine43.TabIndex = 1780
        Me.JalnorexLine43.TabStop = False
        '
        'lblShihontouKingakuKeisan
        '
        Appearance42.TextVAlignAsString = "Middle"
        Me.lblShihontouKingakuKeisan.Appearance = Appearance42
        Me.lblShihontouKingakuKeisan.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblShihontouKingakuKeisan.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblShihontouKingakuKeisan.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShihontouKingakuKeisan.JustifyFull = True
        Me.lblShihontouKingakuKeisan.Location = New System.Drawing.Point(408, 2)
        Me.lblShihontouKingakuKeisan.Name = "lblShihontouKingakuKeisan"
        Me.lblShihontouKingakuKeisan.Size = New System.Drawing.Size(416, 22)
        Me.lblShihontouKingakuKeisan.TabIndex = 1779
        Me.lblShihontouKingakuKeisan.Text = "　非課税所得の区分計算　"
        '
        'txt09GaikokuJigyoGaikokuHojinzei
        '
        Me.txt09GaikokuJigyoGaikokuHojinzei.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txt09GaikokuJigyoGaikokuHojinzei.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt09GaikokuJigyoGaikokuHojinzei.ClearAction = GrapeCity.Win.Input.ClearAction.ConvertEmpty
        Me.txt09GaikokuJigyoGaikokuHojinzei.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt09GaikokuJigyoGaikokuHojinzei.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txt09GaikokuJigyoGaikokuHojinzei.DisabledForeColor = System.Drawing.Color.Black
        Me.txt09GaikokuJigyoGaikokuHojinzei.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txt09GaikokuJigyoGaikokuHojinzei.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txt09GaikokuJigyoGaikokuHojinzei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt09GaikokuJigyoGaikokuHojinzei.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txt09GaikokuJigyoGaikokuHojinzei.Location = New System.Drawing.Point(265, 374)
        Me.txt09GaikokuJigyoGaikokuHojinzei.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txt09GaikokuJigyoGaikokuHojinzei.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txt09GaikokuJigyoGaikokuHojinzei.Name = "txt09GaikokuJigyoGaikokuHojinzei"
        Me.txt09GaikokuJigyoGaikokuHojinzei.ReadOnly = True
        Me.txt09GaikokuJigyoGaikokuHojinzei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {
            "Ctrl+Add",
            "Ctrl+Subtract",
            "Ctrl+Multiply",
            "Ctrl+Divide",
            "Enter",
            "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {
            CType(1024, GrapeCity.Win.Input.KeyActions),
            CType(1024, GrapeCity.Win.Input.KeyActions),
            CType(1024, GrapeCity.Win.Input.KeyActions),
            CType(1024, GrapeCity.Win.Input.KeyActions),
            GrapeCity.Win.Input.KeyActions.NextControl,
            GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txt09GaikokuJigyoGaikokuHojinzei.Size = New System.Drawing.Size(136, 21)
        Me.txt09GaikokuJigyoGaikokuHojinzei.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txt09GaikokuJigyoGaikokuHojinzei.TabIndex = 9
        Me.txt09GaikokuJigyoGaikokuHojinzei.TabStop = False
        Me.txt09GaikokuJigyoGaikokuHojinzei.Value = Nothing
        '
        'JalnorexLine12
        '
        Me.JalnorexLine12.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Bottom
        Me.JalnorexLine12.Location = New System.Drawing.Point(16, 198)
        Me.JalnorexLine12.Name = "JalnorexLine12"
        Me.JalnorexLine12.Size = New System.Drawing.Size(388, 1)
        Me.JalnorexLine12.TabIndex = 1732
        Me.JalnorexLine12.TabStop = False
        '
        'JalnorexLine6
        '
        Me.JalnorexLine6.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Bottom
        Me.JalnorexLine6.Location = New System.Drawing.Point(0, 24)
        Me.JalnorexLine6.Name = "JalnorexLine6"
        Me.JalnorexLine6.Size = New System.Drawing.Size(824, 1)
        Me.JalnorexLine6.TabIndex = 1731
        Me.JalnorexLine6.TabStop = False
        '
        'JalnorexLine5
        '
        Me.JalnorexLine5.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Bottom
        Me.JalnorexLine5.Location = New System.Drawing.Point(16, 110)
        Me.JalnorexLine5.Name = "JalnorexLine5"
        Me.JalnorexLine5.Size = New System.Drawing.Size(388, 1)
        Me.JalnorexLine5.TabIndex = 1730
        Me.JalnorexLine5.TabStop = False
        '
        'txt02SonkinKobetsuKizokusonKingaku
        '
        Me.txt02SonkinKobetsuKizokusonKingaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txt02SonkinKobetsuKizokusonKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt02SonkinKobetsuKizokusonKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.ConvertEmpty
        Me.txt02SonkinKobetsuKizokusonKingaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt02SonkinKobetsuKizokusonKingaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txt02SonkinKobetsuKizokusonKingaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txt02SonkinKobetsuKizokusonKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txt02SonkinKobetsuKizokusonKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txt02SonkinKobetsuKizokusonKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt02SonkinKobetsuKizokusonKingaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txt02SonkinKobetsuKizokusonKingaku.Location = New System.Drawing.Point(265, 77)
        Me.txt02SonkinKobetsuKizokusonKingaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txt02SonkinKobetsuKizokusonKingaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txt02SonkinKobetsuKizokusonKingaku.Name = "txt02SonkinKobetsuKizokusonKingaku"
        Me.txt02SonkinKobetsuKizokusonKingaku.ReadOnly = True
        Me.txt02SonkinKobetsuKizokusonKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {
            "Ctrl+Add",
            "Ctrl+Subtract",
            "Ctrl+Multiply",
            "Ctrl+Divide",
            "Enter",
            "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {
            CType(1024, GrapeCity.Win.Input.KeyActions),
            CType(1024, GrapeCity.Win.Input.KeyActions),
            CType(1024, GrapeCity.Win.Input.KeyActions),
            CType(1024, GrapeCity.Win.Input.KeyActions),
            GrapeCity.Win.Input.KeyActions.NextControl,
            GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txt02SonkinKobetsuKizokusonKingaku.Size = New System.Drawing.Size(136, 21)
        Me.txt02SonkinKobetsuKizokusonKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txt02SonkinKobetsuKizokusonKingaku.TabIndex = 2
        Me.txt02SonkinKobetsuKizokusonKingaku.TabStop = False
        Me.txt02SonkinKobetsuKizokusonKingaku.Value = Nothing
        '
        'txt03KaigaiToshiSonshitsuKuriire
        '
        Me.txt03KaigaiToshiSonshitsuKuriire.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txt03KaigaiToshiSonshitsuKuriire.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt03KaigaiToshiSonshitsuKuriire.ClearAction = GrapeCity.Win.Input.ClearAction.ConvertEmpty
        Me.txt03KaigaiToshiSonshitsuKuriire.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt03KaigaiToshiSonshitsuKuriire.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txt03KaigaiToshiSonshitsuKuriire.DisabledForeColor = System.Drawing.Color.Black
        Me.txt03KaigaiToshiSonshitsuKuriire.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txt03KaigaiToshiSonshitsuKuriire.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txt03KaigaiToshiSonshitsuKuriire.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt03KaigaiToshiSonshitsuKuriire.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txt03KaigaiToshiSonshitsuKuriire.Location = New System.Drawing.Point(265, 166)
        Me.txt03KaigaiToshiSonshitsuKuriire.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txt03KaigaiToshiSonshitsuKuriire.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txt03KaigaiToshiSonshitsuKuriire.Name = "txt03KaigaiToshiSonshitsuKuriire"
        Me.txt03KaigaiToshiSonshitsuKuriire.ReadOnly = True
        Me.txt03KaigaiToshiSonshitsuKuriire.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {
            "Ctrl+Add",
            "Ctrl+Subtract",
            "Ctrl+Multiply",
            "Ctrl+Divide",
            "Enter",
            "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {
            CType(1024, GrapeCity.Win.Input.KeyActions),
            CType(1024, GrapeCity.Win.Input.KeyActions),
            CType(1024, GrapeCity.Win.Input.KeyActions),
            CType(1024, GrapeCity.Win.Input.KeyActions),
            GrapeCity.Win.Input.KeyActions.NextControl,
            GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txt03KaigaiToshiSonshitsuKuriire.Size = New System.Drawing.Size(136, 21)
        Me.txt03KaigaiToshiSonshitsuKuriire.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txt03KaigaiToshiSonshitsuKuriire.TabIndex = 4
        Me.txt03KaigaiToshiSonshitsuKuriire.TabStop = False
        Me.txt03KaigaiToshiSonshitsuKuriire.Value = Nothing
        '
        'JalnorexLine13
        '
        Me.JalnorexLine13.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Bottom
        Me.JalnorexLine13.Location = New System.Drawing.Point(0, 62)
        Me.JalnorexLine13.Name = "JalnorexLine13"
        Me.JalnorexLine13.Size = New System.Drawing.Size(404, 1)
        Me.JalnorexLine13.TabIndex = 1592
        Me.JalnorexLine13.TabStop = False
        '
        'lblFukaKagakuKeisan
        '
        Appearance18.TextVAlignAsString = "Middle"
        Me.lblFukaKagakuKeisan.Appearance = Appearance18
        Me.lblFukaKagakuKeisan.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblFukaKagakuKeisan.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblFukaKagakuKeisan.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFukaKagakuKeisan.JustifyFull = True
        Me.lblFukaKagakuKeisan.Location = New System.Drawing.Point(0, 2)
        Me.lblFukaKagakuKeisan.Name = "lblFukaKagakuKeisan"
        Me.lblFukaKagakuKeisan.Size = New System.Drawing.Size(408, 22)
        Me.lblFukaKagakuKeisan.TabIndex = 1491
        Me.lblFukaKagakuKeisan.Text = "　所得金額の計算　"
        '
        'JalnorexLine92
        '
        Me.JalnorexLine92.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Right
        Me.JalnorexLine92.LineWidth = 2
        Me.JalnorexLine92.Location = New System.Drawing.Point(824, 0)
        Me.JalnorexLine92.Name = "JalnorexLine92"
        Me.JalnorexLine92.Size = New System.Drawing.Size(2, 1414)
        Me.JalnorexLine92.TabIndex = 1464
        Me.JalnorexLine92.TabStop = False
        '
        'JalnorexLine1
        '
        Me.JalnorexLine1.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Bottom
        Me.JalnorexLine1.LineWidth = 2
        Me.JalnorexLine1.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine1.Name = "JalnorexLine1"
        Me.JalnorexLine1.Size = New System.Drawing.Size(825, 2)
        Me.JalnorexLine1.TabIndex = 1176
        Me.JalnorexLine1.TabStop = False
        '
        'lblNo20
        '
        Me.lblNo20.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo20.JustifyFull = True
        Me.lblNo20.Location = New System.Drawing.Point(243, 754)
        Me.lblNo20.Name = "lblNo20"
        Me.lblNo20.Size = New System.Drawing.Size(20, 16)
        Me.lblNo20.TabIndex = 1998
        Me.lblNo20.Text = "⑲"
        '
        'lblNo19
        '
        Me.lblNo19.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo19.JustifyFull = True
        Me.lblNo19.Location = New System.Drawing.Point(243, 716)
        Me.lblNo19.Name = "lblNo19"
        Me.lblNo19.Size = New System.Drawing.Size(20, 16)
        Me.lblNo19.TabIndex = 1997
        Me.lblNo19.Text = "⑱"
        '
        'lblNo18
        '
        Me.lblNo18.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo18.JustifyFull = True
        Me.lblNo18.Location = New System.Drawing.Point(243, 678)
        Me.lblNo18.Name = "lblNo18"
        Me.lblNo18.Size = New System.Drawing.Size(20, 16)
        Me.lblNo18.TabIndex = 1996
        Me.lblNo18.Text = "⑰"
        '
        'lblNo16
        '
        Me.lblNo16.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo16.JustifyFull = True
        Me.lblNo16.Location = New System.Drawing.Point(243, 603)
        Me.lblNo16.Name = "lblNo16"
        Me.lblNo16.Size = New System.Drawing.Size(20, 16)
        Me.lblNo16.TabIndex = 1983
        Me.lblNo16.Text = "⑮"
    End Sub

End Class

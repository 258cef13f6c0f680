Partial Public Class frmHtsYoteiDofukenSono2
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsShinkokushoYoteiInputTreePageBase

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'txtD1ShotokuWarigakuZenTsukisu
        '
        Me.txtD1ShotokuWarigakuZenTsukisu.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtD1ShotokuWarigakuZenTsukisu.Size = New System.Drawing.Size(24, 20)
        Me.txtD1ShotokuWarigakuZenTsukisu.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtD1ShotokuWarigakuZenTsukisu.TabIndex = 0
        Me.txtD1ShotokuWarigakuZenTsukisu.TabStop = False
        Me.txtD1ShotokuWarigakuZenTsukisu.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtD1ShotokuWarigakuZenTsukisu.Value = Nothing
        '
        'txtTominzeiYoteiShinkokuBunbo
        '
        Me.txtTominzeiYoteiShinkokuBunbo.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTominzeiYoteiShinkokuBunbo.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTominzeiYoteiShinkokuBunbo.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtTominzeiYoteiShinkokuBunbo.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTominzeiYoteiShinkokuBunbo.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtTominzeiYoteiShinkokuBunbo.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "-", "", "0", "")
        Me.txtTominzeiYoteiShinkokuBunbo.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtTominzeiYoteiShinkokuBunbo.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTominzeiYoteiShinkokuBunbo.Format = New GrapeCity.Win.Input.NumberFormat("##", "", "", "-", "", "0", "")
        Me.txtTominzeiYoteiShinkokuBunbo.Location = New System.Drawing.Point(652, 446)
        Me.txtTominzeiYoteiShinkokuBunbo.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtTominzeiYoteiShinkokuBunbo.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTominzeiYoteiShinkokuBunbo.Name = "txtTominzeiYoteiShinkokuBunbo"
        Me.txtTominzeiYoteiShinkokuBunbo.ReadOnly = True
        Me.txtTominzeiYoteiShinkokuBunbo.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtTominzeiYoteiShinkokuBunbo.Size = New System.Drawing.Size(24, 20)
        Me.txtTominzeiYoteiShinkokuBunbo.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtTominzeiYoteiShinkokuBunbo.TabIndex = 0
        Me.txtTominzeiYoteiShinkokuBunbo.TabStop = False
        Me.txtTominzeiYoteiShinkokuBunbo.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtTominzeiYoteiShinkokuBunbo.Value = Nothing
        '
        'txtTominzeiKintowariTsukisu
        '
        Me.txtTominzeiKintowariTsukisu.BackColor = System.Drawing.Color.White
        Me.txtTominzeiKintowariTsukisu.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTominzeiKintowariTsukisu.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtTominzeiKintowariTsukisu.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTominzeiKintowariTsukisu.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtTominzeiKintowariTsukisu.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "-", "", "", "")
        Me.txtTominzeiKintowariTsukisu.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtTominzeiKintowariTsukisu.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTominzeiKintowariTsukisu.Format = New GrapeCity.Win.Input.NumberFormat("##", "", "", "-", "", "", "")
        Me.txtTominzeiKintowariTsukisu.Location = New System.Drawing.Point(776, 598)
        Me.txtTominzeiKintowariTsukisu.MaxValue = New Decimal(New Integer() {12, 0, 0, 0})
        Me.txtTominzeiKintowariTsukisu.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTominzeiKintowariTsukisu.Name = "txtTominzeiKintowariTsukisu"
        Me.txtTominzeiKintowariTsukisu.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtTominzeiKintowariTsukisu.Size = New System.Drawing.Size(24, 20)
        Me.txtTominzeiKintowariTsukisu.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtTominzeiKintowariTsukisu.TabIndex = 32
        Me.txtTominzeiKintowariTsukisu.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtTominzeiKintowariTsukisu.Value = Nothing
        '
        'txtToDate
        '
        Me.txtToDate.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtToDate.DisplayFormat = New GrapeCity.Win.Input.DateDisplayFormat("ggg e年M月d日", "", "")
        Me.txtToDate.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), True, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtToDate.DropDownCalendar.FocusDate = New GrapeCity.Win.Input.DateTimeEx(New System.DateTime(2015, 7, 9, 0, 0, 0, 0))
        Me.txtToDate.DropDownCalendar.HeaderFormat = "ggg e年 M月"
        Me.txtToDate.DropDownCalendar.SelectedDate = New GrapeCity.Win.Input.DateTimeEx(New System.DateTime(2015, 7, 9, 0, 0, 0, 0))
        Me.txtToDate.DropDownCalendar.Size = New System.Drawing.Size(158, 165)
        Me.txtToDate.DropDownCalendar.UseHeaderFormat = True
        Me.txtToDate.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtToDate.Format = New GrapeCity.Win.Input.DateFormat("ggg e年M月d日", "", "")
        Me.txtToDate.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.txtToDate.Location = New System.Drawing.Point(268, 294)
        Me.txtToDate.Name = "txtToDate"
        Me.txtToDate.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txtToDate.ReadOnly = True
        Me.txtToDate.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtToDate.Size = New System.Drawing.Size(112, 20)
        Me.txtToDate.TabIndex = 0
        Me.txtToDate.TabStop = False
        Me.txtToDate.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtToDate.Value = Nothing
        '
        'txtFromDate
        '
        Me.txtFromDate.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFromDate.DisplayFormat = New GrapeCity.Win.Input.DateDisplayFormat("ggg e年M月d日", "", "")
        Me.txtFromDate.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), True, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFromDate.DropDownCalendar.FocusDate = New GrapeCity.Win.Input.DateTimeEx(New System.DateTime(2015, 7, 9, 0, 0, 0, 0))
        Me.txtFromDate.DropDownCalendar.HeaderFormat = "ggg e年 M月"
        Me.txtFromDate.DropDownCalendar.SelectedDate = New GrapeCity.Win.Input.DateTimeEx(New System.DateTime(2015, 7, 9, 0, 0, 0, 0))
        Me.txtFromDate.DropDownCalendar.Size = New System.Drawing.Size(158, 165)
        Me.txtFromDate.DropDownCalendar.UseHeaderFormat = True
        Me.txtFromDate.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFromDate.Format = New GrapeCity.Win.Input.DateFormat("ggg e年M月d日", "", "")
        Me.txtFromDate.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.txtFromDate.Location = New System.Drawing.Point(120, 294)
        Me.txtFromDate.Name = "txtFromDate"
        Me.txtFromDate.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txtFromDate.ReadOnly = True
        Me.txtFromDate.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFromDate.Size = New System.Drawing.Size(112, 20)
        Me.txtFromDate.TabIndex = 0
        Me.txtFromDate.TabStop = False
        Me.txtFromDate.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtFromDate.Value = Nothing
        '
        'txtHeadHojin
        '
        Me.txtHeadHojin.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtHeadHojin.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHeadHojin.HighlightText = True
        Me.txtHeadHojin.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtHeadHojin.Location = New System.Drawing.Point(56, 205)
        Me.txtHeadHojin.MaxLength = 40
        Me.txtHeadHojin.Name = "txtHeadHojin"
        Me.txtHeadHojin.ReadOnly = True
        Me.txtHeadHojin.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtHeadHojin.Size = New System.Drawing.Size(296, 20)
        Me.txtHeadHojin.TabIndex = 11
        Me.txtHeadHojin.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        '
        'txtHeadAddress2
        '
        Me.txtHeadAddress2.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtHeadAddress2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHeadAddress2.HighlightText = True
        Me.txtHeadAddress2.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtHeadAddress2.Location = New System.Drawing.Point(56, 127)
        Me.txtHeadAddress2.MaxLength = 60
        Me.txtHeadAddress2.Name = "txtHeadAddress2"
        Me.txtHeadAddress2.ReadOnly = True
        Me.txtHeadAddress2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtHeadAddress2.Size = New System.Drawing.Size(436, 20)
        Me.txtHeadAddress2.TabIndex = 8
        Me.txtHeadAddress2.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        '
        'txtHeadAddress1
        '
        Me.txtHeadAddress1.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtHeadAddress1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHeadAddress1.HighlightText = True
        Me.txtHeadAddress1.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtHeadAddress1.Location = New System.Drawing.Point(56, 101)
        Me.txtHeadAddress1.MaxLength = 60
        Me.txtHeadAddress1.Name = "txtHeadAddress1"
        Me.txtHeadAddress1.ReadOnly = True
        Me.txtHeadAddress1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtHeadAddress1.Size = New System.Drawing.Size(436, 20)
        Me.txtHeadAddress1.TabIndex = 7
        Me.txtHeadAddress1.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        '
        'lblTo
        '
        Appearance1.TextHAlignAsString = "Right"
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblTo.Appearance = Appearance1
        Me.lblTo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.lblTo.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblTo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTo.Location = New System.Drawing.Point(376, 290)
        Me.lblTo.Name = "lblTo"
        Me.lblTo.Size = New System.Drawing.Size(44, 26)
        Me.lblTo.TabIndex = 0
        Me.lblTo.Text = "までの"
        '
        'txtTominzeiNoufuGaku
        '
        Me.txtTominzeiNoufuGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTominzeiNoufuGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTominzeiNoufuGaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtTominzeiNoufuGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTominzeiNoufuGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTominzeiNoufuGaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtTominzeiNoufuGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtTominzeiNoufuGaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtTominzeiNoufuGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTominzeiNoufuGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtTominzeiNoufuGaku.Location = New System.Drawing.Point(712, 709)
        Me.txtTominzeiNoufuGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTominzeiNoufuGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTominzeiNoufuGaku.Name = "txtTominzeiNoufuGaku"
        Me.txtTominzeiNoufuGaku.ReadOnly = True
        Me.txtTominzeiNoufuGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtTominzeiNoufuGaku.Size = New System.Drawing.Size(108, 20)
        Me.txtTominzeiNoufuGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtTominzeiNoufuGaku.TabIndex = 0
        Me.txtTominzeiNoufuGaku.TabStop = False
        Me.txtTominzeiNoufuGaku.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtTominzeiNoufuGaku.Value = Nothing
        '
        'txtTominzeiKintowariKingaku
        '
        Me.txtTominzeiKintowariKingaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTominzeiKintowariKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTominzeiKintowariKingaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtTominzeiKintowariKingaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTominzeiKintowariKingaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTominzeiKintowariKingaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtTominzeiKintowariKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtTominzeiKintowariKingaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtTominzeiKintowariKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTominzeiKintowariKingaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtTominzeiKintowariKingaku.Location = New System.Drawing.Point(712, 654)
        Me.txtTominzeiKintowariKingaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTominzeiKintowariKingaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTominzeiKintowariKingaku.Name = "txtTominzeiKintowariKingaku"
        Me.txtTominzeiKintowariKingaku.ReadOnly = True
        Me.txtTominzeiKintowariKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtTominzeiKintowariKingaku.Size = New System.Drawing.Size(108, 20)
        Me.txtTominzeiKintowariKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtTominzeiKintowariKingaku.TabIndex = 0
        Me.txtTominzeiKintowariKingaku.TabStop = False
        Me.txtTominzeiKintowariKingaku.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtTominzeiKintowariKingaku.Value = Nothing
        '
        'txtNoufuJigyozeigaku
        '
        Me.txtNoufuJigyozeigaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNoufuJigyozeigaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNoufuJigyozeigaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtNoufuJigyozeigaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtNoufuJigyozeigaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNoufuJigyozeigaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtNoufuJigyozeigaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNoufuJigyozeigaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNoufuJigyozeigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNoufuJigyozeigaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNoufuJigyozeigaku.Location = New System.Drawing.Point(388, 821)
        Me.txtNoufuJigyozeigaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNoufuJigyozeigaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNoufuJigyozeigaku.Name = "txtNoufuJigyozeigaku"
        Me.txtNoufuJigyozeigaku.ReadOnly = True
        Me.txtNoufuJigyozeigaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtNoufuJigyozeigaku.Size = New System.Drawing.Size(108, 20)
        Me.txtNoufuJigyozeigaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNoufuJigyozeigaku.TabIndex = 0
        Me.txtNoufuJigyozeigaku.TabStop = False
        Me.txtNoufuJigyozeigaku.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtNoufuJigyozeigaku.Value = Nothing
        '
        'txtTominzeiNoufuHojinzei
        '
        Me.txtTominzeiNoufuHojinzei.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTominzeiNoufuHojinzei.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTominzeiNoufuHojinzei.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtTominzeiNoufuHojinzei.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTominzeiNoufuHojinzei.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTominzeiNoufuHojinzei.DisabledForeColor = System.Drawing.Color.Black
        Me.txtTominzeiNoufuHojinzei.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtTominzeiNoufuHojinzei.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtTominzeiNoufuHojinzei.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTominzeiNoufuHojinzei.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtTominzeiNoufuHojinzei.Location = New System.Drawing.Point(712, 542)
        Me.txtTominzeiNoufuHojinzei.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTominzeiNoufuHojinzei.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTominzeiNoufuHojinzei.Name = "txtTominzeiNoufuHojinzei"
        Me.txtTominzeiNoufuHojinzei.ReadOnly = True
        Me.txtTominzeiNoufuHojinzei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtTominzeiNoufuHojinzei.Size = New System.Drawing.Size(108, 20)
        Me.txtTominzeiNoufuHojinzei.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtTominzeiNoufuHojinzei.TabIndex = 0
        Me.txtTominzeiNoufuHojinzei.TabStop = False
        Me.txtTominzeiNoufuHojinzei.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtTominzeiNoufuHojinzei.Value = Nothing
        '
        'txtYoteiShinkokuZeigaku
        '
        Me.txtYoteiShinkokuZeigaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtYoteiShinkokuZeigaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtYoteiShinkokuZeigaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtYoteiShinkokuZeigaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtYoteiShinkokuZeigaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtYoteiShinkokuZeigaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtYoteiShinkokuZeigaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtYoteiShinkokuZeigaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtYoteiShinkokuZeigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtYoteiShinkokuZeigaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtYoteiShinkokuZeigaku.Location = New System.Drawing.Point(388, 755)
        Me.txtYoteiShinkokuZeigaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtYoteiShinkokuZeigaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtYoteiShinkokuZeigaku.Name = "txtYoteiShinkokuZeigaku"
        Me.txtYoteiShinkokuZeigaku.ReadOnly = True
        Me.txtYoteiShinkokuZeigaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtYoteiShinkokuZeigaku.Size = New System.Drawing.Size(108, 20)
        Me.txtYoteiShinkokuZeigaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtYoteiShinkokuZeigaku.TabIndex = 0
        Me.txtYoteiShinkokuZeigaku.TabStop = False
        Me.txtYoteiShinkokuZeigaku.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtYoteiShinkokuZeigaku.Value = Nothing
        '
        'txtJigyoZeigaku
        '
        Me.txtJigyoZeigaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyoZeigaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoZeigaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtJigyoZeigaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtJigyoZeigaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyoZeigaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtJigyoZeigaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtJigyoZeigaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoZeigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoZeigaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtJigyoZeigaku.Location = New System.Drawing.Point(388, 361)
        Me.txtJigyoZeigaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtJigyoZeigaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtJigyoZeigaku.Name = "txtJigyoZeigaku"
        Me.txtJigyoZeigaku.ReadOnly = True
        Me.txtJigyoZeigaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtJigyoZeigaku.Size = New System.Drawing.Size(108, 20)
        Me.txtJigyoZeigaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoZeigaku.TabIndex = 0
        Me.txtJigyoZeigaku.TabStop = False
        Me.txtJigyoZeigaku.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtJigyoZeigaku.Value = Nothing
        '
        'txtTominzeiShuseiToukiHojinzei
        '
        Me.txtTominzeiShuseiToukiHojinzei.BackColor = System.Drawing.Color.White
        Me.txtTominzeiShuseiToukiHojinzei.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTominzeiShuseiToukiHojinzei.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtTominzeiShuseiToukiHojinzei.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTominzeiShuseiToukiHojinzei.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtTominzeiShuseiToukiHojinzei.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtTominzeiShuseiToukiHojinzei.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtTominzeiShuseiToukiHojinzei.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTominzeiShuseiToukiHojinzei.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtTominzeiShuseiToukiHojinzei.Location = New System.Drawing.Point(712, 486)
        Me.txtTominzeiShuseiToukiHojinzei.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTominzeiShuseiToukiHojinzei.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTominzeiShuseiToukiHojinzei.Name = "txtTominzeiShuseiToukiHojinzei"
        Me.txtTominzeiShuseiToukiHojinzei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtTominzeiShuseiToukiHojinzei.Size = New System.Drawing.Size(108, 20)
        Me.txtTominzeiShuseiToukiHojinzei.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtTominzeiShuseiToukiHojinzei.TabIndex = 31
        Me.txtTominzeiShuseiToukiHojinzei.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtTominzeiShuseiToukiHojinzei.Value = Nothing
        '
        'JalnorexLine96
        '
        Me.JalnorexLine96.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine96.Location = New System.Drawing.Point(168, 947)
        Me.JalnorexLine96.Name = "JalnorexLine96"
        Me.JalnorexLine96.Size = New System.Drawing.Size(1, 56)
        Me.JalnorexLine96.TabIndex = 0
        Me.JalnorexLine96.TabStop = False
        '
        'txtZeirishiName
        '
        Me.txtZeirishiName.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtZeirishiName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZeirishiName.HighlightText = True
        Me.txtZeirishiName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtZeirishiName.Location = New System.Drawing.Point(254, 978)
        Me.txtZeirishiName.MaxLength = 40
        Me.txtZeirishiName.Name = "txtZeirishiName"
        Me.txtZeirishiName.ReadOnly = True
        Me.txtZeirishiName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtZeirishiName.Size = New System.Drawing.Size(326, 20)
        Me.txtZeirishiName.TabIndex = 38
        Me.txtZeirishiName.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        '
        'lblZeirishiName
        '
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblZeirishiName.Appearance = Appearance2
    End Sub

End Class

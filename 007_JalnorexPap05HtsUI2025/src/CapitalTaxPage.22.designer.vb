Partial Public Class frmHtsC06
    Inherits frmHtsTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart21()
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
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()

        'txtZeiritsu34
        '
        Me.txtZeiritsu34.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtZeiritsu34.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtZeiritsu34.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#0.0000", "", "", "", "", "", "")
        Me.txtZeiritsu34.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtZeiritsu34.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZeiritsu34.Format = New GrapeCity.Win.Input.NumberFormat("#0.0000", "", "", "", "", "", "")
        Me.txtZeiritsu34.Location = New System.Drawing.Point(304, 439)
        Me.txtZeiritsu34.MaxValue = New Decimal(New Integer() {999999, 0, 0, 262144})
        Me.txtZeiritsu34.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtZeiritsu34.Name = "txtZeiritsu34"
        Me.txtZeiritsu34.ReadOnly = True
        Me.txtZeiritsu34.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.MoveToNextAndFocus, GrapeCity.Win.Input.KeyActions.MoveToPreviousAndFocus})
        Me.txtZeiritsu34.Size = New System.Drawing.Size(56, 20)
        Me.txtZeiritsu34.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtZeiritsu34.TabIndex = 38
        Me.txtZeiritsu34.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtZeiritsu34.Value = Nothing
        '
        'lblFrom
        '
        Appearance1.TextHAlignAsString = "Center"
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblFrom.Appearance = Appearance1
        Me.lblFrom.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.lblFrom.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblFrom.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFrom.Location = New System.Drawing.Point(192, 337)
        Me.lblFrom.Name = "lblFrom"
        Me.lblFrom.Size = New System.Drawing.Size(32, 26)
        Me.lblFrom.TabIndex = 1709
        Me.lblFrom.Text = "から"
        '
        'lblTo
        '
        Appearance2.TextHAlignAsString = "Center"
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblTo.Appearance = Appearance2
        Me.lblTo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.lblTo.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblTo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTo.Location = New System.Drawing.Point(344, 337)
        Me.lblTo.Name = "lblTo"
        Me.lblTo.Size = New System.Drawing.Size(44, 26)
        Me.lblTo.TabIndex = 1708
        Me.lblTo.Text = "までの"
        '
        'lblConj1
        '
        Appearance3.TextHAlignAsString = "Center"
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblConj1.Appearance = Appearance3
        Me.lblConj1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.lblConj1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblConj1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblConj1.Location = New System.Drawing.Point(468, 337)
        Me.lblConj1.Name = "lblConj1"
        Me.lblConj1.Size = New System.Drawing.Size(12, 26)
        Me.lblConj1.TabIndex = 1707
        Me.lblConj1.Text = "の"
        '
        'lblConj2
        '
        Appearance4.TextHAlignAsString = "Center"
        Appearance4.TextVAlignAsString = "Middle"
        Me.lblConj2.Appearance = Appearance4
        Me.lblConj2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.lblConj2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblConj2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblConj2.Location = New System.Drawing.Point(566, 337)
        Me.lblConj2.Name = "lblConj2"
        Me.lblConj2.Size = New System.Drawing.Size(12, 26)
        Me.lblConj2.TabIndex = 1706
        Me.lblConj2.Text = "の"
        '
        'lblJigyoNendo
        '
        Appearance5.TextHAlignAsString = "Center"
        Appearance5.TextVAlignAsString = "Middle"
        Me.lblJigyoNendo.Appearance = Appearance5
        Me.lblJigyoNendo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.lblJigyoNendo.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblJigyoNendo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblJigyoNendo.JustifyFull = True
        Me.lblJigyoNendo.Location = New System.Drawing.Point(387, 337)
        Me.lblJigyoNendo.Name = "lblJigyoNendo"
        Me.lblJigyoNendo.Size = New System.Drawing.Size(80, 26)
        Me.lblJigyoNendo.TabIndex = 1705
        Me.lblJigyoNendo.Text = "事業年度分"
        '
        'lblJigyoZei
        '
        Appearance6.TextHAlignAsString = "Center"
        Appearance6.TextVAlignAsString = "Middle"
        Me.lblJigyoZei.Appearance = Appearance6
        Me.lblJigyoZei.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.lblJigyoZei.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblJigyoZei.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoZei.Location = New System.Drawing.Point(482, 329)
        Me.lblJigyoZei.Name = "lblJigyoZei"
        Me.lblJigyoZei.Size = New System.Drawing.Size(82, 45)
        Me.lblJigyoZei.TabIndex = 1704
        Me.lblJigyoZei.Text = "道 府 県 民 税" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "事  　業　  税" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "特別法人事業税"
        '
        'txtShinkoku
        '
        Me.txtShinkoku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShinkoku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShinkoku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtShinkoku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShinkoku.Location = New System.Drawing.Point(594, 337)
        Me.txtShinkoku.MaxLength = 8
        Me.txtShinkoku.Name = "txtShinkoku"
        Me.txtShinkoku.ReadOnly = True
        Me.txtShinkoku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.MoveToNextAndFocus, GrapeCity.Win.Input.KeyActions.MoveToPreviousAndFocus})
        Me.txtShinkoku.Size = New System.Drawing.Size(64, 20)
        Me.txtShinkoku.TabIndex = 21
        Me.txtShinkoku.TabStop = False
        Me.txtShinkoku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'lblShinkoku
        '
        Appearance7.TextHAlignAsString = "Center"
        Appearance7.TextVAlignAsString = "Middle"
        Me.lblShinkoku.Appearance = Appearance7
        Me.lblShinkoku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.lblShinkoku.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblShinkoku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShinkoku.Location = New System.Drawing.Point(650, 337)
        Me.lblShinkoku.Name = "lblShinkoku"
        Me.lblShinkoku.Size = New System.Drawing.Size(56, 24)
        Me.lblShinkoku.TabIndex = 1701
        Me.lblShinkoku.Text = "申告書"
        '
        'txtJigyoNendoTo
        '
        Me.txtJigyoNendoTo.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyoNendoTo.DisplayFormat = New GrapeCity.Win.Input.DateDisplayFormat("ggg e年M月d日", "", "")
        Me.txtJigyoNendoTo.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoNendoTo.DropDownCalendar.FocusDate = New GrapeCity.Win.Input.DateTimeEx(New Date(2016, 7, 15, 0, 0, 0, 0))
        Me.txtJigyoNendoTo.DropDownCalendar.HeaderFormat = "ggg e年 M月"
        Me.txtJigyoNendoTo.DropDownCalendar.SelectedDate = New GrapeCity.Win.Input.DateTimeEx(New Date(2016, 7, 15, 0, 0, 0, 0))
        Me.txtJigyoNendoTo.DropDownCalendar.Size = New System.Drawing.Size(158, 165)
        Me.txtJigyoNendoTo.DropDownCalendar.UseHeaderFormat = True
        Me.txtJigyoNendoTo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoNendoTo.Format = New GrapeCity.Win.Input.DateFormat("g. ee年MM月dd日", "", "")
        Me.txtJigyoNendoTo.Location = New System.Drawing.Point(224, 339)
        Me.txtJigyoNendoTo.Name = "txtJigyoNendoTo"
        Me.txtJigyoNendoTo.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txtJigyoNendoTo.ReadOnly = True
        Me.txtJigyoNendoTo.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.MoveToNextAndFocus, GrapeCity.Win.Input.KeyActions.MoveToPreviousAndFocus})
        Me.txtJigyoNendoTo.Size = New System.Drawing.Size(120, 20)
        Me.txtJigyoNendoTo.TabIndex = 20
        Me.txtJigyoNendoTo.TabStop = False
        Me.txtJigyoNendoTo.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtJigyoNendoTo.Value = Nothing
        '
        'txtJigyoNendoFr
        '
        Me.txtJigyoNendoFr.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyoNendoFr.DisplayFormat = New GrapeCity.Win.Input.DateDisplayFormat("ggg e年M月d日", "", "")
        Me.txtJigyoNendoFr.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoNendoFr.DropDownCalendar.FocusDate = New GrapeCity.Win.Input.DateTimeEx(New Date(2016, 7, 15, 0, 0, 0, 0))
        Me.txtJigyoNendoFr.DropDownCalendar.HeaderFormat = "ggg e年 M月"
        Me.txtJigyoNendoFr.DropDownCalendar.SelectedDate = New GrapeCity.Win.Input.DateTimeEx(New Date(2016, 7, 15, 0, 0, 0, 0))
        Me.txtJigyoNendoFr.DropDownCalendar.Size = New System.Drawing.Size(158, 165)
        Me.txtJigyoNendoFr.DropDownCalendar.UseHeaderFormat = True
        Me.txtJigyoNendoFr.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoNendoFr.Format = New GrapeCity.Win.Input.DateFormat("g. ee年MM月dd日", "", "")
        Me.txtJigyoNendoFr.Location = New System.Drawing.Point(72, 339)
        Me.txtJigyoNendoFr.Name = "txtJigyoNendoFr"
        Me.txtJigyoNendoFr.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txtJigyoNendoFr.ReadOnly = True
        Me.txtJigyoNendoFr.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.MoveToNextAndFocus, GrapeCity.Win.Input.KeyActions.MoveToPreviousAndFocus})
        Me.txtJigyoNendoFr.Size = New System.Drawing.Size(120, 20)
        Me.txtJigyoNendoFr.TabIndex = 19
        Me.txtJigyoNendoFr.TabStop = False
        Me.txtJigyoNendoFr.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtJigyoNendoFr.Value = Nothing
        '
        'txtHeadKeiriName
        '
        Me.txtHeadKeiriName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtHeadKeiriName.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHeadKeiriName.HighlightText = True
        Me.txtHeadKeiriName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtHeadKeiriName.Location = New System.Drawing.Point(604, 146)
        Me.txtHeadKeiriName.MaxLength = 30
        Me.txtHeadKeiriName.Name = "txtHeadKeiriName"
        Me.txtHeadKeiriName.ReadOnly = True
        Me.txtHeadKeiriName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.MoveToNextAndFocus, GrapeCity.Win.Input.KeyActions.MoveToPreviousAndFocus})
        Me.txtHeadKeiriName.Size = New System.Drawing.Size(217, 20)
        Me.txtHeadKeiriName.TabIndex = 18
        Me.txtHeadKeiriName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtHeadDaiName
        '
        Me.txtHeadDaiName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtHeadDaiName.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHeadDaiName.HighlightText = True
        Me.txtHeadDaiName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtHeadDaiName.Location = New System.Drawing.Point(346, 146)
        Me.txtHeadDaiName.MaxLength = 30
        Me.txtHeadDaiName.Name = "txtHeadDaiName"
        Me.txtHeadDaiName.ReadOnly = True
        Me.txtHeadDaiName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.MoveToNextAndFocus, GrapeCity.Win.Input.KeyActions.MoveToPreviousAndFocus})
        Me.txtHeadDaiName.Size = New System.Drawing.Size(186, 20)
        Me.txtHeadDaiName.TabIndex = 16
        Me.txtHeadDaiName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'lblHeadDaiName
        '
        Appearance8.TextHAlignAsString = "Center"
        Appearance8.TextVAlignAsString = "Middle"
        Me.lblHeadDaiName.Appearance = Appearance8
        Me.lblHeadDaiName.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHeadDaiName.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblHeadDaiName.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHeadDaiName.Location = New System.Drawing.Point(299, 140)
        Me.lblHeadDaiName.Name = "lblHeadDaiName"
        Me.lblHeadDaiName.Size = New System.Drawing.Size(44, 26)
        Me.lblHeadDaiName.TabIndex = 1693
        Me.lblHeadDaiName.Text = "代表者" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "氏　名"
        '
        'txtHeadDaiFuri
        '
        Me.txtHeadDaiFuri.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtHeadDaiFuri.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHeadDaiFuri.Format = "H"
        Me.txtHeadDaiFuri.HighlightText = True
        Me.txtHeadDaiFuri.ImeMode = System.Windows.Forms.ImeMode.KatakanaHalf
        Me.txtHeadDaiFuri.Location = New System.Drawing.Point(346, 124)
        Me.txtHeadDaiFuri.MaxLength = 30
        Me.txtHeadDaiFuri.Name = "txtHeadDaiFuri"
        Me.txtHeadDaiFuri.ReadOnly = True
        Me.txtHeadDaiFuri.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.MoveToNextAndFocus, GrapeCity.Win.Input.KeyActions.MoveToPreviousAndFocus})
        Me.txtHeadDaiFuri.Size = New System.Drawing.Size(186, 20)
        Me.txtHeadDaiFuri.TabIndex = 15
        Me.txtHeadDaiFuri.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'lblHeadDaiFuri
        '
        Appearance9.TextHAlignAsString = "Center"
        Appearance9.TextVAlignAsString = "Middle"
        Me.lblHeadDaiFuri.Appearance = Appearance9
        Me.lblHeadDaiFuri.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHeadDaiFuri.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblHeadDaiFuri.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHeadDaiFuri.Location = New System.Drawing.Point(299, 124)
        Me.lblHeadDaiFuri.Name = "lblHeadDaiFuri"
        Me.lblHeadDaiFuri.Size = New System.Drawing.Size(44, 18)
        Me.lblHeadDaiFuri.TabIndex = 1691
        Me.lblHeadDaiFuri.Text = "(ﾌﾘｶﾞﾅ)"
        '
        'lblHeadHojinFuri
        '
        Appearance10.TextHAlignAsString = "Center"
        Appearance10.TextVAlignAsString = "Middle"
        Me.lblHeadHojinFuri.Appearance = Appearance10
        Me.lblHeadHojinFuri.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHeadHojinFuri.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblHeadHojinFuri.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHeadHojinFuri.Location = New System.Drawing.Point(5, 272)
        Me.lblHeadHojinFuri.Name = "lblHeadHojinFuri"
        Me.lblHeadHojinFuri.Size = New System.Drawing.Size(44, 18)
        Me.lblHeadHojinFuri.TabIndex = 1688
        Me.lblHeadHojinFuri.Text = "(ﾌﾘｶﾞﾅ)"
        '
        'lblHeadHonjiName
        '
        Appearance11.TextHAlignAsString = "Center"
        Appearance11.TextVAlignAsString = "Middle"
        Me.lblHeadHonjiName.Appearance = Appearance11
        Me.lblHeadHonjiName.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHeadHonjiName.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblHeadHonjiName.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHeadHonjiName.Location = New System.Drawing.Point(5, 290)
        Me.lblHeadHonjiName.Name = "lblHeadHonjiName"
        Me.lblHeadHonjiName.Size = New System.Drawing.Size(44, 24)
        Me.lblHeadHonjiName.TabIndex = 1687
        Me.lblHeadHonjiName.Text = "法人名"
        '
        'txtHeadHojinFuri
        '
        Me.txtHeadHojinFuri.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtHeadHojinFuri.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHeadHojinFuri.Format = "H"
        Me.txtHeadHojinFuri.HighlightText = True
        Me.txtHeadHojinFuri.ImeMode = System.Windows.Forms.ImeMode.KatakanaHalf
        Me.txtHeadHojinFuri.Location = New System.Drawing.Point(54, 263)
        Me.txtHeadHojinFuri.MaxLength = 40
        Me.txtHeadHojinFuri.Name = "txtHeadHojinFuri"
        Me.txtHeadHojinFuri.ReadOnly = True
        Me.txtHeadHojinFuri.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.MoveToNextAndFocus, GrapeCity.Win.Input.KeyActions.MoveToPreviousAndFocus})
        Me.txtHeadHojinFuri.Size = New System.Drawing.Size(242, 20)
        Me.txtHeadHojinFuri.TabIndex = 13
        Me.txtHeadHojinFuri.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'JalnorexLine35
        '
        Me.JalnorexLine35.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine35.Location = New System.Drawing.Point(0, 260)
        Me.JalnorexLine35.Name = "JalnorexLine35"
        Me.JalnorexLine35.Size = New System.Drawing.Size(824, 1)
        Me.JalnorexLine35.TabIndex = 1680
        Me.JalnorexLine35.TabStop = False
        '
        'txtHeadShumoku
        '
        Me.txtHeadShumoku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtHeadShumoku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHeadShumoku.HighlightText = True
        Me.txtHeadShumoku.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtHeadShumoku.Location = New System.Drawing.Point(604, 181)
        Me.txtHeadShumoku.MaxLength = 34
        Me.txtHeadShumoku.Name = "txtHeadShumoku"
        Me.txtHeadShumoku.ReadOnly = True
        Me.txtHeadShumoku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.MoveToNextAndFocus, GrapeCity.Win.Input.KeyActions.MoveToPreviousAndFocus})
        Me.txtHeadShumoku.Size = New System.Drawing.Size(217, 20)
        Me.txtHeadShumoku.TabIndex = 19
        Me.txtHeadShumoku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'lblHeadShumoku
        '
        Appearance12.TextHAlignAsString = "Center"
        Appearance12.TextVAlignAsString = "Middle"
        Me.lblHeadShumoku.Appearance = Appearance12
        Me.lblHeadShumoku.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHeadShumoku.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblHeadShumoku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHeadShumoku.Location = New System.Drawing.Point(540, 181)
        Me.lblHeadShumoku.Name = "lblHeadShumoku"
        Me.lblHeadShumoku.Size = New System.Drawing.Size(56, 20)
        Me.lblHeadShumoku.TabIndex = 1670
        Me.lblHeadShumoku.Text = "事業種目"
        '
        'JalnorexLine31
        '
        Me.JalnorexLine31.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.VerticalDotted
        Me.JalnorexLine31.Location = New System.Drawing.Point(52, 122)
        Me.JalnorexLine31.Name = "JalnorexLine31"
        Me.JalnorexLine31.Size = New System.Drawing.Size(1, 203)
        Me.JalnorexLine31.TabIndex = 1669
        Me.JalnorexLine31.TabStop = False
        '
        'JalnorexLine27
        '
        Me.JalnorexLine27.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.VerticalDotted
        Me.JalnorexLine27.Location = New System.Drawing.Point(416, 74)
        Me.JalnorexLine27.Name = "JalnorexLine27"
        Me.JalnorexLine27.Size = New System.Drawing.Size(1, 48)
        Me.JalnorexLine27.TabIndex = 1660
        Me.JalnorexLine27.TabStop = False
        '
        'lblHeadHojinZei
        '
        Appearance13.TextHAlignAsString = "Center"
        Appearance13.TextVAlignAsString = "Middle"
        Me.lblHeadHojinZei.Appearance = Appearance13
        Me.lblHeadHojinZei.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHeadHojinZei.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblHeadHojinZei.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHeadHojinZei.Location = New System.Drawing.Point(418, 97)
        Me.lblHeadHojinZei.Name = "lblHeadHojinZei"
        Me.lblHeadHojinZei.Size = New System.Drawing.Size(48, 23)
        Me.lblHeadHojinZei.TabIndex = 1659
        Me.lblHeadHojinZei.Text = "法人税の" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　平成"
        '
        'JalnorexLine21
        '
        Me.JalnorexLine21.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.VerticalDotted
        Me.JalnorexLine21.Location = New System.Drawing.Point(569, 94)
        Me.JalnorexLine21.Name = "JalnorexLine21"
        Me.JalnorexLine21.Size = New System.Drawing.Size(1, 28)
        Me.JalnorexLine21.TabIndex = 1655
        Me.JalnorexLine21.TabStop = False
        '
        'lblShinkokuKisoDateYear
        '
        Appearance14.TextHAlignAsString = "Center"
        Appearance14.TextVAlignAsString = "Middle"
        Me.lblShinkokuKisoDateYear.Appearance = Appearance14
        Me.lblShinkokuKisoDateYear.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblShinkokuKisoDateYear.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblShinkokuKisoDateYear.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShinkokuKisoDateYear.Location = New System.Drawing.Point(486, 98)
        Me.lblShinkokuKisoDateYear.Name = "lblShinkokuKisoDateYear"
        Me.lblShinkokuKisoDateYear.Size = New System.Drawing.Size(15, 12)
        Me.lblShinkokuKisoDateYear.TabIndex = 1654
        Me.lblShinkokuKisoDateYear.Text = "年"
        '
        'JalnorexLine23
        '
        Me.JalnorexLine23.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.VerticalDotted
        Me.JalnorexLine23.Location = New System.Drawing.Point(787, 94)
        Me.JalnorexLine23.Name = "JalnorexLine23"
        Me.JalnorexLine23.Size = New System.Drawing.Size(1, 28)
        Me.JalnorexLine23.TabIndex = 1653
        Me.JalnorexLine23.TabStop = False
        '
        'JalnorexLine22
        '
        Me.JalnorexLine22.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.VerticalDotted
        Me.JalnorexLine22.Location = New System.Drawing.Point(752, 94)
        Me.JalnorexLine22.Name = "JalnorexLine22"
        Me.JalnorexLine22.Size = New System.Drawing.Size(1, 28)
        Me.JalnorexLine22.TabIndex = 1652
        Me.JalnorexLine22.TabStop = False
        '
        'JalnorexLine15
        '
        Me.JalnorexLine15.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.VerticalDotted
        Me.JalnorexLine15.Location = New System.Drawing.Point(716, 75)
        Me.JalnorexLine15.Name = "JalnorexLine15"
        Me.JalnorexLine15.Size = New System.Drawing.Size(1, 47)
        Me.JalnorexLine15.TabIndex = 1646
        Me.JalnorexLine15.TabStop = False
        '
        'JalnorexLine4
        '
        Me.JalnorexLine4.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine4.Location = New System.Drawing.Point(298, 94)
        Me.JalnorexLine4.Name = "JalnorexLine4"
        Me.JalnorexLine4.Size = New System.Drawing.Size(526, 1)
        Me.JalnorexLine4.TabIndex = 1643
        Me.JalnorexLine4.TabStop = False
        '
        'lblHeadShinkokuYMD
        '
        Appearance15.TextHAlignAsString = "Center"
        Appearance15.TextVAlignAsString = "Middle"
        Me.lblHeadShinkokuYMD.Appearance = Appearance15
        Me.lblHeadShinkokuYMD.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHeadShinkokuYMD.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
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
        Appearance16.TextHAlignAsString = "Center"
        Appearance16.TextVAlignAsString = "Middle"
        Me.lblHeadKiso.Appearance = Appearance16
        Me.lblHeadKiso.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHeadKiso.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblHeadKiso.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHeadKiso.Location = New System.Drawing.Point(417, 80)
        Me.lblHeadKiso.Name = "lblHeadKiso"
        Me.lblHeadKiso.Size = New System.Drawing.Size(299, 12)
        Me.lblHeadKiso.TabIndex = 1640
        Me.lblHeadKiso.Text = "この申告の基礎"
        '
        'lblHeadTono
        '
        Appearance17.TextHAlignAsString = "Center"
        Appearance17.TextVAlignAsString = "Middle"
        Me.lblHeadTono.Appearance = Appearance17
        Me.lblHeadTono.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHeadTono.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblHeadTono.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHeadTono.Location = New System.Drawing.Point(208, 80)
        Me.lblHeadTono.Name = "lblHeadTono"
        Me.lblHeadTono.Size = New System.Drawing.Size(16, 18)
        Me.lblHeadTono.TabIndex = 1639
        Me.lblHeadTono.Text = "殿"
        '
        'JalnorexLine12
        '
        Me.JalnorexLine12.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.RectangleFill
        Me.JalnorexLine12.Location = New System.Drawing.Point(680, 27)
        Me.JalnorexLine12.Name = "JalnorexLine12"
        Me.JalnorexLine12.Size = New System.Drawing.Size(80, 48)
        Me.JalnorexLine12.TabIndex = 1636
        Me.JalnorexLine12.TabStop = False
        '
        'JalnorexLine5
        '
        Me.JalnorexLine5.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.VerticalDotted
        Me.JalnorexLine5.LineWidth = 2
        Me.JalnorexLine5.Location = New System.Drawing.Point(416, 27)
        Me.JalnorexLine5.Name = "JalnorexLine5"
        Me.JalnorexLine5.Size = New System.Drawing.Size(2, 48)
        Me.JalnorexLine5.TabIndex = 1631
        Me.JalnorexLine5.TabStop = False
        '
        'lblHeadShinkokuKbn
        '
        Appearance18.TextHAlignAsString = "Center"
        Appearance18.TextVAlignAsString = "Middle"
        Me.lblHeadShinkokuKbn.Appearance = Appearance18
        Me.lblHeadShinkokuKbn.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHeadShinkokuKbn.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblHeadShinkokuKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHeadShinkokuKbn.Location = New System.Drawing.Point(767, 32)
        Me.lblHeadShinkokuKbn.Name = "lblHeadShinkokuKbn"
        Me.lblHeadShinkokuKbn.Size = New System.Drawing.Size(52, 12)
        Me.lblHeadShinkokuKbn.TabIndex = 1629
        Me.lblHeadShinkokuKbn.Text = "申告区分"
        '
        'lblHeadKbn
        '
        Appearance19.TextHAlignAsString = "Center"
        Appearance19.TextVAlignAsString = "Middle"
        Me.lblHeadKbn.Appearance = Appearance19
        Me.lblHeadKbn.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHeadKbn.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblHeadKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHeadKbn.Location = New System.Drawing.Point(652, 32)
        Me.lblHeadKbn.Name = "lblHeadKbn"
        Me.lblHeadKbn.Size = New System.Drawing.Size(26, 12)
        Me.lblHeadKbn.TabIndex = 1627
        Me.lblHeadKbn.Text = "区分"
        '
        'lblHeadJimusho
        '
        Appearance20.TextHAlignAsString = "Center"
        Appearance20.TextVAlignAsString = "Middle"
        Me.lblHeadJimusho.Appearance = Appearance20
        Me.lblHeadJimusho.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHeadJimusho.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblHeadJimusho.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHeadJimusho.Location = New System.Drawing.Point(609, 32)
        Me.lblHeadJimusho.Name = "lblHeadJimusho"
        Me.lblHeadJimusho.Size = New System.Drawing.Size(39, 12)
        Me.lblHeadJimusho.TabIndex = 1626
        Me.lblHeadJimusho.Text = "事務所"
        '
        'lblHeadShori1
        '
        Appearance21.TextHAlignAsString = "Center"
        Appearance21.TextVAlignAsString = "Middle"
        Me.lblHeadShori1.Appearance = Appearance21
        Me.lblHeadShori1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHeadShori1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblHeadShori1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    End Sub

End Class

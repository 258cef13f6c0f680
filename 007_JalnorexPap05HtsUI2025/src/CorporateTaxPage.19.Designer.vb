Imports Jalnorex.Pap05.Framework.UI
Partial Public Class frmHtsB05x02
    Inherits frmHtsTreePageBase
#Region " Windows フォーム デザイナで生成されたコード "

    'メモ : 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart15()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'txtShityosonNendo1_2Kin6
        '
        Me.txtShityosonNendo1_2Kin6.Size = New System.Drawing.Size(108, 21)
        Me.txtShityosonNendo1_2Kin6.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.[Default], System.Windows.Forms.FlatStyle.System)
        Me.txtShityosonNendo1_2Kin6.TabIndex = 441
        Me.txtShityosonNendo1_2Kin6.TabStop = False
        Me.txtShityosonNendo1_2Kin6.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtShityosonNendo1_2Kin6.Value = Nothing
        '
        'txtShityosonNendo1_2Kin4
        '
        Me.txtShityosonNendo1_2Kin4.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShityosonNendo1_2Kin4.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtShityosonNendo1_2Kin4.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShityosonNendo1_2Kin4.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.[Default], System.Windows.Forms.FlatStyle.System)
        Me.txtShityosonNendo1_2Kin4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShityosonNendo1_2Kin4.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShityosonNendo1_2Kin4.Location = New System.Drawing.Point(491, 545)
        Me.txtShityosonNendo1_2Kin4.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShityosonNendo1_2Kin4.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShityosonNendo1_2Kin4.Name = "txtShityosonNendo1_2Kin4"
        Me.txtShityosonNendo1_2Kin4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShityosonNendo1_2Kin4.Size = New System.Drawing.Size(108, 21)
        Me.txtShityosonNendo1_2Kin4.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.[Default], System.Windows.Forms.FlatStyle.System)
        Me.txtShityosonNendo1_2Kin4.TabIndex = 65
        Me.txtShityosonNendo1_2Kin4.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtShityosonNendo1_2Kin4.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtShityosonNendo1_2Kin4.Value = Nothing
        '
        'txtShityosonNendo1_2Kin5
        '
        Me.txtShityosonNendo1_2Kin5.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShityosonNendo1_2Kin5.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtShityosonNendo1_2Kin5.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShityosonNendo1_2Kin5.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.[Default], System.Windows.Forms.FlatStyle.System)
        Me.txtShityosonNendo1_2Kin5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShityosonNendo1_2Kin5.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShityosonNendo1_2Kin5.Location = New System.Drawing.Point(602, 545)
        Me.txtShityosonNendo1_2Kin5.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShityosonNendo1_2Kin5.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShityosonNendo1_2Kin5.Name = "txtShityosonNendo1_2Kin5"
        Me.txtShityosonNendo1_2Kin5.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShityosonNendo1_2Kin5.Size = New System.Drawing.Size(108, 21)
        Me.txtShityosonNendo1_2Kin5.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.[Default], System.Windows.Forms.FlatStyle.System)
        Me.txtShityosonNendo1_2Kin5.TabIndex = 67
        Me.txtShityosonNendo1_2Kin5.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtShityosonNendo1_2Kin5.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtShityosonNendo1_2Kin5.Value = Nothing
        '
        'txtShityosonNendo1_2Kin3
        '
        Me.txtShityosonNendo1_2Kin3.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShityosonNendo1_2Kin3.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtShityosonNendo1_2Kin3.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShityosonNendo1_2Kin3.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.[Default], System.Windows.Forms.FlatStyle.System)
        Me.txtShityosonNendo1_2Kin3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShityosonNendo1_2Kin3.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShityosonNendo1_2Kin3.Location = New System.Drawing.Point(380, 545)
        Me.txtShityosonNendo1_2Kin3.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShityosonNendo1_2Kin3.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShityosonNendo1_2Kin3.Name = "txtShityosonNendo1_2Kin3"
        Me.txtShityosonNendo1_2Kin3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShityosonNendo1_2Kin3.Size = New System.Drawing.Size(108, 21)
        Me.txtShityosonNendo1_2Kin3.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.[Default], System.Windows.Forms.FlatStyle.System)
        Me.txtShityosonNendo1_2Kin3.TabIndex = 63
        Me.txtShityosonNendo1_2Kin3.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtShityosonNendo1_2Kin3.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtShityosonNendo1_2Kin3.Value = Nothing
        '
        'txtShityosonNendo1_1Kin4
        '
        Me.txtShityosonNendo1_1Kin4.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShityosonNendo1_1Kin4.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtShityosonNendo1_1Kin4.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShityosonNendo1_1Kin4.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.[Default], System.Windows.Forms.FlatStyle.System)
        Me.txtShityosonNendo1_1Kin4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShityosonNendo1_1Kin4.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShityosonNendo1_1Kin4.Location = New System.Drawing.Point(491, 523)
        Me.txtShityosonNendo1_1Kin4.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShityosonNendo1_1Kin4.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShityosonNendo1_1Kin4.Name = "txtShityosonNendo1_1Kin4"
        Me.txtShityosonNendo1_1Kin4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShityosonNendo1_1Kin4.Size = New System.Drawing.Size(108, 21)
        Me.txtShityosonNendo1_1Kin4.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.[Default], System.Windows.Forms.FlatStyle.System)
        Me.txtShityosonNendo1_1Kin4.TabIndex = 64
        Me.txtShityosonNendo1_1Kin4.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtShityosonNendo1_1Kin4.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtShityosonNendo1_1Kin4.Value = Nothing
        '
        'txtShityosonNendo1_1Kin5
        '
        Me.txtShityosonNendo1_1Kin5.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShityosonNendo1_1Kin5.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtShityosonNendo1_1Kin5.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShityosonNendo1_1Kin5.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.[Default], System.Windows.Forms.FlatStyle.System)
        Me.txtShityosonNendo1_1Kin5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShityosonNendo1_1Kin5.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShityosonNendo1_1Kin5.Location = New System.Drawing.Point(602, 523)
        Me.txtShityosonNendo1_1Kin5.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShityosonNendo1_1Kin5.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShityosonNendo1_1Kin5.Name = "txtShityosonNendo1_1Kin5"
        Me.txtShityosonNendo1_1Kin5.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShityosonNendo1_1Kin5.Size = New System.Drawing.Size(108, 21)
        Me.txtShityosonNendo1_1Kin5.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.[Default], System.Windows.Forms.FlatStyle.System)
        Me.txtShityosonNendo1_1Kin5.TabIndex = 66
        Me.txtShityosonNendo1_1Kin5.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtShityosonNendo1_1Kin5.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtShityosonNendo1_1Kin5.Value = Nothing
        '
        'txtShityosonNendo1_1Kin6
        '
        Me.txtShityosonNendo1_1Kin6.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShityosonNendo1_1Kin6.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtShityosonNendo1_1Kin6.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShityosonNendo1_1Kin6.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.[Default], System.Windows.Forms.FlatStyle.System)
        Me.txtShityosonNendo1_1Kin6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShityosonNendo1_1Kin6.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShityosonNendo1_1Kin6.Location = New System.Drawing.Point(713, 523)
        Me.txtShityosonNendo1_1Kin6.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShityosonNendo1_1Kin6.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShityosonNendo1_1Kin6.Name = "txtShityosonNendo1_1Kin6"
        Me.txtShityosonNendo1_1Kin6.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShityosonNendo1_1Kin6.Size = New System.Drawing.Size(108, 21)
        Me.txtShityosonNendo1_1Kin6.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.[Default], System.Windows.Forms.FlatStyle.System)
        Me.txtShityosonNendo1_1Kin6.TabIndex = 68
        Me.txtShityosonNendo1_1Kin6.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtShityosonNendo1_1Kin6.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtShityosonNendo1_1Kin6.Value = Nothing
        '
        'txtShityosonNendo1_1Kin3
        '
        Me.txtShityosonNendo1_1Kin3.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShityosonNendo1_1Kin3.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtShityosonNendo1_1Kin3.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShityosonNendo1_1Kin3.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.[Default], System.Windows.Forms.FlatStyle.System)
        Me.txtShityosonNendo1_1Kin3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShityosonNendo1_1Kin3.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShityosonNendo1_1Kin3.Location = New System.Drawing.Point(380, 523)
        Me.txtShityosonNendo1_1Kin3.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShityosonNendo1_1Kin3.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShityosonNendo1_1Kin3.Name = "txtShityosonNendo1_1Kin3"
        Me.txtShityosonNendo1_1Kin3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShityosonNendo1_1Kin3.Size = New System.Drawing.Size(108, 21)
        Me.txtShityosonNendo1_1Kin3.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.[Default], System.Windows.Forms.FlatStyle.System)
        Me.txtShityosonNendo1_1Kin3.TabIndex = 62
        Me.txtShityosonNendo1_1Kin3.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtShityosonNendo1_1Kin3.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtShityosonNendo1_1Kin3.Value = Nothing
        '
        'lblJigyozeiNendo1No
        '
        Appearance1.TextHAlignAsString = "Center"
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblJigyozeiNendo1No.Appearance = Appearance1
        Me.lblJigyozeiNendo1No.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyozeiNendo1No.Location = New System.Drawing.Point(137, 746)
        Me.lblJigyozeiNendo1No.Name = "lblJigyozeiNendo1No"
        Me.lblJigyozeiNendo1No.Size = New System.Drawing.Size(19, 58)
        Me.lblJigyozeiNendo1No.TabIndex = 418
        Me.lblJigyozeiNendo1No.Text = "16"
        '
        'lblShityosonKeiNo
        '
        Appearance2.TextHAlignAsString = "Center"
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblShityosonKeiNo.Appearance = Appearance2
        Me.lblShityosonKeiNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShityosonKeiNo.Location = New System.Drawing.Point(137, 703)
        Me.lblShityosonKeiNo.Name = "lblShityosonKeiNo"
        Me.lblShityosonKeiNo.Size = New System.Drawing.Size(19, 36)
        Me.lblShityosonKeiNo.TabIndex = 415
        Me.lblShityosonKeiNo.Text = "15"
        '
        'lblShityosonKakuteiNo
        '
        Appearance3.TextHAlignAsString = "Center"
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblShityosonKakuteiNo.Appearance = Appearance3
        Me.lblShityosonKakuteiNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShityosonKakuteiNo.Location = New System.Drawing.Point(137, 648)
        Me.lblShityosonKakuteiNo.Name = "lblShityosonKakuteiNo"
        Me.lblShityosonKakuteiNo.Size = New System.Drawing.Size(19, 58)
        Me.lblShityosonKakuteiNo.TabIndex = 413
        Me.lblShityosonKakuteiNo.Text = "14"
        '
        'lblShityosonTyukanNo
        '
        Appearance4.TextHAlignAsString = "Center"
        Appearance4.TextVAlignAsString = "Middle"
        Me.lblShityosonTyukanNo.Appearance = Appearance4
        Me.lblShityosonTyukanNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShityosonTyukanNo.Location = New System.Drawing.Point(137, 631)
        Me.lblShityosonTyukanNo.Name = "lblShityosonTyukanNo"
        Me.lblShityosonTyukanNo.Size = New System.Drawing.Size(19, 21)
        Me.lblShityosonTyukanNo.TabIndex = 407
        Me.lblShityosonTyukanNo.Text = "13"
        '
        'lblShityosonNendo2No
        '
        Appearance5.TextHAlignAsString = "Center"
        Appearance5.TextVAlignAsString = "Middle"
        Me.lblShityosonNendo2No.Appearance = Appearance5
        Me.lblShityosonNendo2No.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShityosonNendo2No.Location = New System.Drawing.Point(137, 572)
        Me.lblShityosonNendo2No.Name = "lblShityosonNendo2No"
        Me.lblShityosonNendo2No.Size = New System.Drawing.Size(19, 58)
        Me.lblShityosonNendo2No.TabIndex = 403
        Me.lblShityosonNendo2No.Text = "12"
        '
        'txtDofukenKei1
        '
        Me.txtDofukenKei1.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtDofukenKei1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDofukenKei1.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtDofukenKei1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtDofukenKei1.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtDofukenKei1.DisabledForeColor = System.Drawing.Color.Black
        Me.txtDofukenKei1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtDofukenKei1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.[Default], System.Windows.Forms.FlatStyle.System)
        Me.txtDofukenKei1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDofukenKei1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtDofukenKei1.Location = New System.Drawing.Point(158, 481)
        Me.txtDofukenKei1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtDofukenKei1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtDofukenKei1.Name = "txtDofukenKei1"
        Me.txtDofukenKei1.ReadOnly = True
        Me.txtDofukenKei1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtDofukenKei1.Size = New System.Drawing.Size(108, 21)
        Me.txtDofukenKei1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.[Default], System.Windows.Forms.FlatStyle.System)
        Me.txtDofukenKei1.TabIndex = 397
        Me.txtDofukenKei1.TabStop = False
        Me.txtDofukenKei1.Value = Nothing
        '
        'txtDofukenKei2
        '
        Me.txtDofukenKei2.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtDofukenKei2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDofukenKei2.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtDofukenKei2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtDofukenKei2.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtDofukenKei2.DisabledForeColor = System.Drawing.Color.Black
        Me.txtDofukenKei2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtDofukenKei2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.[Default], System.Windows.Forms.FlatStyle.System)
        Me.txtDofukenKei2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDofukenKei2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtDofukenKei2.Location = New System.Drawing.Point(269, 481)
        Me.txtDofukenKei2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtDofukenKei2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtDofukenKei2.Name = "txtDofukenKei2"
        Me.txtDofukenKei2.ReadOnly = True
        Me.txtDofukenKei2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtDofukenKei2.Size = New System.Drawing.Size(108, 21)
        Me.txtDofukenKei2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.[Default], System.Windows.Forms.FlatStyle.System)
        Me.txtDofukenKei2.TabIndex = 396
        Me.txtDofukenKei2.TabStop = False
        Me.txtDofukenKei2.Value = Nothing
        '
        'txtDofukenKei3
        '
        Me.txtDofukenKei3.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtDofukenKei3.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDofukenKei3.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtDofukenKei3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtDofukenKei3.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtDofukenKei3.DisabledForeColor = System.Drawing.Color.Black
        Me.txtDofukenKei3.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtDofukenKei3.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.[Default], System.Windows.Forms.FlatStyle.System)
        Me.txtDofukenKei3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDofukenKei3.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtDofukenKei3.Location = New System.Drawing.Point(380, 481)
        Me.txtDofukenKei3.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtDofukenKei3.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtDofukenKei3.Name = "txtDofukenKei3"
        Me.txtDofukenKei3.ReadOnly = True
        Me.txtDofukenKei3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtDofukenKei3.Size = New System.Drawing.Size(108, 21)
        Me.txtDofukenKei3.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.[Default], System.Windows.Forms.FlatStyle.System)
        Me.txtDofukenKei3.TabIndex = 395
        Me.txtDofukenKei3.TabStop = False
        Me.txtDofukenKei3.Value = Nothing
        '
        'txtDofukenKei4
        '
        Me.txtDofukenKei4.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtDofukenKei4.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDofukenKei4.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtDofukenKei4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtDofukenKei4.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtDofukenKei4.DisabledForeColor = System.Drawing.Color.Black
        Me.txtDofukenKei4.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtDofukenKei4.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.[Default], System.Windows.Forms.FlatStyle.System)
        Me.txtDofukenKei4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDofukenKei4.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtDofukenKei4.Location = New System.Drawing.Point(491, 481)
        Me.txtDofukenKei4.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtDofukenKei4.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtDofukenKei4.Name = "txtDofukenKei4"
        Me.txtDofukenKei4.ReadOnly = True
        Me.txtDofukenKei4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtDofukenKei4.Size = New System.Drawing.Size(108, 21)
        Me.txtDofukenKei4.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.[Default], System.Windows.Forms.FlatStyle.System)
        Me.txtDofukenKei4.TabIndex = 394
        Me.txtDofukenKei4.TabStop = False
        Me.txtDofukenKei4.Value = Nothing
        '
        'txtDofukenKei5
        '
        Me.txtDofukenKei5.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtDofukenKei5.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDofukenKei5.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtDofukenKei5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtDofukenKei5.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtDofukenKei5.DisabledForeColor = System.Drawing.Color.Black
        Me.txtDofukenKei5.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtDofukenKei5.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.[Default], System.Windows.Forms.FlatStyle.System)
        Me.txtDofukenKei5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDofukenKei5.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtDofukenKei5.Location = New System.Drawing.Point(602, 481)
        Me.txtDofukenKei5.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtDofukenKei5.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtDofukenKei5.Name = "txtDofukenKei5"
        Me.txtDofukenKei5.ReadOnly = True
        Me.txtDofukenKei5.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtDofukenKei5.Size = New System.Drawing.Size(108, 21)
        Me.txtDofukenKei5.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.[Default], System.Windows.Forms.FlatStyle.System)
        Me.txtDofukenKei5.TabIndex = 393
        Me.txtDofukenKei5.TabStop = False
        Me.txtDofukenKei5.Value = Nothing
        '
        'txtDofukenKei6
        '
        Me.txtDofukenKei6.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtDofukenKei6.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDofukenKei6.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtDofukenKei6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtDofukenKei6.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtDofukenKei6.DisabledForeColor = System.Drawing.Color.Black
        Me.txtDofukenKei6.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtDofukenKei6.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.[Default], System.Windows.Forms.FlatStyle.System)
        Me.txtDofukenKei6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDofukenKei6.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtDofukenKei6.Location = New System.Drawing.Point(713, 481)
        Me.txtDofukenKei6.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtDofukenKei6.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
    End Sub


#End Region

End Class

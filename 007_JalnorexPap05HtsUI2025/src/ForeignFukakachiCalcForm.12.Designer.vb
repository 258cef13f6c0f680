Imports Jalnorex.Pap05.Hts.UI2025
Imports Jalnorex.Pap05.Framework.UI

Namespace Global.Jalnorex.Pap05.Hts.UI2025
Partial Public Class frmHtsC06x05x02x02
    Inherits frmHtsTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart7()
        '
        'lblNo8
        '
        Me.lblNo8.Name = "lblNo8"
        Me.lblNo8.Size = New System.Drawing.Size(20, 16)
        Me.lblNo8.TabIndex = 66
        Me.lblNo8.Text = "⑧"
        '
        'lblNo10
        '
        Me.lblNo10.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNo10.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo10.Location = New System.Drawing.Point(654, 172)
        Me.lblNo10.Name = "lblNo10"
        Me.lblNo10.Size = New System.Drawing.Size(20, 16)
        Me.lblNo10.TabIndex = 65
        Me.lblNo10.Text = "⑩"
        '
        'lblNo11
        '
        Me.lblNo11.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNo11.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo11.Location = New System.Drawing.Point(654, 232)
        Me.lblNo11.Name = "lblNo11"
        Me.lblNo11.Size = New System.Drawing.Size(20, 16)
        Me.lblNo11.TabIndex = 64
        Me.lblNo11.Text = "⑪"
        '
        'lblNo6
        '
        Me.lblNo6.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNo6.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo6.Location = New System.Drawing.Point(255, 172)
        Me.lblNo6.Name = "lblNo6"
        Me.lblNo6.Size = New System.Drawing.Size(20, 16)
        Me.lblNo6.TabIndex = 63
        Me.lblNo6.Text = "⑥"
        '
        'lblGaiFukaGoukei2
        '
        Me.lblGaiFukaGoukei2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblGaiFukaGoukei2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGaiFukaGoukei2.Location = New System.Drawing.Point(554, 181)
        Me.lblGaiFukaGoukei2.Name = "lblGaiFukaGoukei2"
        Me.lblGaiFukaGoukei2.Size = New System.Drawing.Size(93, 12)
        Me.lblGaiFukaGoukei2.TabIndex = 61
        Me.lblGaiFukaGoukei2.Text = "⑥＋⑦＋⑧＋⑨"
        '
        'lblForeignHoshuKyuyoGaku
        '
        Me.lblForeignHoshuKyuyoGaku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblForeignHoshuKyuyoGaku.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblForeignHoshuKyuyoGaku.Location = New System.Drawing.Point(6, 173)
        Me.lblForeignHoshuKyuyoGaku.Name = "lblForeignHoshuKyuyoGaku"
        Me.lblForeignHoshuKyuyoGaku.Size = New System.Drawing.Size(212, 16)
        Me.lblForeignHoshuKyuyoGaku.TabIndex = 53
        Me.lblForeignHoshuKyuyoGaku.Text = "外国の事業に帰属する報酬給与額"
        '
        'JalnorexLine2
        '
        Me.JalnorexLine2.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.VerticalF
        Me.JalnorexLine2.Location = New System.Drawing.Point(680, 164)
        Me.JalnorexLine2.Name = "JalnorexLine2"
        Me.JalnorexLine2.Size = New System.Drawing.Size(1, 30)
        Me.JalnorexLine2.TabIndex = 52
        Me.JalnorexLine2.TabStop = False
        '
        'JalnorexLine6
        '
        Me.JalnorexLine6.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.VerticalF
        Me.JalnorexLine6.Location = New System.Drawing.Point(412, 164)
        Me.JalnorexLine6.Name = "JalnorexLine6"
        Me.JalnorexLine6.Size = New System.Drawing.Size(1, 120)
        Me.JalnorexLine6.TabIndex = 50
        Me.JalnorexLine6.TabStop = False
        '
        'JalnorexLine7
        '
        Me.JalnorexLine7.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.VerticalF
        Me.JalnorexLine7.Location = New System.Drawing.Point(281, 164)
        Me.JalnorexLine7.Name = "JalnorexLine7"
        Me.JalnorexLine7.Size = New System.Drawing.Size(1, 120)
        Me.JalnorexLine7.TabIndex = 49
        Me.JalnorexLine7.TabStop = False
        '
        'JalnorexLine9
        '
        Me.JalnorexLine9.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine9.Location = New System.Drawing.Point(3, 224)
        Me.JalnorexLine9.Name = "JalnorexLine9"
        Me.JalnorexLine9.Size = New System.Drawing.Size(810, 1)
        Me.JalnorexLine9.TabIndex = 47
        Me.JalnorexLine9.TabStop = False
        '
        'JalnorexLine15
        '
        Me.JalnorexLine15.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine15.Location = New System.Drawing.Point(3, 194)
        Me.JalnorexLine15.Name = "JalnorexLine15"
        Me.JalnorexLine15.Size = New System.Drawing.Size(810, 1)
        Me.JalnorexLine15.TabIndex = 46
        Me.JalnorexLine15.TabStop = False
        '
        'JalnorexLine16
        '
        Me.JalnorexLine16.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine16.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Rectangle
        Me.JalnorexLine16.LineWidth = 2
        Me.JalnorexLine16.Location = New System.Drawing.Point(3, 164)
        Me.JalnorexLine16.Name = "JalnorexLine16"
        Me.JalnorexLine16.Size = New System.Drawing.Size(810, 120)
        Me.JalnorexLine16.TabIndex = 45
        Me.JalnorexLine16.TabStop = False
        '
        'txtFukachiJunShiharaiChinshakuGaku
        '
        Me.txtFukachiJunShiharaiChinshakuGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFukachiJunShiharaiChinshakuGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFukachiJunShiharaiChinshakuGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtFukachiJunShiharaiChinshakuGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFukachiJunShiharaiChinshakuGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtFukachiJunShiharaiChinshakuGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFukachiJunShiharaiChinshakuGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFukachiJunShiharaiChinshakuGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtFukachiJunShiharaiChinshakuGaku.Location = New System.Drawing.Point(283, 86)
        Me.txtFukachiJunShiharaiChinshakuGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtFukachiJunShiharaiChinshakuGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtFukachiJunShiharaiChinshakuGaku.Name = "txtFukachiJunShiharaiChinshakuGaku"
        Me.txtFukachiJunShiharaiChinshakuGaku.ReadOnly = True
        Me.txtFukachiJunShiharaiChinshakuGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.MoveNextControl, GrapeCity.Win.Input.KeyActions.MovePreviousControl})
        Me.txtFukachiJunShiharaiChinshakuGaku.Size = New System.Drawing.Size(128, 21)
        Me.txtFukachiJunShiharaiChinshakuGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFukachiJunShiharaiChinshakuGaku.TabIndex = 0
        Me.txtFukachiJunShiharaiChinshakuGaku.TabStop = False
        Me.txtFukachiJunShiharaiChinshakuGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtFukachiJunShiharaiChinshakuGaku.Value = Nothing
        '
        'txtFukachiTannendoSonekiGaku
        '
        Me.txtFukachiTannendoSonekiGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFukachiTannendoSonekiGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFukachiTannendoSonekiGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtFukachiTannendoSonekiGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFukachiTannendoSonekiGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtFukachiTannendoSonekiGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFukachiTannendoSonekiGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFukachiTannendoSonekiGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtFukachiTannendoSonekiGaku.Location = New System.Drawing.Point(682, 27)
        Me.txtFukachiTannendoSonekiGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtFukachiTannendoSonekiGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtFukachiTannendoSonekiGaku.Name = "txtFukachiTannendoSonekiGaku"
        Me.txtFukachiTannendoSonekiGaku.ReadOnly = True
        Me.txtFukachiTannendoSonekiGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.MoveNextControl, GrapeCity.Win.Input.KeyActions.MovePreviousControl})
        Me.txtFukachiTannendoSonekiGaku.Size = New System.Drawing.Size(128, 21)
        Me.txtFukachiTannendoSonekiGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFukachiTannendoSonekiGaku.TabIndex = 0
        Me.txtFukachiTannendoSonekiGaku.TabStop = False
        Me.txtFukachiTannendoSonekiGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtFukachiTannendoSonekiGaku.Value = Nothing
        '
        'txtFukachiGaku
        '
        Me.txtFukachiGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFukachiGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFukachiGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtFukachiGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFukachiGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtFukachiGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFukachiGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFukachiGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtFukachiGaku.Location = New System.Drawing.Point(682, 57)
        Me.txtFukachiGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtFukachiGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtFukachiGaku.Name = "txtFukachiGaku"
        Me.txtFukachiGaku.ReadOnly = True
        Me.txtFukachiGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.MoveNextControl, GrapeCity.Win.Input.KeyActions.MovePreviousControl})
        Me.txtFukachiGaku.Size = New System.Drawing.Size(128, 21)
        Me.txtFukachiGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFukachiGaku.TabIndex = 0
        Me.txtFukachiGaku.TabStop = False
        Me.txtFukachiGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtFukachiGaku.Value = Nothing
        '
        'txtFukachiJunShiharaiRishiGaku
        '
        Me.txtFukachiJunShiharaiRishiGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFukachiJunShiharaiRishiGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFukachiJunShiharaiRishiGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtFukachiJunShiharaiRishiGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFukachiJunShiharaiRishiGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtFukachiJunShiharaiRishiGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFukachiJunShiharaiRishiGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFukachiJunShiharaiRishiGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtFukachiJunShiharaiRishiGaku.Location = New System.Drawing.Point(283, 57)
        Me.txtFukachiJunShiharaiRishiGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtFukachiJunShiharaiRishiGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtFukachiJunShiharaiRishiGaku.Name = "txtFukachiJunShiharaiRishiGaku"
        Me.txtFukachiJunShiharaiRishiGaku.ReadOnly = True
        Me.txtFukachiJunShiharaiRishiGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.MoveNextControl, GrapeCity.Win.Input.KeyActions.MovePreviousControl})
        Me.txtFukachiJunShiharaiRishiGaku.Size = New System.Drawing.Size(128, 21)
        Me.txtFukachiJunShiharaiRishiGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFukachiJunShiharaiRishiGaku.TabIndex = 0
        Me.txtFukachiJunShiharaiRishiGaku.TabStop = False
        Me.txtFukachiJunShiharaiRishiGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtFukachiJunShiharaiRishiGaku.Value = Nothing
        '
        'txtFukachiHoushuKyuyoGaku
        '
        Me.txtFukachiHoushuKyuyoGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFukachiHoushuKyuyoGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFukachiHoushuKyuyoGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtFukachiHoushuKyuyoGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFukachiHoushuKyuyoGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtFukachiHoushuKyuyoGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFukachiHoushuKyuyoGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFukachiHoushuKyuyoGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtFukachiHoushuKyuyoGaku.Location = New System.Drawing.Point(283, 27)
        Me.txtFukachiHoushuKyuyoGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtFukachiHoushuKyuyoGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtFukachiHoushuKyuyoGaku.Name = "txtFukachiHoushuKyuyoGaku"
        Me.txtFukachiHoushuKyuyoGaku.ReadOnly = True
        Me.txtFukachiHoushuKyuyoGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.MoveNextControl, GrapeCity.Win.Input.KeyActions.MovePreviousControl})
        Me.txtFukachiHoushuKyuyoGaku.Size = New System.Drawing.Size(128, 21)
        Me.txtFukachiHoushuKyuyoGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFukachiHoushuKyuyoGaku.TabIndex = 0
        Me.txtFukachiHoushuKyuyoGaku.TabStop = False
        Me.txtFukachiHoushuKyuyoGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtFukachiHoushuKyuyoGaku.Value = Nothing
        '
        'lblNo2
        '
        Me.lblNo2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNo2.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo2.Location = New System.Drawing.Point(255, 60)
        Me.lblNo2.Name = "lblNo2"
        Me.lblNo2.Size = New System.Drawing.Size(20, 16)
        Me.lblNo2.TabIndex = 39
        Me.lblNo2.Text = "②"
        '
        'lblNo3
        '
        Me.lblNo3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNo3.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo3.Location = New System.Drawing.Point(255, 90)
        Me.lblNo3.Name = "lblNo3"
        Me.lblNo3.Size = New System.Drawing.Size(20, 16)
        Me.lblNo3.TabIndex = 38
        Me.lblNo3.Text = "③"
        '
        'lblNo4
        '
        Me.lblNo4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNo4.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo4.Location = New System.Drawing.Point(654, 30)
        Me.lblNo4.Name = "lblNo4"
        Me.lblNo4.Size = New System.Drawing.Size(20, 16)
        Me.lblNo4.TabIndex = 37
        Me.lblNo4.Text = "④"
        '
        'lblNo5
        '
        Me.lblNo5.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNo5.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo5.Location = New System.Drawing.Point(654, 60)
        Me.lblNo5.Name = "lblNo5"
        Me.lblNo5.Size = New System.Drawing.Size(20, 16)
        Me.lblNo5.TabIndex = 36
        Me.lblNo5.Text = "⑤"
        '
        'lblNo1
        '
        Me.lblNo1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNo1.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo1.Location = New System.Drawing.Point(255, 30)
        Me.lblNo1.Name = "lblNo1"
        Me.lblNo1.Size = New System.Drawing.Size(20, 16)
        Me.lblNo1.TabIndex = 35
        Me.lblNo1.Text = "①"
        '
        'lblSouFukaGoukei2
        '
        Me.lblSouFukaGoukei2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSouFukaGoukei2.Font = New System.Drawing.Font("MS UI Gothic", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSouFukaGoukei2.Location = New System.Drawing.Point(538, 67)
        Me.lblSouFukaGoukei2.Name = "lblSouFukaGoukei2"
        Me.lblSouFukaGoukei2.Size = New System.Drawing.Size(113, 16)
        Me.lblSouFukaGoukei2.TabIndex = 34
        Me.lblSouFukaGoukei2.Text = "①＋②＋③＋④"
        '
        'lblSouFukaTan2
        '
        Me.lblSouFukaTan2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSouFukaTan2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSouFukaTan2.Location = New System.Drawing.Point(596, 36)
        Me.lblSouFukaTan2.Name = "lblSouFukaTan2"
        Me.lblSouFukaTan2.Size = New System.Drawing.Size(52, 15)
        Me.lblSouFukaTan2.TabIndex = 33
        Me.lblSouFukaTan2.Text = "別表5⑮"
        '
        'lblSouFukaJunTaishaku2
        '
        Me.lblSouFukaJunTaishaku2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSouFukaJunTaishaku2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSouFukaJunTaishaku2.Location = New System.Drawing.Point(180, 96)
        Me.lblSouFukaJunTaishaku2.Name = "lblSouFukaJunTaishaku2"
        Me.lblSouFukaJunTaishaku2.Size = New System.Drawing.Size(72, 12)
        Me.lblSouFukaJunTaishaku2.TabIndex = 32
        Me.lblSouFukaJunTaishaku2.Text = "別表5の5③"
        '
        'lblSouFukaJunRisi2
        '
        Me.lblSouFukaJunRisi2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSouFukaJunRisi2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSouFukaJunRisi2.Location = New System.Drawing.Point(180, 66)
        Me.lblSouFukaJunRisi2.Name = "lblSouFukaJunRisi2"
        Me.lblSouFukaJunRisi2.Size = New System.Drawing.Size(72, 12)
        Me.lblSouFukaJunRisi2.TabIndex = 31
        Me.lblSouFukaJunRisi2.Text = "別表5の4③"
        '
        'lblFukachiGaku
        '
        Me.lblFukachiGaku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFukachiGaku.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFukachiGaku.Location = New System.Drawing.Point(414, 56)
        Me.lblFukachiGaku.Name = "lblFukachiGaku"
        Me.lblFukachiGaku.Size = New System.Drawing.Size(152, 16)
        Me.lblFukachiGaku.TabIndex = 30
        Me.lblFukachiGaku.Text = "付加価値額"
        '
        'lblFukachiTannendoSonekiGaku
        '
        Me.lblFukachiTannendoSonekiGaku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFukachiTannendoSonekiGaku.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFukachiTannendoSonekiGaku.Location = New System.Drawing.Point(414, 26)
        Me.lblFukachiTannendoSonekiGaku.Name = "lblFukachiTannendoSonekiGaku"
        Me.lblFukachiTannendoSonekiGaku.Size = New System.Drawing.Size(152, 16)
        Me.lblFukachiTannendoSonekiGaku.TabIndex = 29
        Me.lblFukachiTannendoSonekiGaku.Text = "単年度損益"
        '
        'lblFukachiJunShiharaiChinshakuGaku
        '
        Me.lblFukachiJunShiharaiChinshakuGaku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFukachiJunShiharaiChinshakuGaku.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFukachiJunShiharaiChinshakuGaku.Location = New System.Drawing.Point(6, 85)
        Me.lblFukachiJunShiharaiChinshakuGaku.Name = "lblFukachiJunShiharaiChinshakuGaku"
        Me.lblFukachiJunShiharaiChinshakuGaku.Size = New System.Drawing.Size(152, 16)
        Me.lblFukachiJunShiharaiChinshakuGaku.TabIndex = 28
        Me.lblFukachiJunShiharaiChinshakuGaku.Text = "純支払賃借料"
        '
        'lblFukachiJunShiharaiRishiGaku
        '
        Me.lblFukachiJunShiharaiRishiGaku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFukachiJunShiharaiRishiGaku.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFukachiJunShiharaiRishiGaku.Location = New System.Drawing.Point(6, 56)
        Me.lblFukachiJunShiharaiRishiGaku.Name = "lblFukachiJunShiharaiRishiGaku"
        Me.lblFukachiJunShiharaiRishiGaku.Size = New System.Drawing.Size(152, 16)
        Me.lblFukachiJunShiharaiRishiGaku.TabIndex = 27
        Me.lblFukachiJunShiharaiRishiGaku.Text = "純支払利子"
        '
        'lblSouFukaHoushu2
        '
        Me.lblSouFukaHoushu2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSouFukaHoushu2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSouFukaHoushu2.Location = New System.Drawing.Point(180, 36)
        Me.lblSouFukaHoushu2.Name = "lblSouFukaHoushu2"
        Me.lblSouFukaHoushu2.Size = New System.Drawing.Size(72, 15)
        Me.lblSouFukaHoushu2.TabIndex = 26
        Me.lblSouFukaHoushu2.Text = "別表5の3⑫"
        '
        'lblFukachiHoushuKyuyoGaku
        '
        Me.lblFukachiHoushuKyuyoGaku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFukachiHoushuKyuyoGaku.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFukachiHoushuKyuyoGaku.Location = New System.Drawing.Point(6, 26)
        Me.lblFukachiHoushuKyuyoGaku.Name = "lblFukachiHoushuKyuyoGaku"
        Me.lblFukachiHoushuKyuyoGaku.Size = New System.Drawing.Size(152, 16)
        Me.lblFukachiHoushuKyuyoGaku.TabIndex = 25
        Me.lblFukachiHoushuKyuyoGaku.Text = "報酬給与額"
        '
        'JalnorexLine14
        '
        Me.JalnorexLine14.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.VerticalF
        Me.JalnorexLine14.Location = New System.Drawing.Point(680, 22)
        Me.JalnorexLine14.Name = "JalnorexLine14"
        Me.JalnorexLine14.Size = New System.Drawing.Size(1, 60)
        Me.JalnorexLine14.TabIndex = 18
        Me.JalnorexLine14.TabStop = False
        '
        'JalnorexLine12
        '
        Me.JalnorexLine12.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.VerticalF
        Me.JalnorexLine12.Location = New System.Drawing.Point(412, 22)
        Me.JalnorexLine12.Name = "JalnorexLine12"
        Me.JalnorexLine12.Size = New System.Drawing.Size(1, 90)
        Me.JalnorexLine12.TabIndex = 16
        Me.JalnorexLine12.TabStop = False
        '
        'JalnorexLine11
        '
        Me.JalnorexLine11.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.VerticalF
        Me.JalnorexLine11.Location = New System.Drawing.Point(281, 22)
        Me.JalnorexLine11.Name = "JalnorexLine11"
        Me.JalnorexLine11.Size = New System.Drawing.Size(1, 90)
        Me.JalnorexLine11.TabIndex = 15
        Me.JalnorexLine11.TabStop = False
        '
        'JalnorexLine3
        '
        Me.JalnorexLine3.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine3.Location = New System.Drawing.Point(4, 52)
        Me.JalnorexLine3.Name = "JalnorexLine3"
        Me.JalnorexLine3.Size = New System.Drawing.Size(809, 1)
        Me.JalnorexLine3.TabIndex = 6
        Me.JalnorexLine3.TabStop = False
        '
        'lblFukachiTotalGaku
        '
        Me.lblFukachiTotalGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFukachiTotalGaku.Location = New System.Drawing.Point(8, 2)
        Me.lblFukachiTotalGaku.Name = "lblFukachiTotalGaku"
        Me.lblFukachiTotalGaku.Size = New System.Drawing.Size(208, 18)
        Me.lblFukachiTotalGaku.TabIndex = 1
        Me.lblFukachiTotalGaku.Text = "１．付加価値額の総額の計算"
        '
        'JalnorexLine22
        '
        Me.JalnorexLine22.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine22.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.RightDown
        Me.JalnorexLine22.Location = New System.Drawing.Point(406, 83)
        Me.JalnorexLine22.Name = "JalnorexLine22"
        Me.JalnorexLine22.Size = New System.Drawing.Size(405, 27)
        Me.JalnorexLine22.TabIndex = 1146
        Me.JalnorexLine22.TabStop = False
        '
        'JalnorexLine1
        '
        Me.JalnorexLine1.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine1.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Rectangle
        Me.JalnorexLine1.LineWidth = 2
        Me.JalnorexLine1.Location = New System.Drawing.Point(3, 22)
        Me.JalnorexLine1.Name = "JalnorexLine1"
    End Sub

End Class
End Namespace
